''' <summary>
''' A help window that loads one of five RTF topic files into a rich text box when the matching
''' radio button is checked. It also lists headings in a combo box for jumping within the loaded
''' topic, and offers search, find-next, clickable links and paged printing. Choosing a topic
''' replaces both the document and the heading list, so jumps and searches run against the current
''' topic. Resize sizes the text box from dimensions captured at load. Printing walks the text page
''' by page using a character offset that persists between PrintPage calls.
''' </summary>
Public Class frmHelp

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' getW and getH hold the text box size taken in Load and are the baseline for every later
    ''' resize; gW and gH only carry the difference inside Resize.
    ''' </summary>
    Dim getW, getH, gW, gH As Integer
    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.rtbHelp.Text = "Please Click one Help Contents"
        getW = Me.rtbHelp.Width
        getH = Me.rtbHelp.Height
        ' Runs the handler of any radio button that is already checked, so its topic loads at
        ' startup; if none is checked, the prompt text stays.
        If rdbInstall.Checked = True Then
            Call rdbInstall_CheckedChanged(sender, e)
        End If
        If rdbChapters.Checked = True Then
            Call rdbChapters_CheckedChanged(sender, e)
        End If
        If rdbTools.Checked = True Then
            Call rdbTools_CheckedChanged(sender, e)
        End If
        If rdbPractices.Checked = True Then
            Call rdbPractices_CheckedChanged(sender, e)
        End If
        If rdbHelps.Checked = True Then
            Call rdbHelps_CheckedChanged(sender, e)
        End If

    End Sub

    Private Sub frmHelp_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Me.lblHelp.Width = Me.Width
        ' Growing wider gives a width of Width - 245 (getW + Width - getW - 245). Narrowing gives
        ' 2*Width - getW - 245, so with getW 500 and Width 400 the box becomes 55 wide. An equal
        ' width leaves the box unchanged.
        If Me.Width > getW Then
            gW = Me.Width - getW - 245
            Me.rtbHelp.Width = getW + gW
        ElseIf getW > Me.Width Then
            gW = getW - Me.Width
            Me.rtbHelp.Width = Me.Width - gW - 245
        End If

        ' The height follows the same pattern: taller gives Height - 112, while shorter gives
        ' 2*Height - getH - 100.
        If Me.Height > getH Then
            gH = Me.Height - getH - 112
            Me.rtbHelp.Height = getH + gH
        ElseIf getH > Me.Height Then
            gH = getH - Me.Height
            Me.rtbHelp.Height = Me.Height - gH - 100
        End If
    End Sub

    Private Sub rdbInstall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbInstall.CheckedChanged
        Me.rtbHelp.LoadFile(Application.StartupPath & "\help\install.rtf")
        Me.txtIntro.Text = "You will know about how to install ReanKhmer Window Application. You must follow the instruction so you can use ReanKhmer well."
        ' Clearing first keeps headings from a previously chosen topic out of the list.
        Me.cboSubContents.Items.Clear()
        With Me.cboSubContents.Items
            .Add("How to install")
            .Add("Before install")
        End With
    End Sub
    Private Sub cboSubContents_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSubContents.SelectedIndexChanged
        Dim index As Integer
        ' Find searches the whole text from the start with no flags, so it is not case-sensitive.
        ' Selecting a heading always jumps to its first occurrence.
        index = rtbHelp.Find(Me.cboSubContents.Text, RichTextBoxFinds.None)
        If index = -1 Then
            MsgBox("Not found!", MsgBoxStyle.Information, "Not found")
        Else
            rtbHelp.Select(index, Me.cboSubContents.Text.Length)
            rtbHelp.ScrollToCaret()
        End If
    End Sub
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Dim index As Integer
        ' Like the heading jump, this always selects the first match, and cmdNext steps on from
        ' there.
        index = Me.rtbHelp.Find(txtSearch.Text, RichTextBoxFinds.None)
        If index = -1 Then
            MsgBox("Search Not found!", MsgBoxStyle.Information, "Not found")
        Else
            rtbHelp.Select(index, txtSearch.Text.Length)
            rtbHelp.ScrollToCaret()
        End If
    End Sub
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Dim strSearch As String
        Dim lSearchStart As Integer
        ' The search box takes priority and the selected heading is the fallback. If both are
        ' empty, strSearch stays Nothing, which VB treats as equal to "" in the check below.
        If txtSearch.Text <> "" Then
            strSearch = txtSearch.Text
        Else
            If cboSubContents.Text <> "" Then
                strSearch = cboSubContents.Text
            End If

        End If
        If strSearch = "" Then
            Exit Sub
        End If
        ' InStr is 1-based while SelectionStart is 0-based, so SelectionStart + 2 begins one
        ' character past the current selection start. With a selection at index 10, the search
        ' starts at index 11, and a hit at position 20 is selected from index 19. There is no wrap
        ' to the top; InStr returns 0 at the end.
        lSearchStart = InStr(rtbHelp.SelectionStart + 2, rtbHelp.Text, strSearch)
        If lSearchStart = 0 Then
            MsgBox("No more match!", MsgBoxStyle.Information, "Not found")
        Else
            rtbHelp.Select(lSearchStart - 1, strSearch.Length)
            rtbHelp.ScrollToCaret()
        End If
    End Sub
    Private Sub rdbChapters_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbChapters.CheckedChanged
        Me.rtbHelp.LoadFile(Application.StartupPath & "\help\chapters.rtf")
        Me.txtIntro.Text = "This is about the lessons in ReanKhmer Application."
        Me.cboSubContents.Items.Clear()
        With Me.cboSubContents.Items
            .Add("Chapter 1")
            .Add("Chapter 2")
            .Add("Chapter 3")
            .Add("Chapter 4")
            .Add("Chapter 5")
        End With
    End Sub
    Private Sub rdbTools_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbTools.CheckedChanged
        Me.rtbHelp.LoadFile(Application.StartupPath & "\help\tools.rtf")
        Me.txtIntro.Text = "More on Tools on Menu bar in the ReanKhmer"
        Me.cboSubContents.Items.Clear()
        With Me.cboSubContents.Items
            .Add("Dictionary")
            .Add("Conversation")
            .Add("Writing board")
            .Add("Khmer Language")
        End With
    End Sub
    Private Sub rdbPractices_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbPractices.CheckedChanged
        Me.rtbHelp.LoadFile(Application.StartupPath & "\help\practices.rtf")
        Me.txtIntro.Text = "Practices, there are two part Game and Tests."
        Me.cboSubContents.Items.Clear()
        With Me.cboSubContents.Items
            .Add("Game")
            .Add("Tests")
        End With
    End Sub
    Private Sub rdbHelps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbHelps.CheckedChanged
        Me.rtbHelp.LoadFile(Application.StartupPath & "\help\help.rtf")
        Me.txtIntro.Text = "Just to tell you more what are having in the help contents."
        Me.cboSubContents.Items.Clear()
        With Me.cboSubContents.Items
            .Add("About us")
            .Add("Application Help")
            .Add("Supports")
            .Add("About ReanKhmer")
        End With
    End Sub
    Private Sub rtbHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles rtbHelp.LinkClicked
        ' Hands the clicked link text to the shell, which opens it with the system's default
        ' handler.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' Print raises PrintPage once per page until HasMorePages is False.
        PrintDocument1.Print()
    End Sub
    ''' <summary>
    ''' The 0-based offset of the next character to print, carried from one PrintPage call to the
    ''' next.
    ''' </summary>
    Dim intCurrentChar As Integer
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim prnFont As New Font("Khmer OS System", 12)
        Dim strTxt As String
        strTxt = rtbHelp.Text
        Dim lngHeight, lngWidth, lngStartY, lngStartX As Integer
        With PrintDocument1.DefaultPageSettings
            lngHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            lngWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
            lngStartX = PrintDocument1.DefaultPageSettings.Margins.Left
            lngStartY = PrintDocument1.DefaultPageSettings.Margins.Top
        End With
        ' In landscape the printable height and width trade places.
        If PrintDocument1.DefaultPageSettings.Landscape = True Then
            Dim lngTemp As Integer
            lngTemp = lngHeight
            lngHeight = lngWidth
            lngWidth = lngTemp
        End If
        Dim intRowsPerPage As Integer
        intRowsPerPage = lngHeight / prnFont.Height
        Dim rctPage As New RectangleF(lngStartX, lngStartY, lngWidth, lngHeight)
        Dim sf As New StringFormat(StringFormatFlags.LineLimit)
        Dim intCharsFitted As Integer
        Dim intLinesFilled As Integer
        ' With LineLimit, MeasureString counts only characters on lines that fit completely in the
        ' page rectangle. Mid is 1-based, hence the +1. If the text has 5000 characters and 1800
        ' fit, the next page starts at Mid(strTxt, 1801).
        e.Graphics.MeasureString(Mid(strTxt, intCurrentChar + 1), prnFont, New SizeF(lngWidth, lngHeight), sf, intCharsFitted, intLinesFilled)
        e.Graphics.DrawString(Mid(strTxt, intCurrentChar + 1), prnFont, Brushes.Black, rctPage, sf)
        prnFont.Dispose() : sf.Dispose()
        intCurrentChar = intCurrentChar + intCharsFitted
        ' Once every character is printed, the offset goes back to 0 so the next print job starts
        ' from the beginning.
        If intCurrentChar < strTxt.Length Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            intCurrentChar = 0
        End If
    End Sub


End Class
