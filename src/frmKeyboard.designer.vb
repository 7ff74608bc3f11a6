<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKeyboard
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
    Friend WithEvents picBoard As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picBoard = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'picBoard
        '
        Me.picBoard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBoard.Location = New System.Drawing.Point(5, 8)
        Me.picBoard.Name = "picBoard"
        Me.picBoard.Size = New System.Drawing.Size(600, 384)
        Me.picBoard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBoard.TabIndex = 0
        Me.picBoard.TabStop = False
        '
        'frmKeyboard
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(612, 410)
        Me.Controls.Add(Me.picBoard)
        Me.Name = "frmKeyboard"
        Me.Text = "Khmer Unicode Keyboard"
        Me.ResumeLayout(False)

    End Sub

End Class
