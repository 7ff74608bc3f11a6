Partial Class frmAboutUs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents lblAbout As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblAbout = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblAbout
        '
        Me.lblAbout.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAbout.Location = New System.Drawing.Point(8, 8)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(512, 232)
        Me.lblAbout.TabIndex = 0
        Me.lblAbout.Text = "ReanKhmer - Learning Khmer" & ControlChars.NewLine & "Science Fair 2006" & ControlChars.NewLine & ControlChars.NewLine & "Students:" & ControlChars.NewLine & "Mr. Alan Brown" & ControlChars.NewLine & "Mrs. Carol White" & ControlChars.NewLine & "Mr. David Green" & ControlChars.NewLine & ControlChars.NewLine & "Lecturer: Mr. John Doe"
        Me.lblAbout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmAboutUs
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(528, 248)
        Me.Controls.Add(Me.lblAbout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmAboutUs"
        Me.Text = "About us"
        Me.ResumeLayout(False)

    End Sub

End Class
