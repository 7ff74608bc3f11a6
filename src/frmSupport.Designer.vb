<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSupport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtKhmerUnicode As System.Windows.Forms.TextBox
    Friend WithEvents cmdInstallKhmer As System.Windows.Forms.Button
    Friend WithEvents cmdInstallHelp As System.Windows.Forms.Button
    Friend WithEvents cmdKeyboard As System.Windows.Forms.Button
    Friend WithEvents txtTyping As System.Windows.Forms.TextBox
    Friend WithEvents cmdTyping As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSupport))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtKhmerUnicode = New System.Windows.Forms.TextBox
        Me.cmdInstallKhmer = New System.Windows.Forms.Button
        Me.cmdInstallHelp = New System.Windows.Forms.Button
        Me.cmdKeyboard = New System.Windows.Forms.Button
        Me.txtTyping = New System.Windows.Forms.TextBox
        Me.cmdTyping = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lblHelp = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 424)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'txtKhmerUnicode
        '
        Me.txtKhmerUnicode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKhmerUnicode.Location = New System.Drawing.Point(96, 72)
        Me.txtKhmerUnicode.Multiline = True
        Me.txtKhmerUnicode.Name = "txtKhmerUnicode"
        Me.txtKhmerUnicode.ReadOnly = True
        Me.txtKhmerUnicode.Size = New System.Drawing.Size(504, 80)
        Me.txtKhmerUnicode.TabIndex = 1
        Me.txtKhmerUnicode.Text = ""
        '
        'cmdInstallKhmer
        '
        Me.cmdInstallKhmer.BackColor = System.Drawing.Color.SlateGray
        Me.cmdInstallKhmer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdInstallKhmer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInstallKhmer.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdInstallKhmer.Location = New System.Drawing.Point(488, 48)
        Me.cmdInstallKhmer.Name = "cmdInstallKhmer"
        Me.cmdInstallKhmer.Size = New System.Drawing.Size(112, 23)
        Me.cmdInstallKhmer.TabIndex = 2
        Me.cmdInstallKhmer.Text = "&Install Unicode"
        '
        'cmdInstallHelp
        '
        Me.cmdInstallHelp.BackColor = System.Drawing.Color.SlateGray
        Me.cmdInstallHelp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdInstallHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInstallHelp.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdInstallHelp.Location = New System.Drawing.Point(360, 48)
        Me.cmdInstallHelp.Name = "cmdInstallHelp"
        Me.cmdInstallHelp.Size = New System.Drawing.Size(120, 23)
        Me.cmdInstallHelp.TabIndex = 2
        Me.cmdInstallHelp.Text = "Installation Help"
        '
        'cmdKeyboard
        '
        Me.cmdKeyboard.BackColor = System.Drawing.Color.SlateGray
        Me.cmdKeyboard.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdKeyboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdKeyboard.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdKeyboard.Location = New System.Drawing.Point(240, 48)
        Me.cmdKeyboard.Name = "cmdKeyboard"
        Me.cmdKeyboard.Size = New System.Drawing.Size(112, 23)
        Me.cmdKeyboard.TabIndex = 2
        Me.cmdKeyboard.Text = "The &Keyboard"
        '
        'txtTyping
        '
        Me.txtTyping.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTyping.Location = New System.Drawing.Point(96, 192)
        Me.txtTyping.Multiline = True
        Me.txtTyping.Name = "txtTyping"
        Me.txtTyping.ReadOnly = True
        Me.txtTyping.Size = New System.Drawing.Size(504, 48)
        Me.txtTyping.TabIndex = 1
        Me.txtTyping.Text = ""
        '
        'cmdTyping
        '
        Me.cmdTyping.BackColor = System.Drawing.Color.SlateGray
        Me.cmdTyping.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdTyping.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTyping.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdTyping.Location = New System.Drawing.Point(488, 168)
        Me.cmdTyping.Name = "cmdTyping"
        Me.cmdTyping.Size = New System.Drawing.Size(112, 23)
        Me.cmdTyping.TabIndex = 2
        Me.cmdTyping.Text = "&Install Typing"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.SlateGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClose.Location = New System.Drawing.Point(512, 376)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(88, 32)
        Me.cmdClose.TabIndex = 38
        Me.cmdClose.Text = "&Close"
        '
        'lblHelp
        '
        Me.lblHelp.BackColor = System.Drawing.Color.SteelBlue
        Me.lblHelp.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblHelp.Location = New System.Drawing.Point(88, 0)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(528, 32)
        Me.lblHelp.TabIndex = 39
        Me.lblHelp.Text = "Application Supports"
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(96, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 23)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Khmer Unicode:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Crimson
        Me.Label2.Location = New System.Drawing.Point(96, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 23)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Khmer Unicode Typing:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmSupport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(610, 410)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdInstallKhmer)
        Me.Controls.Add(Me.txtKhmerUnicode)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdInstallHelp)
        Me.Controls.Add(Me.cmdKeyboard)
        Me.Controls.Add(Me.txtTyping)
        Me.Controls.Add(Me.cmdTyping)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmSupport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ReanKhmer Support"
        Me.ResumeLayout(False)

    End Sub

End Class
