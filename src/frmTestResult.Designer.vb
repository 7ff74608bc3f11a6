Partial Class frmTestResult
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
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents lblAns As System.Windows.Forms.Label
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblScore = New System.Windows.Forms.Label
        Me.lblAns = New System.Windows.Forms.Label
        Me.txtResult = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblScore
        '
        Me.lblScore.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.Location = New System.Drawing.Point(8, 8)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(120, 24)
        Me.lblScore.TabIndex = 0
        '
        'lblAns
        '
        Me.lblAns.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAns.Location = New System.Drawing.Point(136, 8)
        Me.lblAns.Name = "lblAns"
        Me.lblAns.Size = New System.Drawing.Size(272, 24)
        Me.lblAns.TabIndex = 1
        '
        'txtResult
        '
        Me.txtResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtResult.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResult.Location = New System.Drawing.Point(8, 40)
        Me.txtResult.Multiline = True
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResult.Size = New System.Drawing.Size(400, 200)
        Me.txtResult.TabIndex = 2
        Me.txtResult.Text = ""
        '
        'frmTestResult
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(416, 248)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.lblAns)
        Me.Controls.Add(Me.txtResult)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmTestResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test Result"
        Me.ResumeLayout(False)

    End Sub

End Class
