' Runs the main window of a Khmer learning program as an MDI parent that opens each tool or lesson
' as a child window inside itself. Every menu handler creates a fresh child form, sets this form
' as its MdiParent, sometimes sets a caption or a label, then shows it, so picking the same item
' twice opens two windows. The picture buttons call the matching menu handlers instead of
' repeating that code, and each button's hover and leave handlers share lblClue to show a short
' hint. The Window menu rearranges whatever children are open, and both the Exit menu and disposal
' of this form stop the whole program with End.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim nChLesson As Integer

    ''' <summary>
    ''' Declare without a charset keyword marshals strings as ANSI, which matches the "A" entry
    ''' point named in the Alias.
    ''' </summary>
    Private Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer
    'declares the Api function to be used later

    Private Const SND_LOOP = &H8 ' play repeatedly
    ''' <summary>
    ''' These are bit flags, so they can be combined with Or when passed as uFlags.
    ''' </summary>
    Private Const SND_ASYNC = &H1 ' play asynchronously

    ''' <summary>
    ''' LayoutMdi acts only on the children currently open in this form, so with no children open
    ''' nothing changes.
    ''' </summary>
    Private Sub mnuWindowTileH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindowTileH.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub mnuWindowTileV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindowTileV.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub mnuWindowCascade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindowCascade.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    ''' <summary>
    ''' ArrangeIcons lines up the icons of minimized children and leaves normal-sized children in
    ''' place.
    ''' </summary>
    Private Sub mnuWindowArrange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindowArrange.Click
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    ''' <summary>
    ''' Opens chapter 1 the same way mnuLCh1_Click does.
    ''' </summary>
    Private Sub mnuLCh1Les1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call callForm(1)
    End Sub

    ''' <summary>
    ''' The database path is built from Application.StartupPath, so reankhmer.mdb is expected in the
    ''' folder that holds the executable, not in the current working directory.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn As New OleDbConnection
        cn.ConnectionString = "Provider=Microsoft.Jet.OleDb.4.0;Data Source=" & Application.StartupPath & "\reankhmer.mdb"
    End Sub

    ''' <summary>
    ''' Always opens frmChapter1; nW only changes the caption. If the main caption is "X",
    ''' callForm(1) gives a child captioned "X - Chapter 1".
    ''' </summary>
    Private Sub callForm(ByVal nW As Integer)
        Dim childForm As New frmChapter1
        childForm.MdiParent = Me
        childForm.Text = Me.Text & " - Chapter " & nW.ToString
        childForm.Show()
    End Sub
    ''' <summary>
    ''' Chapters 2 and 3 share frmChapter2, and the chapter number goes into lblNum. It is set
    ''' before Show, so any code that runs when the child first appears can already read it. For
    ''' example, callForm_2(3) gives lblNum "3" and a caption ending in " - Chapter 3".
    ''' </summary>
    Private Sub callForm_2(ByVal nW As Integer)
        Dim childForm As New frmChapter2
        childForm.MdiParent = Me
        childForm.Text = Me.Text & " - Chapter " & nW.ToString
        childForm.lblNum.Text = nW.ToString
        childForm.Show()
    End Sub

    ''' <summary>
    ''' The caption is built from the main caption, so it follows any change to Me.Text.
    ''' </summary>
    Private Sub mnuToolDictionary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolDictionary.Click
        Dim childForm As New frmDictionary
        childForm.MdiParent = Me
        childForm.Text = Me.Text & " - Khmer-English Dictionary"
        childForm.Show()
    End Sub

    ''' <summary>
    ''' Only a Yes answer exits. End stops the process at once without raising the usual form
    ''' closing events, so open child windows get no chance to react. No leaves the program running.
    ''' </summary>
    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Dim retval As Integer
        retval = MsgBox("Are you sure you want to exit?", vbYesNo, "Exit Window")
        If retval = vbYes Then End 'Yes, End program
    End Sub

    ''' <summary>
    ''' Opens a dictionary window exactly as mnuToolDictionary_Click does.
    ''' </summary>
    Private Sub tbaDictionary_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim childForm As New frmDictionary
        childForm.MdiParent = Me
        childForm.Text = Me.Text & " - Khmer-English Dictionary"
        childForm.Show()
    End Sub

    Private Sub mnuLCh1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLCh1.Click
        Call callForm(1)
    End Sub

    ''' <summary>
    ''' No caption is set, so the game window keeps the Text it sets for itself.
    ''' </summary>
    Private Sub mnuPractiseGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPractiseGame.Click
        Dim childForm As New frmUserGame
        childForm.MdiParent = Me

        childForm.Show()

    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

    End Sub

    ''' <summary>
    ''' Only SND_ASYNC is passed, so the call returns without waiting for playback to end, and the
    ''' sound plays once rather than looping.
    ''' </summary>
    Private Sub playSound(ByVal filename As String)
        Dim r As Long
        r = sndPlaySound(filename, SND_ASYNC) 'call the Api function
    End Sub

    Private Sub mnuToolGrammar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolGrammar.Click
        Dim childForm As New frmGrammar
        childForm.MdiParent = Me
        childForm.Show()

    End Sub

    ''' <summary>
    ''' Each button forwards its own sender and e. The menu handlers ignore both, so a button and
    ''' its menu item open the same window.
    ''' </summary>
    Private Sub btnGrammar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrammar.Click
        Call mnuToolGrammar_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Hover and leave work as a pair on the one shared label. Leaving clears it, so only the hint
    ''' for the button under the mouse is ever shown.
    ''' </summary>
    Private Sub btnGrammar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGrammar.MouseHover
        lblClue.Text = "Grammar!"
    End Sub

    Private Sub btnGrammar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGrammar.MouseLeave
        lblClue.Text = ""
    End Sub

    Private Sub btnGame_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGame.Click
        Call mnuPractiseGame_Click(sender, e)
    End Sub

    Private Sub btnGame_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGame.MouseHover
        lblClue.Text = "Play a Game!!"
    End Sub

    Private Sub btnGame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGame.MouseLeave
        lblClue.Text = ""
    End Sub

    ''' <summary>
    ''' The conversation button opens chapter 5, the same window the Tools conversation menu opens.
    ''' </summary>
    Private Sub bntConversation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntConversation.Click
        Call mnuCh5_Click(sender, e)
    End Sub

    Private Sub bntConversation_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntConversation.MouseHover
        lblClue.Text = "Khmer Conversation!"
    End Sub

    Private Sub bntConversation_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntConversation.MouseLeave
        lblClue.Text = ""
    End Sub

    Private Sub btnDictionary_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDictionary.Click
        Call mnuToolDictionary_Click(sender, e)
    End Sub

    Private Sub btnDictionary_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDictionary.MouseHover
        lblClue.Text = "Check Dictionary!!"
    End Sub

    Private Sub btnDictionary_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDictionary.MouseLeave
        lblClue.Text = ""
    End Sub

    Private Sub btnDrawing_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDrawing.Click
        Call mnuDraw_Click(sender, e)
    End Sub

    Private Sub btnDrawing_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDrawing.MouseHover
        lblClue.Text = "Writing Board!"
    End Sub

    Private Sub btnDrawing_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDrawing.MouseLeave
        lblClue.Text = ""
    End Sub

    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Call mnuHelpApp_Click(sender, e)
    End Sub

    Private Sub btnHelp_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.MouseHover
        lblClue.Text = "Application Help!"
    End Sub

    Private Sub btnHelp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.MouseLeave
        lblClue.Text = ""
    End Sub

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        If Me.Width = 800 And Me.Height = 600 Then

            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Chapter 2 and chapter 3 differ only in the number passed to callForm_2.
    ''' </summary>
    Private Sub mnuCh2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCh2.Click
        Call callForm_2(2)
    End Sub

    Private Sub mnuCh3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCh3.Click
        Call callForm_2(3)
    End Sub

    ''' <summary>
    ''' Chapter 4 has its own form type and gets no chapter caption or number from here.
    ''' </summary>
    Private Sub mnuCh4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCh4.Click
        Dim childForm As New frmChapter4
        childForm.MdiParent = Me
        childForm.Show()
    End Sub

    Private Sub mnuSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSupport.Click
        Dim childForm As New frmSupport
        childForm.MdiParent = Me
        childForm.Show()

    End Sub

    Private Sub mnuDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDraw.Click
        Dim childForm As New frmFreeDrawing
        childForm.MdiParent = Me
        childForm.Show()
    End Sub

    Private Sub mnuToolKhmer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolKhmer.Click
        Dim childForm As New frmKhmerLanguage
        childForm.MdiParent = Me
        childForm.Show()
    End Sub

    Private Sub mnuHelpUs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpUs.Click
        Dim childForm As New frmAboutUs
        childForm.MdiParent = Me
        childForm.Show()
    End Sub

    ''' <summary>
    ''' End here means that once the main window is disposed, the whole process stops, including any
    ''' other windows that are still open.
    ''' </summary>
    Private Sub frmMain_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        End
    End Sub

    ''' <summary>
    ''' Reached from the chapter 5 menu, the conversation menu and the conversation button alike.
    ''' </summary>
    Private Sub mnuCh5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCh5.Click
        Dim childForm As New frmChapter5
        childForm.MdiParent = Me
        childForm.Show()

    End Sub

    Private Sub mnuToolConversation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolConversation.Click
        Call mnuCh5_Click(sender, e)
    End Sub

    ''' <summary>
    ''' lblFirst is set to "1" before Show, so the label already holds it when the window first
    ''' appears.
    ''' </summary>
    Private Sub mnuHelpReanKhmer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpReanKhmer.Click
        Dim childForm As New frmFirst
        childForm.MdiParent = Me
        childForm.lblFirst.Text = "1"

        childForm.Show()
    End Sub

    Private Sub mnuHelpApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpApp.Click
        Dim childForm As New frmHelp
        childForm.MdiParent = Me
        childForm.Show()
    End Sub

    ''' <summary>
    ''' Each click opens a new, separate test window.
    ''' </summary>
    Private Sub mnuPractiseTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPractiseTest.Click
        Dim childForm As New frmTest
        childForm.MdiParent = Me
        childForm.Show()
    End Sub

End Class
