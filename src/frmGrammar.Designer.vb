Partial Class frmGrammar
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtGrammar As System.Windows.Forms.TextBox
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents cboGrammar As System.Windows.Forms.ComboBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cboGrammar = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.txtGrammar = New System.Windows.Forms.TextBox
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.cmdClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cboGrammar
        '
        Me.cboGrammar.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboGrammar.Location = New System.Drawing.Point(144, 48)
        Me.cboGrammar.Name = "cboGrammar"
        Me.cboGrammar.Size = New System.Drawing.Size(520, 32)
        Me.cboGrammar.TabIndex = 40
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 24)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "About Khmer Grammar:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Khmer OS Freehand", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(280, 37)
        Me.TextBox1.TabIndex = 38
        Me.TextBox1.Text = "វេយ្យាករណ៍ - Grammar Summary"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(712, 40)
        Me.lblTitle.TabIndex = 37
        '
        'txtGrammar
        '
        Me.txtGrammar.AutoSize = False
        Me.txtGrammar.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtGrammar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGrammar.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrammar.Location = New System.Drawing.Point(8, 85)
        Me.txtGrammar.Multiline = True
        Me.txtGrammar.Name = "txtGrammar"
        Me.txtGrammar.ReadOnly = True
        Me.txtGrammar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtGrammar.Size = New System.Drawing.Size(656, 216)
        Me.txtGrammar.TabIndex = 36
        Me.txtGrammar.Text = ""
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.SlateGray
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdPrint.Location = New System.Drawing.Point(496, 304)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.TabIndex = 41
        Me.cmdPrint.Text = "&Print"
        '
        'PrintDocument1
        '
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.SlateGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClose.Location = New System.Drawing.Point(576, 304)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.TabIndex = 42
        Me.cmdClose.Text = "Clo&se"
        '
        'frmGrammar
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(682, 378)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cboGrammar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtGrammar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmGrammar"
        Me.Text = "Cambodian Grammar Summary"
        Me.ResumeLayout(False)

    End Sub

End Class
