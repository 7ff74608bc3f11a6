Imports System.Drawing.Printing
Imports reankhmer

''' <summary>
''' Exercises the grammar, dictionary, Khmer language, writing board and main window forms: topic
''' lists, printing, mouse drawing, toolbar hints, MDI window layout and the exit prompt. Pages
''' points each form's print document at a preview controller, so clicking Print renders pages in
''' memory, and the tests fill text boxes with 150 lines to force several pages. Printing twice must
''' give the same page count. The drawing test reads a real screen pixel, so its window has to be
''' shown and in front.
''' </summary>
Public Class ToolsTests
    ''' <summary>Prints through the form's Print button into a preview and counts the pages.</summary>
    Private Function Pages(ByVal document As PrintDocument, ByVal print As Button) As Integer
        Dim preview As New PreviewPrintController
        ' Setting the controller before the click makes the form's own print handler render into
        ' the preview.
        document.PrintController = preview
        print.PerformClick()
        Return preview.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Public Sub GrammarShowsEachTopicAndPrintsItOverAsManyPagesAsItNeeds()
        Dim grammar = Opened(Of frmGrammar)(Sub() Main.mnuToolGrammar.PerformClick())
        ' The grammar list has 13 topics; the first is shown on opening, and picking an index
        ' replaces the text.
        Assert.Equal(13, grammar.cboGrammar.Items.Count)
        Assert.StartsWith("ល្បះ is a group of words", grammar.txtGrammar.Text)
        grammar.cboGrammar.SelectedIndex = 11
        Assert.StartsWith("The negative is formed", grammar.txtGrammar.Text)
        grammar.cboGrammar.SelectedIndex = 12
        Assert.StartsWith("The order of words", grammar.txtGrammar.Text)
        Assert.Equal(1, Pages(grammar.PrintDocument1, grammar.cmdPrint))
        ' 150 lines cannot fit on one page, so the count must be at least 2, and at most 10.
        grammar.txtGrammar.Text = String.Join(vbCrLf, Enumerable.Repeat("ប្រយោគ sentence", 150))
        Dim pages1 = Pages(grammar.PrintDocument1, grammar.cmdPrint)
        Assert.InRange(pages1, 2, 10)
        ' A second print of the same text must give the same count, so each print starts again
        ' from the first line.
        Assert.Equal(pages1, Pages(grammar.PrintDocument1, grammar.cmdPrint))
        grammar.cmdClose.PerformClick()
    End Sub

    <Fact>
    Public Sub DictionaryAndKhmerLanguagePrintFromTheTopEachTime()
        Dim dic = Opened(Of frmDictionary)(Sub() Main.mnuToolDictionary.PerformClick())
        dic.lstWord.SelectedIndex = 0
        ' The meaning label is filled with 150 lines so the dictionary print also spans several
        ' pages.
        dic.lblMeaning.Text = String.Join(vbCrLf, Enumerable.Repeat("meaning", 150))
        Dim pages1 = Pages(dic.PrintDocument1, dic.cmdPrint)
        Assert.InRange(pages1, 2, 10)
        Assert.Equal(pages1, Pages(dic.PrintDocument1, dic.cmdPrint))
        dic.Close()

        Dim khmer = Opened(Of frmKhmerLanguage)(Sub() Main.mnuToolKhmer.PerformClick())
        khmer.txtIntro.Text = String.Join(vbCrLf, Enumerable.Repeat("ព្យញ្ជនៈ consonant", 150))
        pages1 = Pages(khmer.PrintDocument1, khmer.cmdPrint)
        Assert.InRange(pages1, 2, 10)
        Assert.Equal(pages1, Pages(khmer.PrintDocument1, khmer.cmdPrint))
        khmer.Close()
    End Sub

    <Fact>
    Public Sub WritingBoardDrawsWithTheMouseAndClears()
        Dim board = Opened(Of frmFreeDrawing)(Sub() Main.mnuDraw.PerformClick())
        ' The main window is brought to the front because CopyFromScreen reads what is really on
        ' screen at the pad's point (40,40).
        Main.BringToFront()
        Dim pad = board.lblDraw
        Dim pixel = Function()
                        Using shot As New Bitmap(1, 1)
                            Graphics.FromImage(shot).CopyFromScreen(pad.PointToScreen(New Point(40, 40)), Point.Empty, New Size(1, 1))
                            Return shot.GetPixel(0, 0).ToArgb()
                        End Using
                    End Function
        ' The window shows once the display has mapped it.
        For i As Integer = 1 To 50
            ' Waits about 2.5 seconds at most, pumping messages, until the pad's back colour shows
            ' at the sampled point.
            If pixel() = pad.BackColor.ToArgb() Then Exit For
            Threading.Thread.Sleep(50)
            Application.DoEvents()
        Next
        ' The fifth pen size is picked, and the stroke from (10,10) to (70,70) passes through the
        ' sampled point (40,40), turning it black.
        board.cboSize.SelectedIndex = 4
        Raise(pad, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(pad, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 70, 70, 0))
        Raise(pad, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 70, 70, 0))
        Assert.Equal(Color.Black.ToArgb(), pixel())
        ' Clear repaints the pad, so the sampled point is back to the background colour.
        board.cmdClear.PerformClick()
        Assert.Equal(pad.BackColor.ToArgb(), pixel())
        ' A move with no button held draws nothing.
        Raise(pad, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
        Assert.Equal(pad.BackColor.ToArgb(), pixel())
        board.Close()
    End Sub

    <Fact>
    Public Sub KhmerLanguageShowsTopicsInTheirFontAndOpensTheLetterWindows()
        Dim khmer = Opened(Of frmKhmerLanguage)(Sub() Main.mnuToolKhmer.PerformClick())
        Assert.Equal(12, khmer.cboKhmer.Items.Count)
        Assert.StartsWith("Khmer Language:", khmer.txtIntro.Text)
        ' The overview is set in verdana, and the numbers topic switches the text box to a Khmer
        ' font.
        Assert.Equal("verdana", khmer.txtIntro.Font.OriginalFontName)
        khmer.cboKhmer.SelectedIndex = 4
        Assert.StartsWith("In our software, we provide you a reading system of number.", khmer.txtIntro.Text)
        Assert.Equal("Khmer OS System", khmer.txtIntro.Font.OriginalFontName)
        khmer.cboKhmer.SelectedIndex = 11
        Assert.StartsWith("This symbol (called t’meun gon-dao", khmer.txtIntro.Text)
        ' Each letter button opens its window as an MDI child of the main window; all children are
        ' closed at the end.
        Assert.Same(Main, Opened(Of frmVowels)(Sub() khmer.cmdVowel.PerformClick()).MdiParent)
        Assert.Same(Main, Opened(Of frmConsonants)(Sub() khmer.cmdConsonant.PerformClick()).MdiParent)
        Assert.Same(Main, Opened(Of frmNumbers)(Sub() khmer.cmdNumber.PerformClick()).MdiParent)
        Assert.Same(Main, Opened(Of frmIndependence)(Sub() khmer.cmdIndependence.PerformClick()).MdiParent)
        For Each f In Main.MdiChildren
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub MainWindowHintsToolbarWindowMenuAndExitNo()
        ' Hovering over a toolbar button puts its hint in the clue label, and leaving clears it.
        Raise(Main.btnGrammar, "OnMouseHover", EventArgs.Empty)
        Assert.Equal("Grammar!", Main.lblClue.Text)
        Raise(Main.btnGrammar, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal("", Main.lblClue.Text)
        Raise(Main.btnHelp, "OnMouseHover", EventArgs.Empty)
        Assert.Equal("Application Help!", Main.lblClue.Text)

        Dim board = Opened(Of frmFreeDrawing)(Sub() Main.btnDrawing.PerformClick())
        Dim grammar = Opened(Of frmGrammar)(Sub() Main.btnGrammar.PerformClick())
        ' Tile vertical puts the two children side by side at the same top, tile horizontal stacks
        ' them at the same left, and cascade steps both by the same amount.
        Main.mnuWindowTileV.PerformClick()
        Assert.Equal(board.Top, grammar.Top)
        Assert.NotEqual(board.Left, grammar.Left)
        Main.mnuWindowTileH.PerformClick()
        Assert.Equal(board.Left, grammar.Left)
        Assert.NotEqual(board.Top, grammar.Top)
        Main.mnuWindowCascade.PerformClick()
        Assert.Equal(grammar.Left - board.Left, grammar.Top - board.Top)
        Assert.NotEqual(board.Left, grammar.Left)
        ' Arrange icons only lines up minimized children, so the board in its normal state keeps
        ' its place.
        grammar.WindowState = FormWindowState.Minimized
        Dim place = board.Location
        Main.mnuWindowArrange.PerformClick()
        Assert.Equal(place, board.Location)
        Assert.Equal(FormWindowState.Minimized, grammar.WindowState)
        grammar.Close()
        board.Close()

        Assert.IsType(Of frmDictionary)(Opened(Of frmDictionary)(Sub() Main.btnDictionary.PerformClick()))
        Assert.IsType(Of frmChapter5)(Opened(Of frmChapter5)(Sub() Main.bntConversation.PerformClick()))
        Assert.IsType(Of frmUserGame)(Opened(Of frmUserGame)(Sub() Main.btnGame.PerformClick()))
        Dim open = Main.MdiChildren.Length
        ' Answering No to the exit prompt keeps the main window visible with all its children
        ' still open.
        Assert.Equal("Are you sure you want to exit?", Answer(DialogResult.No, Sub() Main.mnuFileExit.PerformClick()))
        Assert.Equal(open, Main.MdiChildren.Length)
        Assert.True(Main.Visible)
        For Each f In Main.MdiChildren
            f.Close()
        Next
    End Sub
End Class
