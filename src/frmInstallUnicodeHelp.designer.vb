<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstallUnicodeHelp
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
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents picUnicode As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboStep As System.Windows.Forms.ComboBox
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdInstallKhmer As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.picUnicode = New System.Windows.Forms.PictureBox
        Me.txtDesc = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboStep = New System.Windows.Forms.ComboBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdInstallKhmer = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Khmer OS Freehand", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(360, 37)
        Me.TextBox1.TabIndex = 40
        Me.TextBox1.Text = "ខ្មែរយ៉ូនីកូដៈ - Khmer Unicode (Installation help)"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(712, 40)
        Me.lblTitle.TabIndex = 39
        '
        'picUnicode
        '
        Me.picUnicode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picUnicode.Location = New System.Drawing.Point(8, 56)
        Me.picUnicode.Name = "picUnicode"
        Me.picUnicode.Size = New System.Drawing.Size(312, 248)
        Me.picUnicode.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picUnicode.TabIndex = 41
        Me.picUnicode.TabStop = False
        '
        'txtDesc
        '
        Me.txtDesc.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtDesc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDesc.Location = New System.Drawing.Point(328, 88)
        Me.txtDesc.Multiline = True
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.ReadOnly = True
        Me.txtDesc.Size = New System.Drawing.Size(352, 216)
        Me.txtDesc.TabIndex = 42
        Me.txtDesc.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(432, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Installation step:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboStep
        '
        Me.cboStep.Location = New System.Drawing.Point(560, 56)
        Me.cboStep.Name = "cboStep"
        Me.cboStep.Size = New System.Drawing.Size(121, 21)
        Me.cboStep.TabIndex = 44
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.SlateGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClose.Location = New System.Drawing.Point(608, 312)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.TabIndex = 45
        Me.cmdClose.Text = "Clo&se"
        '
        'cmdInstallKhmer
        '
        Me.cmdInstallKhmer.BackColor = System.Drawing.Color.SlateGray
        Me.cmdInstallKhmer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdInstallKhmer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInstallKhmer.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdInstallKhmer.Location = New System.Drawing.Point(248, 312)
        Me.cmdInstallKhmer.Name = "cmdInstallKhmer"
        Me.cmdInstallKhmer.TabIndex = 46
        Me.cmdInstallKhmer.Text = "&Install"
        '
        'frmInstallUnicodeHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(684, 344)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdInstallKhmer)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cboStep)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.picUnicode)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmInstallUnicodeHelp"
        Me.Text = "Khmer Unicode :: Installation Help"
        Me.ResumeLayout(False)

    End Sub

End Class
