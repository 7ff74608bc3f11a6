<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKhmerLanguage
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.txtIntro = New System.Windows.Forms.TextBox
		Me.cmdVowel = New System.Windows.Forms.Button
		Me.cmdConsonant = New System.Windows.Forms.Button
		Me.cmdNumber = New System.Windows.Forms.Button
		Me.cmdClose = New System.Windows.Forms.Button
		Me.lblTitle = New System.Windows.Forms.Label
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.cmdPrint = New System.Windows.Forms.Button
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.Label1 = New System.Windows.Forms.Label
		Me.cboKhmer = New System.Windows.Forms.ComboBox
		Me.cmdIndependence = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'txtIntro
		'
		Me.txtIntro.AutoSize = False
		Me.txtIntro.BackColor = System.Drawing.SystemColors.HighlightText
		Me.txtIntro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtIntro.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtIntro.Location = New System.Drawing.Point(12, 80)
		Me.txtIntro.Multiline = True
		Me.txtIntro.Name = "txtIntro"
		Me.txtIntro.ReadOnly = True
		Me.txtIntro.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtIntro.Size = New System.Drawing.Size(656, 216)
		Me.txtIntro.TabIndex = 16
		Me.txtIntro.Text = ""
		'
		'cmdVowel
		'
		Me.cmdVowel.BackColor = System.Drawing.Color.SlateGray
		Me.cmdVowel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cmdVowel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdVowel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.cmdVowel.Location = New System.Drawing.Point(254, 304)
		Me.cmdVowel.Name = "cmdVowel"
		Me.cmdVowel.TabIndex = 30
		Me.cmdVowel.Text = "&Vowels"
		'
		'cmdConsonant
		'
		Me.cmdConsonant.BackColor = System.Drawing.Color.SlateGray
		Me.cmdConsonant.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cmdConsonant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdConsonant.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.cmdConsonant.Location = New System.Drawing.Point(152, 304)
		Me.cmdConsonant.Name = "cmdConsonant"
		Me.cmdConsonant.Size = New System.Drawing.Size(96, 23)
		Me.cmdConsonant.TabIndex = 28
		Me.cmdConsonant.Text = "&Consonants"
		'
		'cmdNumber
		'
		Me.cmdNumber.BackColor = System.Drawing.Color.SlateGray
		Me.cmdNumber.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cmdNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNumber.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.cmdNumber.Location = New System.Drawing.Point(498, 304)
		Me.cmdNumber.Name = "cmdNumber"
		Me.cmdNumber.TabIndex = 29
		Me.cmdNumber.Text = "&Numbers"
		'
		'cmdClose
		'
		Me.cmdClose.BackColor = System.Drawing.Color.SlateGray
		Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.cmdClose.Location = New System.Drawing.Point(578, 304)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.TabIndex = 29
		Me.cmdClose.Text = "Clo&se"
		'
		'lblTitle
		'
		Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
		Me.lblTitle.Location = New System.Drawing.Point(0, 0)
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.Size = New System.Drawing.Size(712, 40)
		Me.lblTitle.TabIndex = 31
		'
		'TextBox1
		'
		Me.TextBox1.BackColor = System.Drawing.Color.SteelBlue
		Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.TextBox1.Font = New System.Drawing.Font("Khmer OS Freehand", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox1.ForeColor = System.Drawing.SystemColors.HighlightText
		Me.TextBox1.Location = New System.Drawing.Point(8, 0)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(280, 37)
		Me.TextBox1.TabIndex = 32
		Me.TextBox1.Text = "ភាសាខ្មែរ - Khmer Language"
		'
		'cmdPrint
		'
		Me.cmdPrint.BackColor = System.Drawing.Color.SlateGray
		Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.cmdPrint.Location = New System.Drawing.Point(592, 48)
		Me.cmdPrint.Name = "cmdPrint"
		Me.cmdPrint.TabIndex = 33
		Me.cmdPrint.Text = "&Print"
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(16, 48)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(136, 24)
		Me.Label1.TabIndex = 34
		Me.Label1.Text = "About Khmer Language:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'cboKhmer
		'
		Me.cboKhmer.Location = New System.Drawing.Point(160, 48)
		Me.cboKhmer.Name = "cboKhmer"
		Me.cboKhmer.Size = New System.Drawing.Size(256, 21)
		Me.cboKhmer.TabIndex = 35
		'
		'cmdIndependence
		'
		Me.cmdIndependence.BackColor = System.Drawing.Color.SlateGray
		Me.cmdIndependence.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.cmdIndependence.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdIndependence.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
		Me.cmdIndependence.Location = New System.Drawing.Point(334, 304)
		Me.cmdIndependence.Name = "cmdIndependence"
		Me.cmdIndependence.Size = New System.Drawing.Size(160, 24)
		Me.cmdIndependence.TabIndex = 36
		Me.cmdIndependence.Text = "&Independence Vowels"
		'
		'frmKhmerLanguage
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(680, 344)
		Me.Controls.Add(Me.cmdIndependence)
		Me.Controls.Add(Me.cboKhmer)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.cmdPrint)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.lblTitle)
		Me.Controls.Add(Me.cmdVowel)
		Me.Controls.Add(Me.cmdConsonant)
		Me.Controls.Add(Me.cmdNumber)
		Me.Controls.Add(Me.txtIntro)
		Me.Controls.Add(Me.cmdClose)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Name = "frmKhmerLanguage"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Khmer Language"
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents txtIntro As System.Windows.Forms.TextBox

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

	Friend WithEvents cmdVowel As System.Windows.Forms.Button
	Friend WithEvents cmdConsonant As System.Windows.Forms.Button
	Friend WithEvents cmdNumber As System.Windows.Forms.Button
	Friend WithEvents cmdClose As System.Windows.Forms.Button
	Friend WithEvents lblTitle As System.Windows.Forms.Label
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents cmdPrint As System.Windows.Forms.Button
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents cboKhmer As System.Windows.Forms.ComboBox
	Friend WithEvents cmdIndependence As System.Windows.Forms.Button
#End Region

End Class
