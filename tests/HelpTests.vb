Imports System.Drawing.Printing
Imports reankhmer

''' <summary>
''' Drives the help, support and about windows through their own menu items, buttons and lists, and
''' checks what they show. Each test reaches its form through Opened on the shared main window, so
''' the form checked is the newest of its type in Application.OpenForms. Message boxes are answered
''' by Answer, which hands back their text for comparison. Started scans the Linux process table for
''' the programs that the support buttons launch and stops each one it finds, so those programs do
''' not stay running after the test.
''' </summary>
Public Class HelpTests
    <Fact>
    Public Sub ApplicationHelpLoadsTopicsFindsHeadingsAndOpensLinks()
        Dim help = Opened(Of frmHelp)(Sub() Main.mnuHelpApp.PerformClick())
        ' Before any topic is picked, the help body holds only the prompt to choose one.
        Assert.Equal("Please Click one Help Contents", help.rtbHelp.Text)
        help.rdbTools.Checked = True
        ' Checking the Tools topic fills the sub-contents list with its four headings and sets the
        ' intro line.
        Assert.Equal({"Dictionary", "Conversation", "Writing board", "Khmer Language"}, help.cboSubContents.Items.Cast(Of String)())
        Assert.Equal("More on Tools on Menu bar in the ReanKhmer", help.txtIntro.Text)
        ' Picking a heading selects that heading's text in the help body, so SelectedText equals
        ' the heading; index 2 is the third heading.
        help.cboSubContents.SelectedIndex = 2
        Assert.Equal("Writing board", help.rtbHelp.SelectedText)
        ' Every other topic is checked the same way: each heading in its list must be found and
        ' selected in the text that topic loads.
        For Each topic In {help.rdbInstall, help.rdbChapters, help.rdbPractices, help.rdbHelps}
            topic.Checked = True
            For i As Integer = 0 To help.cboSubContents.Items.Count - 1
                help.cboSubContents.SelectedIndex = i
                Assert.Equal(help.cboSubContents.Text, help.rtbHelp.SelectedText)
            Next
        Next
        ' The link handler is raised directly with a link argument, so its code runs without a
        ' real click on link text.
        Raise(help.rtbHelp, "OnLinkClicked", New LinkClickedEventArgs("http://www.khmeros.info"))

        ' A preview controller renders the pages in memory instead of sending them to a printer,
        ' and GetPreviewPageInfo then counts them.
        Dim preview As New PreviewPrintController
        help.PrintDocument1.PrintController = preview
        help.cmdPrint.PerformClick()
        Assert.Equal(1, preview.GetPreviewPageInfo().Length)
        help.cmdClose.PerformClick()
    End Sub

    <Fact>
    Public Sub HelpSearchFindsAWordAndNextGoesOnToTheEnd()
        Dim help = Opened(Of frmHelp)(Sub() Main.mnuHelpApp.PerformClick())
        help.rdbTools.Checked = True
        help.txtSearch.Text = "zebra"
        ' A word absent from the Tools text makes Search show a message box; Answer presses OK and
        ' returns the box's text.
        Assert.Equal("Search Not found!", Answer(DialogResult.OK, Sub() help.cmdSearch.PerformClick()))
        help.txtSearch.Text = "board"
        help.cmdSearch.PerformClick()
        Assert.Equal("board", help.rtbHelp.SelectedText)
        ' The first match's start is kept so the expected next match can be found independently
        ' with IndexOf, starting one character after it.
        Dim first = help.rtbHelp.SelectionStart
        help.cmdNext.PerformClick()
        Assert.Equal("board", help.rtbHelp.SelectedText)
        Assert.Equal(help.rtbHelp.Text.IndexOf("board", first + 1), help.rtbHelp.SelectionStart)
        ' After the last match, Next reports that no more remain instead of wrapping to the top.
        Assert.Equal("No more match!", Answer(DialogResult.OK, Sub() help.cmdNext.PerformClick()))
        help.Close()

        ' The chapter 5 form's help button opens help already set to the Chapters topic, with that
        ' chapter's text and five headings.
        Dim ch = Opened(Of frmChapter5)(Sub() Main.mnuCh5.PerformClick())
        help = Opened(Of frmHelp)(Sub() ch.cmdHelp.PerformClick())
        Assert.True(help.rdbChapters.Checked)
        Assert.Contains("Chapter 5", help.rtbHelp.Text)
        Assert.Equal(5, help.cboSubContents.Items.Count)
        help.Close()
        ch.Close()
    End Sub

    ''' <summary>Ends the program that Supports started under this name, and tells whether there was one.</summary>
    Private Function Started(ByVal program As String) As Boolean
        ' Polls for about five seconds at most (50 passes, 100 ms apart), because a started
        ' process may not show up at once.
        For i As Integer = 1 To 50
            For Each folder In IO.Directory.GetDirectories("/proc")
                ' Folders that are not processes, or processes that end during the scan, make the
                ' read throw; those folders are skipped.
                Try
                    If IO.File.ReadAllText(folder & "/cmdline").Contains(program) Then
                        ' The folder name is the process id; kill runs hidden, and Shell waits for
                        ' it to finish before returning.
                        Shell("kill " & IO.Path.GetFileName(folder), AppWinStyle.Hide, True)
                        Return True
                    End If
                Catch ex As Exception
                End Try
            Next
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    <Fact>
    Public Sub SupportsStartsTheBundledProgramsAndShowsInstallHelpAndKeyboard()
        Dim support = Opened(Of frmSupport)(Sub() Main.mnuSupport.PerformClick())
        Assert.StartsWith("Since the arrival of computers", support.txtKhmerUnicode.Text)
        support.cmdInstallKhmer.PerformClick()
        ' The install button must start the bundled installer; Started confirms that it ran and
        ' stops it.
        Assert.True(Started("KhmerUnicode1.2.5.FindUsp.exe"))
        support.cmdTyping.PerformClick()
        Assert.True(Started("KhmerUnicodeTyping1.0.exe"))

        Dim install = Opened(Of frmInstallUnicodeHelp)(Sub() support.cmdInstallHelp.PerformClick())
        ' The install help opens as a child of the main window, and picking each of its five steps
        ' changes the description.
        Assert.Same(Main, install.MdiParent)
        Assert.Equal(5, install.cboStep.Items.Count)
        Assert.NotNull(install.picUnicode.Image)
        Assert.StartsWith("Khmer Unicode version 1.2.5", install.txtDesc.Text)
        install.cboStep.SelectedIndex = 2
        Assert.StartsWith("When the text (Complex script enabled", install.txtDesc.Text)
        install.cboStep.SelectedIndex = 4
        Assert.StartsWith("Now you should see a new button", install.txtDesc.Text)
        install.cmdInstallKhmer.PerformClick()
        Assert.True(Started("KhmerUnicode1.2.5.FindUsp.exe"))
        install.cmdClose.PerformClick()

        ' The keyboard form opened from Supports must show its picture; it is then closed by
        ' finding the single one open.
        Assert.NotNull(Opened(Of frmKeyboard)(Sub() support.cmdKeyboard.PerformClick()).picBoard.Image)
        Application.OpenForms.OfType(Of frmKeyboard)().Single().Close()
        support.cmdClose.PerformClick()
        Assert.Empty(Application.OpenForms.OfType(Of frmSupport)())
    End Sub

    <Fact>
    Public Sub AboutUsAndAboutReanKhmerOpenInTheMainWindow()
        Dim about = Opened(Of frmAboutUs)(Sub() Main.mnuHelpUs.PerformClick())
        Assert.Same(Main, about.MdiParent)
        Assert.Contains("Mrs. Carol White", about.lblAbout.Text)
        about.Close()

        ' The count of main windows is taken first to show that reopening the splash from the menu
        ' does not add a main window when its countdown ends.
        Dim mains = Application.OpenForms.OfType(Of frmMain).Count()
        Dim splash = Opened(Of frmFirst)(Sub() Main.mnuHelpReanKhmer.PerformClick())
        Assert.Same(Main, splash.MdiParent)
        Assert.Equal("1", splash.lblFirst.Text)
        Assert.Contains("Mr. David Green", splash.lbl1.Text)
        ' Ten ticks run the splash countdown to its end, after which the splash is gone from the
        ' open forms.
        Tick(splash.Timer1, 10)
        Assert.DoesNotContain(splash, Application.OpenForms.Cast(Of Form))
        Assert.Equal(mains, Application.OpenForms.OfType(Of frmMain).Count())
    End Sub
End Class
