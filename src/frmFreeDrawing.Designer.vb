Partial Class frmFreeDrawing
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdColor = New System.Windows.Forms.Button
        Me.cboSize = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblDraw = New System.Windows.Forms.Label
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cdlColor = New System.Windows.Forms.ColorDialog
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdColor)
        Me.GroupBox1.Controls.Add(Me.cboSize)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lblDraw)
        Me.GroupBox1.Controls.Add(Me.cmdClear)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 416)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'cmdColor
        '
        Me.cmdColor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdColor.Location = New System.Drawing.Point(408, 388)
        Me.cmdColor.Name = "cmdColor"
        Me.cmdColor.TabIndex = 30
        Me.cmdColor.Text = "&Color"
        '
        'cboSize
        '
        Me.cboSize.BackColor = System.Drawing.SystemColors.Window
        Me.cboSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSize.Location = New System.Drawing.Point(336, 388)
        Me.cboSize.Name = "cboSize"
        Me.cboSize.Size = New System.Drawing.Size(56, 22)
        Me.cboSize.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(264, 388)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 23)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Pen size:"
        '
        'lblDraw
        '
        Me.lblDraw.BackColor = System.Drawing.Color.SteelBlue
        Me.lblDraw.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDraw.Location = New System.Drawing.Point(8, 16)
        Me.lblDraw.Name = "lblDraw"
        Me.lblDraw.Size = New System.Drawing.Size(584, 368)
        Me.lblDraw.TabIndex = 26
        '
        'cmdClear
        '
        Me.cmdClear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClear.Location = New System.Drawing.Point(518, 388)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.TabIndex = 29
        Me.cmdClear.Text = "Cl&ear"
        '
        'frmFreeDrawing
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(616, 428)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmFreeDrawing"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Writing Board"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdColor As System.Windows.Forms.Button
    Friend WithEvents cboSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblDraw As System.Windows.Forms.Label
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cdlColor As System.Windows.Forms.ColorDialog
#End Region

End Class
