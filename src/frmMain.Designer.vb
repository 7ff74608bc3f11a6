Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLesson As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLCh1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTool As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPractise As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPractiseGame As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPractiseTest As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpUs As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpApp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpReanKhmer As System.Windows.Forms.MenuItem
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents mnuToolDictionary As System.Windows.Forms.MenuItem
    Friend WithEvents mnuToolConversation As System.Windows.Forms.MenuItem
    Friend WithEvents mnuToolGrammar As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuToolKhmer As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWindow As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWindowTileH As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWindowTileV As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWindowCascade As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWindowArrange As System.Windows.Forms.MenuItem
    Friend WithEvents ToolBar2 As System.Windows.Forms.ToolBar
    Friend WithEvents btnGrammar As System.Windows.Forms.Button
    Friend WithEvents bntConversation As System.Windows.Forms.Button
    Friend WithEvents btnDictionary As System.Windows.Forms.Button
    Friend WithEvents btnGame As System.Windows.Forms.Button
    Friend WithEvents btnDrawing As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents lblClue As System.Windows.Forms.Label
    Friend WithEvents mnuSupport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCh2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCh3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCh4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCh5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDraw As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileExit = New System.Windows.Forms.MenuItem
        Me.mnuLesson = New System.Windows.Forms.MenuItem
        Me.mnuLCh1 = New System.Windows.Forms.MenuItem
        Me.mnuCh2 = New System.Windows.Forms.MenuItem
        Me.mnuCh3 = New System.Windows.Forms.MenuItem
        Me.mnuCh4 = New System.Windows.Forms.MenuItem
        Me.mnuCh5 = New System.Windows.Forms.MenuItem
        Me.mnuTool = New System.Windows.Forms.MenuItem
        Me.mnuToolDictionary = New System.Windows.Forms.MenuItem
        Me.mnuToolGrammar = New System.Windows.Forms.MenuItem
        Me.mnuToolConversation = New System.Windows.Forms.MenuItem
        Me.mnuDraw = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuToolKhmer = New System.Windows.Forms.MenuItem
        Me.mnuPractise = New System.Windows.Forms.MenuItem
        Me.mnuPractiseGame = New System.Windows.Forms.MenuItem
        Me.mnuPractiseTest = New System.Windows.Forms.MenuItem
        Me.mnuWindow = New System.Windows.Forms.MenuItem
        Me.mnuWindowTileH = New System.Windows.Forms.MenuItem
        Me.mnuWindowTileV = New System.Windows.Forms.MenuItem
        Me.mnuWindowCascade = New System.Windows.Forms.MenuItem
        Me.mnuWindowArrange = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuHelpUs = New System.Windows.Forms.MenuItem
        Me.mnuHelpApp = New System.Windows.Forms.MenuItem
        Me.mnuSupport = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.mnuHelpReanKhmer = New System.Windows.Forms.MenuItem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar2 = New System.Windows.Forms.ToolBar
        Me.btnGrammar = New System.Windows.Forms.Button
        Me.bntConversation = New System.Windows.Forms.Button
        Me.btnDictionary = New System.Windows.Forms.Button
        Me.btnGame = New System.Windows.Forms.Button
        Me.btnDrawing = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.lblClue = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuLesson, Me.mnuTool, Me.mnuPractise, Me.mnuWindow, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Index = 0
        Me.mnuFileExit.Text = "E&xit"
        '
        'mnuLesson
        '
        Me.mnuLesson.Index = 1
        Me.mnuLesson.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLCh1, Me.mnuCh2, Me.mnuCh3, Me.mnuCh4, Me.mnuCh5})
        Me.mnuLesson.Text = "&Chapters"
        '
        'mnuLCh1
        '
        Me.mnuLCh1.Index = 0
        Me.mnuLCh1.Text = "Chapter &1"
        '
        'mnuCh2
        '
        Me.mnuCh2.Index = 1
        Me.mnuCh2.Text = "Chapter &2"
        '
        'mnuCh3
        '
        Me.mnuCh3.Index = 2
        Me.mnuCh3.Text = "Chapter &3"
        '
        'mnuCh4
        '
        Me.mnuCh4.Index = 3
        Me.mnuCh4.Text = "Chapter &4"
        '
        'mnuCh5
        '
        Me.mnuCh5.Index = 4
        Me.mnuCh5.Text = "Chapter &5"
        '
        'mnuTool
        '
        Me.mnuTool.Index = 2
        Me.mnuTool.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuToolDictionary, Me.mnuToolGrammar, Me.mnuToolConversation, Me.mnuDraw, Me.MenuItem2, Me.mnuToolKhmer})
        Me.mnuTool.Text = "&Tools"
        '
        'mnuToolDictionary
        '
        Me.mnuToolDictionary.Index = 0
        Me.mnuToolDictionary.Text = "&Dictionary"
        '
        'mnuToolGrammar
        '
        Me.mnuToolGrammar.Index = 1
        Me.mnuToolGrammar.Text = "&Grammars"
        '
        'mnuToolConversation
        '
        Me.mnuToolConversation.Index = 2
        Me.mnuToolConversation.Text = "&Conversations"
        '
        'mnuDraw
        '
        Me.mnuDraw.Index = 3
        Me.mnuDraw.Text = "Writing &Board"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 4
        Me.MenuItem2.Text = "-"
        '
        'mnuToolKhmer
        '
        Me.mnuToolKhmer.Index = 5
        Me.mnuToolKhmer.Text = "&Khmer Language"
        '
        'mnuPractise
        '
        Me.mnuPractise.Index = 3
        Me.mnuPractise.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPractiseGame, Me.mnuPractiseTest})
        Me.mnuPractise.Text = "&Practices"
        '
        'mnuPractiseGame
        '
        Me.mnuPractiseGame.Index = 0
        Me.mnuPractiseGame.Text = "G&ames"
        '
        'mnuPractiseTest
        '
        Me.mnuPractiseTest.Index = 1
        Me.mnuPractiseTest.Text = "Te&st"
        '
        'mnuWindow
        '
        Me.mnuWindow.Index = 4
        Me.mnuWindow.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuWindowTileH, Me.mnuWindowTileV, Me.mnuWindowCascade, Me.mnuWindowArrange})
        Me.mnuWindow.Text = "&Window"
        '
        'mnuWindowTileH
        '
        Me.mnuWindowTileH.Index = 0
        Me.mnuWindowTileH.Text = "Tile &Horizontally"
        '
        'mnuWindowTileV
        '
        Me.mnuWindowTileV.Index = 1
        Me.mnuWindowTileV.Text = "Tile Vertically"
        '
        'mnuWindowCascade
        '
        Me.mnuWindowCascade.Index = 2
        Me.mnuWindowCascade.Text = "Cascade"
        '
        'mnuWindowArrange
        '
        Me.mnuWindowArrange.Index = 3
        Me.mnuWindowArrange.Text = "Arrange Icons"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 5
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpUs, Me.mnuHelpApp, Me.mnuSupport, Me.MenuItem31, Me.mnuHelpReanKhmer})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpUs
        '
        Me.mnuHelpUs.Index = 0
        Me.mnuHelpUs.Text = "About &Us"
        '
        'mnuHelpApp
        '
        Me.mnuHelpApp.Index = 1
        Me.mnuHelpApp.Text = "&Application Help"
        '
        'mnuSupport
        '
        Me.mnuSupport.Index = 2
        Me.mnuSupport.Text = "&Supports"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 3
        Me.MenuItem31.Text = "-"
        '
        'mnuHelpReanKhmer
        '
        Me.mnuHelpReanKhmer.Index = 4
        Me.mnuHelpReanKhmer.Text = "About &ReanKhmer"
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(48, 35)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ToolBar2
        '
        Me.ToolBar2.DropDownArrows = True
        Me.ToolBar2.Location = New System.Drawing.Point(0, 0)
        Me.ToolBar2.Name = "ToolBar2"
        Me.ToolBar2.ShowToolTips = True
        Me.ToolBar2.Size = New System.Drawing.Size(664, 42)
        Me.ToolBar2.TabIndex = 5
        '
        'btnGrammar
        '
        Me.btnGrammar.Image = CType(resources.GetObject("btnGrammar.Image"), System.Drawing.Image)
        Me.btnGrammar.Location = New System.Drawing.Point(5, 5)
        Me.btnGrammar.Name = "btnGrammar"
        Me.btnGrammar.Size = New System.Drawing.Size(48, 35)
        Me.btnGrammar.TabIndex = 6
        '
        'bntConversation
        '
        Me.bntConversation.Image = CType(resources.GetObject("bntConversation.Image"), System.Drawing.Image)
        Me.bntConversation.Location = New System.Drawing.Point(54, 5)
        Me.bntConversation.Name = "bntConversation"
        Me.bntConversation.Size = New System.Drawing.Size(48, 35)
        Me.bntConversation.TabIndex = 7
        '
        'btnDictionary
        '
        Me.btnDictionary.Image = CType(resources.GetObject("btnDictionary.Image"), System.Drawing.Image)
        Me.btnDictionary.Location = New System.Drawing.Point(102, 5)
        Me.btnDictionary.Name = "btnDictionary"
        Me.btnDictionary.Size = New System.Drawing.Size(48, 35)
        Me.btnDictionary.TabIndex = 8
        '
        'btnGame
        '
        Me.btnGame.Image = CType(resources.GetObject("btnGame.Image"), System.Drawing.Image)
        Me.btnGame.Location = New System.Drawing.Point(151, 5)
        Me.btnGame.Name = "btnGame"
        Me.btnGame.Size = New System.Drawing.Size(48, 35)
        Me.btnGame.TabIndex = 9
        '
        'btnDrawing
        '
        Me.btnDrawing.Image = CType(resources.GetObject("btnDrawing.Image"), System.Drawing.Image)
        Me.btnDrawing.Location = New System.Drawing.Point(200, 5)
        Me.btnDrawing.Name = "btnDrawing"
        Me.btnDrawing.Size = New System.Drawing.Size(48, 35)
        Me.btnDrawing.TabIndex = 10
        '
        'btnHelp
        '
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.Location = New System.Drawing.Point(249, 5)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(48, 35)
        Me.btnHelp.TabIndex = 11
        '
        'lblClue
        '
        Me.lblClue.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClue.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblClue.Location = New System.Drawing.Point(312, 16)
        Me.lblClue.Name = "lblClue"
        Me.lblClue.Size = New System.Drawing.Size(168, 24)
        Me.lblClue.TabIndex = 12
        Me.lblClue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(664, 390)
        Me.Controls.Add(Me.lblClue)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnDrawing)
        Me.Controls.Add(Me.btnGame)
        Me.Controls.Add(Me.btnDictionary)
        Me.Controls.Add(Me.bntConversation)
        Me.Controls.Add(Me.btnGrammar)
        Me.Controls.Add(Me.ToolBar2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.Text = "រៀនខ្មែរ-Rean Khmer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
