Partial Class frmChapter1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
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
	Friend WithEvents lblDraw As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents cmdNext As System.Windows.Forms.Button
	Friend WithEvents cmdPre As System.Windows.Forms.Button
	Friend WithEvents cdlColor As System.Windows.Forms.ColorDialog
	Friend WithEvents cboSize As System.Windows.Forms.ComboBox
	Friend WithEvents lblTitle As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents txtIntro As System.Windows.Forms.TextBox
	Friend WithEvents lblChapter As System.Windows.Forms.Label
	Friend WithEvents lblFlash_hide As System.Windows.Forms.Label
	Friend WithEvents lblChap_hide As System.Windows.Forms.Label
	Friend WithEvents lblLes_hide As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents cboLesson As System.Windows.Forms.ComboBox
	Friend WithEvents cmdColor As System.Windows.Forms.Button
	Friend WithEvents cmdClear As System.Windows.Forms.Button
	Friend WithEvents cmdVowel As System.Windows.Forms.Button
	Friend WithEvents lblLesson As System.Windows.Forms.TextBox
	Friend WithEvents cmdConsonant As System.Windows.Forms.Button
	Friend WithEvents cmdNumber As System.Windows.Forms.Button
	Friend WithEvents exFlash As AxShockwaveFlashObjects.AxShockwaveFlash
	Friend WithEvents cmdIndependence As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmChapter1))
        Me.lblDraw = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboSize = New System.Windows.Forms.ComboBox
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdPre = New System.Windows.Forms.Button
        Me.cdlColor = New System.Windows.Forms.ColorDialog
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblChapter = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtIntro = New System.Windows.Forms.TextBox
        Me.lblFlash_hide = New System.Windows.Forms.Label
        Me.lblChap_hide = New System.Windows.Forms.Label
        Me.lblLes_hide = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboLesson = New System.Windows.Forms.ComboBox
        Me.cmdColor = New System.Windows.Forms.Button
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdConsonant = New System.Windows.Forms.Button
        Me.cmdVowel = New System.Windows.Forms.Button
        Me.lblLesson = New System.Windows.Forms.TextBox
        Me.cmdNumber = New System.Windows.Forms.Button
        Me.exFlash = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.cmdIndependence = New System.Windows.Forms.Button
        CType(Me.exFlash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDraw
        '
        Me.lblDraw.BackColor = System.Drawing.Color.SteelBlue
        Me.lblDraw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDraw.Location = New System.Drawing.Point(368, 80)
        Me.lblDraw.Name = "lblDraw"
        Me.lblDraw.Size = New System.Drawing.Size(328, 232)
        Me.lblDraw.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(368, 320)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Pen size:"
        '
        'cboSize
        '
        Me.cboSize.BackColor = System.Drawing.SystemColors.Window
        Me.cboSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSize.Location = New System.Drawing.Point(440, 320)
        Me.cboSize.Name = "cboSize"
        Me.cboSize.Size = New System.Drawing.Size(56, 22)
        Me.cboSize.TabIndex = 9
        '
        'cmdNext
        '
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(320, 56)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(24, 23)
        Me.cmdNext.TabIndex = 10
        Me.cmdNext.Text = ">"
        '
        'cmdPre
        '
        Me.cmdPre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPre.Location = New System.Drawing.Point(40, 56)
        Me.cmdPre.Name = "cmdPre"
        Me.cmdPre.Size = New System.Drawing.Size(24, 23)
        Me.cmdPre.TabIndex = 10
        Me.cmdPre.Text = "<"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(712, 40)
        Me.lblTitle.TabIndex = 11
        '
        'lblChapter
        '
        Me.lblChapter.BackColor = System.Drawing.Color.SteelBlue
        Me.lblChapter.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChapter.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblChapter.Location = New System.Drawing.Point(4, 5)
        Me.lblChapter.Name = "lblChapter"
        Me.lblChapter.Size = New System.Drawing.Size(416, 32)
        Me.lblChapter.TabIndex = 12
        Me.lblChapter.Text = "Chapter 1: Chapter title"
        Me.lblChapter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 352)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Introduction"
        '
        'txtIntro
        '
        Me.txtIntro.AutoSize = False
        Me.txtIntro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtIntro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIntro.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntro.Location = New System.Drawing.Point(40, 368)
        Me.txtIntro.Multiline = True
        Me.txtIntro.Name = "txtIntro"
        Me.txtIntro.ReadOnly = True
        Me.txtIntro.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIntro.Size = New System.Drawing.Size(656, 100)
        Me.txtIntro.TabIndex = 15
        Me.txtIntro.Text = ""
        '
        'lblFlash_hide
        '
        Me.lblFlash_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblFlash_hide.Location = New System.Drawing.Point(0, 88)
        Me.lblFlash_hide.Name = "lblFlash_hide"
        Me.lblFlash_hide.Size = New System.Drawing.Size(40, 16)
        Me.lblFlash_hide.TabIndex = 20
        Me.lblFlash_hide.Text = "kor.swf"
        '
        'lblChap_hide
        '
        Me.lblChap_hide.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChap_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblChap_hide.Location = New System.Drawing.Point(8, 112)
        Me.lblChap_hide.Name = "lblChap_hide"
        Me.lblChap_hide.Size = New System.Drawing.Size(32, 16)
        Me.lblChap_hide.TabIndex = 21
        Me.lblChap_hide.Text = "chapter"
        '
        'lblLes_hide
        '
        Me.lblLes_hide.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLes_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblLes_hide.Location = New System.Drawing.Point(8, 136)
        Me.lblLes_hide.Name = "lblLes_hide"
        Me.lblLes_hide.Size = New System.Drawing.Size(32, 16)
        Me.lblLes_hide.TabIndex = 21
        Me.lblLes_hide.Text = "Lesson"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(584, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 23)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Lesson:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboLesson
        '
        Me.cboLesson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLesson.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLesson.Location = New System.Drawing.Point(640, 8)
        Me.cboLesson.Name = "cboLesson"
        Me.cboLesson.Size = New System.Drawing.Size(56, 22)
        Me.cboLesson.Sorted = True
        Me.cboLesson.TabIndex = 24
        '
        'cmdColor
        '
        Me.cmdColor.BackColor = System.Drawing.Color.SlateGray
        Me.cmdColor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdColor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdColor.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdColor.Location = New System.Drawing.Point(512, 320)
        Me.cmdColor.Name = "cmdColor"
        Me.cmdColor.TabIndex = 25
        Me.cmdColor.Text = "&Color"
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.SlateGray
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClear.Location = New System.Drawing.Point(624, 320)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.TabIndex = 25
        Me.cmdClear.Text = "Cl&ear"
        '
        'cmdConsonant
        '
        Me.cmdConsonant.BackColor = System.Drawing.Color.SlateGray
        Me.cmdConsonant.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdConsonant.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConsonant.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdConsonant.Location = New System.Drawing.Point(208, 320)
        Me.cmdConsonant.Name = "cmdConsonant"
        Me.cmdConsonant.Size = New System.Drawing.Size(136, 23)
        Me.cmdConsonant.TabIndex = 26
        Me.cmdConsonant.Text = "All &Consonants"
        '
        'cmdVowel
        '
        Me.cmdVowel.BackColor = System.Drawing.Color.SlateGray
        Me.cmdVowel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdVowel.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVowel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdVowel.Location = New System.Drawing.Point(368, 56)
        Me.cmdVowel.Name = "cmdVowel"
        Me.cmdVowel.TabIndex = 27
        Me.cmdVowel.Text = "&Vowels"
        '
        'lblLesson
        '
        Me.lblLesson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLesson.Location = New System.Drawing.Point(64, 51)
        Me.lblLesson.Name = "lblLesson"
        Me.lblLesson.ReadOnly = True
        Me.lblLesson.Size = New System.Drawing.Size(256, 31)
        Me.lblLesson.TabIndex = 28
        Me.lblLesson.Text = ""
        Me.lblLesson.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdNumber
        '
        Me.cmdNumber.BackColor = System.Drawing.Color.SlateGray
        Me.cmdNumber.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdNumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNumber.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdNumber.Location = New System.Drawing.Point(624, 56)
        Me.cmdNumber.Name = "cmdNumber"
        Me.cmdNumber.Size = New System.Drawing.Size(72, 23)
        Me.cmdNumber.TabIndex = 27
        Me.cmdNumber.Text = "&Numbers"
        '
        'exFlash
        '
        Me.exFlash.Enabled = True
        Me.exFlash.Location = New System.Drawing.Point(40, 88)
        Me.exFlash.Name = "exFlash"
        Me.exFlash.OcxState = CType(resources.GetObject("exFlash.OcxState"), System.Windows.Forms.AxHost.State)
        Me.exFlash.Size = New System.Drawing.Size(304, 224)
        Me.exFlash.TabIndex = 37
        '
        'cmdIndependence
        '
        Me.cmdIndependence.BackColor = System.Drawing.Color.SlateGray
        Me.cmdIndependence.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdIndependence.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdIndependence.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdIndependence.Location = New System.Drawing.Point(456, 56)
        Me.cmdIndependence.Name = "cmdIndependence"
        Me.cmdIndependence.Size = New System.Drawing.Size(160, 24)
        Me.cmdIndependence.TabIndex = 27
        Me.cmdIndependence.Text = "&Independence Vowels"
        '
        'frmChapter1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 24)
        Me.ClientSize = New System.Drawing.Size(704, 482)
        Me.Controls.Add(Me.exFlash)
        Me.Controls.Add(Me.lblLesson)
        Me.Controls.Add(Me.cmdVowel)
        Me.Controls.Add(Me.cmdConsonant)
        Me.Controls.Add(Me.cmdColor)
        Me.Controls.Add(Me.cboLesson)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblChap_hide)
        Me.Controls.Add(Me.lblFlash_hide)
        Me.Controls.Add(Me.txtIntro)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblChapter)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cboSize)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblDraw)
        Me.Controls.Add(Me.cmdPre)
        Me.Controls.Add(Me.lblLes_hide)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmdNumber)
        Me.Controls.Add(Me.cmdIndependence)
        Me.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmChapter1"
        Me.Text = "Rean Khmer Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.exFlash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
