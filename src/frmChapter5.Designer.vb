Partial Class frmChapter5
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
    Friend WithEvents lblChapter As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdDictionary As System.Windows.Forms.Button
    Friend WithEvents txtVocabulary As System.Windows.Forms.TextBox
    Friend WithEvents cmdEnable As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents picLes As System.Windows.Forms.PictureBox
    Friend WithEvents txtLesTitle As System.Windows.Forms.TextBox
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents txtCon1 As System.Windows.Forms.TextBox
    Friend WithEvents pic_con1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_con2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtCon2 As System.Windows.Forms.TextBox
    Friend WithEvents cmdReload As System.Windows.Forms.Button
    Friend WithEvents grbTest As System.Windows.Forms.GroupBox
    Friend WithEvents cmdResult As System.Windows.Forms.Button
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents txtAnswer As System.Windows.Forms.TextBox
    Friend WithEvents txtTest1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTest2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTest3 As System.Windows.Forms.TextBox
    Friend WithEvents cmdReloadTest As System.Windows.Forms.Button
    Friend WithEvents cmdNextTest As System.Windows.Forms.Button
    Friend WithEvents cmdIntroduction As System.Windows.Forms.Button
    Friend WithEvents cboLesson As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblFlash_hide As System.Windows.Forms.Label
    Friend WithEvents lblLes_hide As System.Windows.Forms.Label
    Friend WithEvents lblChap_hide As System.Windows.Forms.Label
    Friend WithEvents lblNum As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblChapter = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.picLes = New System.Windows.Forms.PictureBox
        Me.txtLesTitle = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdNext = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCon1 = New System.Windows.Forms.TextBox
        Me.pic_con1 = New System.Windows.Forms.PictureBox
        Me.pic_con2 = New System.Windows.Forms.PictureBox
        Me.txtCon2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdReload = New System.Windows.Forms.Button
        Me.cmdEnable = New System.Windows.Forms.Button
        Me.cmdDictionary = New System.Windows.Forms.Button
        Me.txtVocabulary = New System.Windows.Forms.TextBox
        Me.grbTest = New System.Windows.Forms.GroupBox
        Me.cmdResult = New System.Windows.Forms.Button
        Me.lblQuestion = New System.Windows.Forms.Label
        Me.txtAnswer = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtTest1 = New System.Windows.Forms.TextBox
        Me.txtTest2 = New System.Windows.Forms.TextBox
        Me.txtTest3 = New System.Windows.Forms.TextBox
        Me.cmdReloadTest = New System.Windows.Forms.Button
        Me.cmdNextTest = New System.Windows.Forms.Button
        Me.cmdIntroduction = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cboLesson = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblFlash_hide = New System.Windows.Forms.Label
        Me.lblLes_hide = New System.Windows.Forms.Label
        Me.lblChap_hide = New System.Windows.Forms.Label
        Me.lblNum = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.grbTest.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblChapter
        '
        Me.lblChapter.BackColor = System.Drawing.Color.SteelBlue
        Me.lblChapter.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChapter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblChapter.Location = New System.Drawing.Point(0, 0)
        Me.lblChapter.Name = "lblChapter"
        Me.lblChapter.Size = New System.Drawing.Size(472, 32)
        Me.lblChapter.TabIndex = 32
        Me.lblChapter.Text = "Chapter 1: Chapter title"
        Me.lblChapter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(720, 40)
        Me.lblTitle.TabIndex = 31
        '
        'picLes
        '
        Me.picLes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLes.Location = New System.Drawing.Point(8, 80)
        Me.picLes.Name = "picLes"
        Me.picLes.Size = New System.Drawing.Size(200, 136)
        Me.picLes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLes.TabIndex = 33
        Me.picLes.TabStop = False
        '
        'txtLesTitle
        '
        Me.txtLesTitle.BackColor = System.Drawing.SystemColors.Window
        Me.txtLesTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLesTitle.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLesTitle.Location = New System.Drawing.Point(8, 56)
        Me.txtLesTitle.Name = "txtLesTitle"
        Me.txtLesTitle.ReadOnly = True
        Me.txtLesTitle.Size = New System.Drawing.Size(200, 27)
        Me.txtLesTitle.TabIndex = 34
        Me.txtLesTitle.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdNext)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtCon1)
        Me.GroupBox1.Controls.Add(Me.pic_con1)
        Me.GroupBox1.Controls.Add(Me.pic_con2)
        Me.GroupBox1.Controls.Add(Me.txtCon2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmdReload)
        Me.GroupBox1.Controls.Add(Me.cmdEnable)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(216, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(496, 280)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Conversation::Click picture to listen, Next and Reload to restart"
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdNext.Location = New System.Drawing.Point(408, 96)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(80, 23)
        Me.cmdNext.TabIndex = 50
        Me.cmdNext.Text = "&Next >>"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Location = New System.Drawing.Point(176, 248)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 8)
        Me.Label1.TabIndex = 2
        '
        'txtCon1
        '
        Me.txtCon1.BackColor = System.Drawing.SystemColors.Info
        Me.txtCon1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCon1.Font = New System.Drawing.Font("Khmer OS System", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCon1.Location = New System.Drawing.Point(240, 24)
        Me.txtCon1.Multiline = True
        Me.txtCon1.Name = "txtCon1"
        Me.txtCon1.ReadOnly = True
        Me.txtCon1.Size = New System.Drawing.Size(248, 56)
        Me.txtCon1.TabIndex = 1
        Me.txtCon1.Text = ""
        '
        'pic_con1
        '
        Me.pic_con1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_con1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_con1.Location = New System.Drawing.Point(8, 24)
        Me.pic_con1.Name = "pic_con1"
        Me.pic_con1.Size = New System.Drawing.Size(224, 152)
        Me.pic_con1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_con1.TabIndex = 0
        Me.pic_con1.TabStop = False
        '
        'pic_con2
        '
        Me.pic_con2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_con2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_con2.Location = New System.Drawing.Point(264, 123)
        Me.pic_con2.Name = "pic_con2"
        Me.pic_con2.Size = New System.Drawing.Size(224, 152)
        Me.pic_con2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_con2.TabIndex = 0
        Me.pic_con2.TabStop = False
        '
        'txtCon2
        '
        Me.txtCon2.BackColor = System.Drawing.SystemColors.Info
        Me.txtCon2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCon2.Font = New System.Drawing.Font("Khmer OS System", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCon2.Location = New System.Drawing.Point(8, 184)
        Me.txtCon2.Multiline = True
        Me.txtCon2.Name = "txtCon2"
        Me.txtCon2.ReadOnly = True
        Me.txtCon2.Size = New System.Drawing.Size(248, 56)
        Me.txtCon2.TabIndex = 1
        Me.txtCon2.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label2.Location = New System.Drawing.Point(176, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 16)
        Me.Label2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Location = New System.Drawing.Point(320, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(8, 16)
        Me.Label3.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label4.Location = New System.Drawing.Point(232, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 8)
        Me.Label4.TabIndex = 2
        '
        'cmdReload
        '
        Me.cmdReload.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdReload.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReload.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdReload.Location = New System.Drawing.Point(332, 96)
        Me.cmdReload.Name = "cmdReload"
        Me.cmdReload.Size = New System.Drawing.Size(72, 23)
        Me.cmdReload.TabIndex = 50
        Me.cmdReload.Text = "&Reload"
        '
        'cmdEnable
        '
        Me.cmdEnable.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdEnable.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdEnable.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdEnable.Location = New System.Drawing.Point(8, 248)
        Me.cmdEnable.Name = "cmdEnable"
        Me.cmdEnable.Size = New System.Drawing.Size(160, 23)
        Me.cmdEnable.TabIndex = 50
        Me.cmdEnable.Text = "Enable Test"
        '
        'cmdDictionary
        '
        Me.cmdDictionary.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdDictionary.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDictionary.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdDictionary.Location = New System.Drawing.Point(8, 312)
        Me.cmdDictionary.Name = "cmdDictionary"
        Me.cmdDictionary.Size = New System.Drawing.Size(200, 23)
        Me.cmdDictionary.TabIndex = 49
        Me.cmdDictionary.Text = "&Check vocabularies in dictionary"
        '
        'txtVocabulary
        '
        Me.txtVocabulary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVocabulary.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVocabulary.Location = New System.Drawing.Point(8, 222)
        Me.txtVocabulary.Multiline = True
        Me.txtVocabulary.Name = "txtVocabulary"
        Me.txtVocabulary.ReadOnly = True
        Me.txtVocabulary.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtVocabulary.Size = New System.Drawing.Size(200, 88)
        Me.txtVocabulary.TabIndex = 48
        Me.txtVocabulary.Text = ""
        '
        'grbTest
        '
        Me.grbTest.Controls.Add(Me.cmdResult)
        Me.grbTest.Controls.Add(Me.lblQuestion)
        Me.grbTest.Controls.Add(Me.txtAnswer)
        Me.grbTest.Controls.Add(Me.GroupBox3)
        Me.grbTest.Controls.Add(Me.cmdReloadTest)
        Me.grbTest.Controls.Add(Me.cmdNextTest)
        Me.grbTest.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTest.Location = New System.Drawing.Point(8, 352)
        Me.grbTest.Name = "grbTest"
        Me.grbTest.Size = New System.Drawing.Size(616, 128)
        Me.grbTest.TabIndex = 50
        Me.grbTest.TabStop = False
        Me.grbTest.Text = "Test :: You must click Enable Test to start the test"
        '
        'cmdResult
        '
        Me.cmdResult.BackColor = System.Drawing.Color.SlateGray
        Me.cmdResult.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdResult.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdResult.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdResult.Location = New System.Drawing.Point(539, 96)
        Me.cmdResult.Name = "cmdResult"
        Me.cmdResult.Size = New System.Drawing.Size(72, 23)
        Me.cmdResult.TabIndex = 3
        Me.cmdResult.Text = "Res&ult"
        '
        'lblQuestion
        '
        Me.lblQuestion.ForeColor = System.Drawing.Color.IndianRed
        Me.lblQuestion.Location = New System.Drawing.Point(8, 24)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(96, 23)
        Me.lblQuestion.TabIndex = 2
        Me.lblQuestion.Text = "PART 1 :: A"
        Me.lblQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAnswer
        '
        Me.txtAnswer.BackColor = System.Drawing.SystemColors.Info
        Me.txtAnswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnswer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtAnswer.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAnswer.ForeColor = System.Drawing.SystemColors.MenuText
        Me.txtAnswer.Location = New System.Drawing.Point(104, 24)
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.ReadOnly = True
        Me.txtAnswer.Size = New System.Drawing.Size(432, 27)
        Me.txtAnswer.TabIndex = 1
        Me.txtAnswer.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtTest1)
        Me.GroupBox3.Controls.Add(Me.txtTest2)
        Me.GroupBox3.Controls.Add(Me.txtTest3)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 64)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(528, 56)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Click text below to order the part of conversation"
        '
        'txtTest1
        '
        Me.txtTest1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtTest1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTest1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTest1.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTest1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtTest1.Location = New System.Drawing.Point(8, 23)
        Me.txtTest1.Name = "txtTest1"
        Me.txtTest1.ReadOnly = True
        Me.txtTest1.Size = New System.Drawing.Size(168, 27)
        Me.txtTest1.TabIndex = 0
        Me.txtTest1.Text = ""
        Me.txtTest1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTest2
        '
        Me.txtTest2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtTest2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTest2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTest2.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTest2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtTest2.Location = New System.Drawing.Point(184, 23)
        Me.txtTest2.Name = "txtTest2"
        Me.txtTest2.ReadOnly = True
        Me.txtTest2.Size = New System.Drawing.Size(168, 27)
        Me.txtTest2.TabIndex = 0
        Me.txtTest2.Text = ""
        Me.txtTest2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTest3
        '
        Me.txtTest3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtTest3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTest3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTest3.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTest3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtTest3.Location = New System.Drawing.Point(360, 23)
        Me.txtTest3.Name = "txtTest3"
        Me.txtTest3.ReadOnly = True
        Me.txtTest3.Size = New System.Drawing.Size(160, 27)
        Me.txtTest3.TabIndex = 0
        Me.txtTest3.Text = ""
        Me.txtTest3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdReloadTest
        '
        Me.cmdReloadTest.BackColor = System.Drawing.Color.SlateGray
        Me.cmdReloadTest.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReloadTest.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReloadTest.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdReloadTest.Location = New System.Drawing.Point(539, 72)
        Me.cmdReloadTest.Name = "cmdReloadTest"
        Me.cmdReloadTest.Size = New System.Drawing.Size(72, 23)
        Me.cmdReloadTest.TabIndex = 3
        Me.cmdReloadTest.Text = "Reloa&d"
        '
        'cmdNextTest
        '
        Me.cmdNextTest.BackColor = System.Drawing.Color.SlateGray
        Me.cmdNextTest.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdNextTest.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNextTest.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdNextTest.Location = New System.Drawing.Point(539, 25)
        Me.cmdNextTest.Name = "cmdNextTest"
        Me.cmdNextTest.Size = New System.Drawing.Size(72, 23)
        Me.cmdNextTest.TabIndex = 3
        Me.cmdNextTest.Text = "N&ext"
        '
        'cmdIntroduction
        '
        Me.cmdIntroduction.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdIntroduction.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdIntroduction.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdIntroduction.Location = New System.Drawing.Point(632, 392)
        Me.cmdIntroduction.Name = "cmdIntroduction"
        Me.cmdIntroduction.Size = New System.Drawing.Size(80, 23)
        Me.cmdIntroduction.TabIndex = 49
        Me.cmdIntroduction.Text = "&Introduction"
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdHelp.Location = New System.Drawing.Point(632, 424)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(80, 23)
        Me.cmdHelp.TabIndex = 49
        Me.cmdHelp.Text = "Help"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClose.Location = New System.Drawing.Point(632, 456)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 23)
        Me.cmdClose.TabIndex = 49
        Me.cmdClose.Text = "&CLOSE"
        '
        'cboLesson
        '
        Me.cboLesson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLesson.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLesson.Location = New System.Drawing.Point(656, 8)
        Me.cboLesson.Name = "cboLesson"
        Me.cboLesson.Size = New System.Drawing.Size(56, 22)
        Me.cboLesson.Sorted = True
        Me.cboLesson.TabIndex = 54
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.SteelBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(600, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 23)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Lesson:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFlash_hide
        '
        Me.lblFlash_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblFlash_hide.Location = New System.Drawing.Point(296, 488)
        Me.lblFlash_hide.Name = "lblFlash_hide"
        Me.lblFlash_hide.Size = New System.Drawing.Size(40, 16)
        Me.lblFlash_hide.TabIndex = 58
        Me.lblFlash_hide.Text = "kor.swf"
        '
        'lblLes_hide
        '
        Me.lblLes_hide.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLes_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblLes_hide.Location = New System.Drawing.Point(256, 488)
        Me.lblLes_hide.Name = "lblLes_hide"
        Me.lblLes_hide.Size = New System.Drawing.Size(32, 16)
        Me.lblLes_hide.TabIndex = 57
        Me.lblLes_hide.Text = "Lesson"
        '
        'lblChap_hide
        '
        Me.lblChap_hide.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChap_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblChap_hide.Location = New System.Drawing.Point(208, 488)
        Me.lblChap_hide.Name = "lblChap_hide"
        Me.lblChap_hide.Size = New System.Drawing.Size(32, 16)
        Me.lblChap_hide.TabIndex = 56
        Me.lblChap_hide.Text = "chapter"
        '
        'lblNum
        '
        Me.lblNum.ForeColor = System.Drawing.SystemColors.Control
        Me.lblNum.Location = New System.Drawing.Point(152, 488)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(48, 23)
        Me.lblNum.TabIndex = 55
        Me.lblNum.Text = "5"
        '
        'frmChapter5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(720, 506)
        Me.Controls.Add(Me.lblFlash_hide)
        Me.Controls.Add(Me.lblLes_hide)
        Me.Controls.Add(Me.lblChap_hide)
        Me.Controls.Add(Me.lblNum)
        Me.Controls.Add(Me.cboLesson)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.grbTest)
        Me.Controls.Add(Me.cmdDictionary)
        Me.Controls.Add(Me.txtVocabulary)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtLesTitle)
        Me.Controls.Add(Me.picLes)
        Me.Controls.Add(Me.lblChapter)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.cmdIntroduction)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdClose)
        Me.Name = "frmChapter5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Khmer Conversations"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.grbTest.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
