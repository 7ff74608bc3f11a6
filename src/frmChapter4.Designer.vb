Partial Public Class frmChapter4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboLesson As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblChapter As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents picArticle As System.Windows.Forms.PictureBox
    Friend WithEvents lblLesson As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDictionary As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtArticle As System.Windows.Forms.TextBox
    Friend WithEvents txtVocabulary As System.Windows.Forms.TextBox
    Friend WithEvents txtQuest As System.Windows.Forms.TextBox
    Friend WithEvents rdoAns1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAns2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAns3 As System.Windows.Forms.RadioButton
    Friend WithEvents cmdReload As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents txtScore As System.Windows.Forms.TextBox
    Friend WithEvents cmdResult As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblChap_hide As System.Windows.Forms.Label
    Friend WithEvents lblLes_hide As System.Windows.Forms.Label
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents lblImg_hide As System.Windows.Forms.Label
    Friend WithEvents txtPicDesc As System.Windows.Forms.TextBox
    Friend WithEvents cmdPicNext As System.Windows.Forms.Button
    Friend WithEvents cmdPicPre As System.Windows.Forms.Button
    Friend WithEvents rdo_txt1 As System.Windows.Forms.TextBox
    Friend WithEvents rdo_txt2 As System.Windows.Forms.TextBox
    Friend WithEvents rdo_txt3 As System.Windows.Forms.TextBox
    Friend WithEvents cmdRead As System.Windows.Forms.Button
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cboLesson = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblChapter = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.txtArticle = New System.Windows.Forms.TextBox
        Me.picArticle = New System.Windows.Forms.PictureBox
        Me.lblLesson = New System.Windows.Forms.TextBox
        Me.txtPicDesc = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdDictionary = New System.Windows.Forms.Button
        Me.txtVocabulary = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdo_txt1 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtScore = New System.Windows.Forms.TextBox
        Me.cmdReload = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdResult = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.rdoAns3 = New System.Windows.Forms.RadioButton
        Me.rdoAns2 = New System.Windows.Forms.RadioButton
        Me.rdoAns1 = New System.Windows.Forms.RadioButton
        Me.txtQuest = New System.Windows.Forms.TextBox
        Me.rdo_txt2 = New System.Windows.Forms.TextBox
        Me.rdo_txt3 = New System.Windows.Forms.TextBox
        Me.cmdPicNext = New System.Windows.Forms.Button
        Me.cmdPicPre = New System.Windows.Forms.Button
        Me.lblChap_hide = New System.Windows.Forms.Label
        Me.lblImg_hide = New System.Windows.Forms.Label
        Me.lblLes_hide = New System.Windows.Forms.Label
        Me.lblNum = New System.Windows.Forms.Label
        Me.cmdRead = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboLesson
        '
        Me.cboLesson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLesson.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLesson.Location = New System.Drawing.Point(636, 8)
        Me.cboLesson.Name = "cboLesson"
        Me.cboLesson.Size = New System.Drawing.Size(56, 22)
        Me.cboLesson.Sorted = True
        Me.cboLesson.TabIndex = 32
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(580, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 23)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Lesson:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChapter
        '
        Me.lblChapter.BackColor = System.Drawing.Color.SteelBlue
        Me.lblChapter.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChapter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblChapter.Location = New System.Drawing.Point(0, 0)
        Me.lblChapter.Name = "lblChapter"
        Me.lblChapter.Size = New System.Drawing.Size(472, 32)
        Me.lblChapter.TabIndex = 30
        Me.lblChapter.Text = "Chapter 1: Chapter title"
        Me.lblChapter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(-4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(712, 40)
        Me.lblTitle.TabIndex = 29
        '
        'txtArticle
        '
        Me.txtArticle.AutoSize = False
        Me.txtArticle.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtArticle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtArticle.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArticle.Location = New System.Drawing.Point(272, 96)
        Me.txtArticle.Multiline = True
        Me.txtArticle.Name = "txtArticle"
        Me.txtArticle.ReadOnly = True
        Me.txtArticle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtArticle.Size = New System.Drawing.Size(432, 208)
        Me.txtArticle.TabIndex = 35
        Me.txtArticle.Text = ""
        '
        'picArticle
        '
        Me.picArticle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picArticle.Location = New System.Drawing.Point(8, 96)
        Me.picArticle.Name = "picArticle"
        Me.picArticle.Size = New System.Drawing.Size(256, 208)
        Me.picArticle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picArticle.TabIndex = 37
        Me.picArticle.TabStop = False
        '
        'lblLesson
        '
        Me.lblLesson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLesson.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLesson.Location = New System.Drawing.Point(280, 70)
        Me.lblLesson.Name = "lblLesson"
        Me.lblLesson.ReadOnly = True
        Me.lblLesson.Size = New System.Drawing.Size(400, 31)
        Me.lblLesson.TabIndex = 43
        Me.lblLesson.Text = ""
        Me.lblLesson.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPicDesc
        '
        Me.txtPicDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPicDesc.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPicDesc.Location = New System.Drawing.Point(32, 70)
        Me.txtPicDesc.Name = "txtPicDesc"
        Me.txtPicDesc.ReadOnly = True
        Me.txtPicDesc.Size = New System.Drawing.Size(208, 31)
        Me.txtPicDesc.TabIndex = 44
        Me.txtPicDesc.Text = ""
        Me.txtPicDesc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdDictionary)
        Me.GroupBox1.Controls.Add(Me.txtVocabulary)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 336)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 144)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vocabularies:"
        '
        'cmdDictionary
        '
        Me.cmdDictionary.BackColor = System.Drawing.Color.SlateGray
        Me.cmdDictionary.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDictionary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDictionary.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdDictionary.Location = New System.Drawing.Point(104, 112)
        Me.cmdDictionary.Name = "cmdDictionary"
        Me.cmdDictionary.Size = New System.Drawing.Size(144, 23)
        Me.cmdDictionary.TabIndex = 47
        Me.cmdDictionary.Text = "&Check in dictionary"
        '
        'txtVocabulary
        '
        Me.txtVocabulary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVocabulary.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVocabulary.Location = New System.Drawing.Point(8, 16)
        Me.txtVocabulary.Multiline = True
        Me.txtVocabulary.Name = "txtVocabulary"
        Me.txtVocabulary.ReadOnly = True
        Me.txtVocabulary.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtVocabulary.Size = New System.Drawing.Size(240, 88)
        Me.txtVocabulary.TabIndex = 0
        Me.txtVocabulary.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdo_txt1)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.rdoAns3)
        Me.GroupBox2.Controls.Add(Me.rdoAns2)
        Me.GroupBox2.Controls.Add(Me.rdoAns1)
        Me.GroupBox2.Controls.Add(Me.txtQuest)
        Me.GroupBox2.Controls.Add(Me.rdo_txt2)
        Me.GroupBox2.Controls.Add(Me.rdo_txt3)
        Me.GroupBox2.Location = New System.Drawing.Point(272, 336)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 144)
        Me.GroupBox2.TabIndex = 46
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Exercise:"
        '
        'rdo_txt1
        '
        Me.rdo_txt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rdo_txt1.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo_txt1.Location = New System.Drawing.Point(32, 64)
        Me.rdo_txt1.Name = "rdo_txt1"
        Me.rdo_txt1.ReadOnly = True
        Me.rdo_txt1.Size = New System.Drawing.Size(192, 24)
        Me.rdo_txt1.TabIndex = 5
        Me.rdo_txt1.Text = ""
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.txtScore)
        Me.Panel1.Controls.Add(Me.cmdReload)
        Me.Panel1.Controls.Add(Me.cmdNext)
        Me.Panel1.Controls.Add(Me.cmdResult)
        Me.Panel1.Controls.Add(Me.cmdClose)
        Me.Panel1.Location = New System.Drawing.Point(232, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(192, 72)
        Me.Panel1.TabIndex = 4
        '
        'txtScore
        '
        Me.txtScore.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtScore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtScore.Location = New System.Drawing.Point(72, 8)
        Me.txtScore.Name = "txtScore"
        Me.txtScore.ReadOnly = True
        Me.txtScore.Size = New System.Drawing.Size(112, 20)
        Me.txtScore.TabIndex = 1
        Me.txtScore.Text = "0"
        Me.txtScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdReload
        '
        Me.cmdReload.BackColor = System.Drawing.Color.SlateGray
        Me.cmdReload.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdReload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReload.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdReload.Location = New System.Drawing.Point(8, 40)
        Me.cmdReload.Name = "cmdReload"
        Me.cmdReload.Size = New System.Drawing.Size(56, 23)
        Me.cmdReload.TabIndex = 0
        Me.cmdReload.Text = "&Reload"
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.SlateGray
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdNext.Location = New System.Drawing.Point(8, 8)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(56, 23)
        Me.cmdNext.TabIndex = 0
        Me.cmdNext.Text = "&Next"
        '
        'cmdResult
        '
        Me.cmdResult.BackColor = System.Drawing.Color.SlateGray
        Me.cmdResult.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdResult.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdResult.Location = New System.Drawing.Point(72, 40)
        Me.cmdResult.Name = "cmdResult"
        Me.cmdResult.Size = New System.Drawing.Size(56, 23)
        Me.cmdResult.TabIndex = 0
        Me.cmdResult.Text = "&Result"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.SlateGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClose.Location = New System.Drawing.Point(136, 40)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(48, 23)
        Me.cmdClose.TabIndex = 0
        Me.cmdClose.Text = "Clo&se"
        '
        'rdoAns3
        '
        Me.rdoAns3.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAns3.Location = New System.Drawing.Point(16, 117)
        Me.rdoAns3.Name = "rdoAns3"
        Me.rdoAns3.Size = New System.Drawing.Size(16, 24)
        Me.rdoAns3.TabIndex = 3
        Me.rdoAns3.Text = "RadioButton3"
        '
        'rdoAns2
        '
        Me.rdoAns2.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAns2.Location = New System.Drawing.Point(16, 89)
        Me.rdoAns2.Name = "rdoAns2"
        Me.rdoAns2.Size = New System.Drawing.Size(16, 24)
        Me.rdoAns2.TabIndex = 2
        Me.rdoAns2.Text = "RadioButton2"
        '
        'rdoAns1
        '
        Me.rdoAns1.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAns1.Location = New System.Drawing.Point(16, 59)
        Me.rdoAns1.Name = "rdoAns1"
        Me.rdoAns1.Size = New System.Drawing.Size(16, 32)
        Me.rdoAns1.TabIndex = 1
        Me.rdoAns1.Text = "RadioButton1"
        '
        'txtQuest
        '
        Me.txtQuest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQuest.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuest.Location = New System.Drawing.Point(8, 24)
        Me.txtQuest.Name = "txtQuest"
        Me.txtQuest.ReadOnly = True
        Me.txtQuest.Size = New System.Drawing.Size(416, 31)
        Me.txtQuest.TabIndex = 0
        Me.txtQuest.Text = ""
        Me.txtQuest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rdo_txt2
        '
        Me.rdo_txt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rdo_txt2.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo_txt2.Location = New System.Drawing.Point(32, 88)
        Me.rdo_txt2.Name = "rdo_txt2"
        Me.rdo_txt2.ReadOnly = True
        Me.rdo_txt2.Size = New System.Drawing.Size(192, 24)
        Me.rdo_txt2.TabIndex = 5
        Me.rdo_txt2.Text = ""
        '
        'rdo_txt3
        '
        Me.rdo_txt3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rdo_txt3.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo_txt3.Location = New System.Drawing.Point(32, 112)
        Me.rdo_txt3.Name = "rdo_txt3"
        Me.rdo_txt3.ReadOnly = True
        Me.rdo_txt3.Size = New System.Drawing.Size(192, 24)
        Me.rdo_txt3.TabIndex = 5
        Me.rdo_txt3.Text = ""
        '
        'cmdPicNext
        '
        Me.cmdPicNext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPicNext.Location = New System.Drawing.Point(240, 72)
        Me.cmdPicNext.Name = "cmdPicNext"
        Me.cmdPicNext.Size = New System.Drawing.Size(24, 23)
        Me.cmdPicNext.TabIndex = 48
        Me.cmdPicNext.Text = ">"
        '
        'cmdPicPre
        '
        Me.cmdPicPre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPicPre.Location = New System.Drawing.Point(8, 72)
        Me.cmdPicPre.Name = "cmdPicPre"
        Me.cmdPicPre.Size = New System.Drawing.Size(24, 23)
        Me.cmdPicPre.TabIndex = 47
        Me.cmdPicPre.Text = "<"
        '
        'lblChap_hide
        '
        Me.lblChap_hide.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChap_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblChap_hide.Location = New System.Drawing.Point(272, 312)
        Me.lblChap_hide.Name = "lblChap_hide"
        Me.lblChap_hide.Size = New System.Drawing.Size(32, 16)
        Me.lblChap_hide.TabIndex = 49
        Me.lblChap_hide.Text = "chapter"
        '
        'lblImg_hide
        '
        Me.lblImg_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblImg_hide.Location = New System.Drawing.Point(344, 312)
        Me.lblImg_hide.Name = "lblImg_hide"
        Me.lblImg_hide.Size = New System.Drawing.Size(40, 16)
        Me.lblImg_hide.TabIndex = 52
        Me.lblImg_hide.Text = "kor.swf"
        '
        'lblLes_hide
        '
        Me.lblLes_hide.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLes_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblLes_hide.Location = New System.Drawing.Point(304, 312)
        Me.lblLes_hide.Name = "lblLes_hide"
        Me.lblLes_hide.Size = New System.Drawing.Size(32, 16)
        Me.lblLes_hide.TabIndex = 51
        Me.lblLes_hide.Text = "Lesson"
        '
        'lblNum
        '
        Me.lblNum.ForeColor = System.Drawing.SystemColors.Control
        Me.lblNum.Location = New System.Drawing.Point(200, 312)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(48, 23)
        Me.lblNum.TabIndex = 50
        Me.lblNum.Text = "2"
        '
        'cmdRead
        '
        Me.cmdRead.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdRead.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdRead.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdRead.Location = New System.Drawing.Point(536, 312)
        Me.cmdRead.Name = "cmdRead"
        Me.cmdRead.TabIndex = 53
        Me.cmdRead.Text = "&Read Article"
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdStop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdStop.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdStop.Location = New System.Drawing.Point(616, 312)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(88, 23)
        Me.cmdStop.TabIndex = 53
        Me.cmdStop.Text = "Stop Reading"
        '
        'frmChapter4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(722, 487)
        Me.Controls.Add(Me.cmdRead)
        Me.Controls.Add(Me.lblImg_hide)
        Me.Controls.Add(Me.lblLes_hide)
        Me.Controls.Add(Me.lblNum)
        Me.Controls.Add(Me.lblChap_hide)
        Me.Controls.Add(Me.cmdPicNext)
        Me.Controls.Add(Me.cmdPicPre)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtPicDesc)
        Me.Controls.Add(Me.lblLesson)
        Me.Controls.Add(Me.picArticle)
        Me.Controls.Add(Me.txtArticle)
        Me.Controls.Add(Me.cboLesson)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblChapter)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.cmdStop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmChapter4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmChapter4"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
