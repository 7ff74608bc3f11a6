Partial Class frmConversationInto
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
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents lblChapter As System.Windows.Forms.Label
    Friend WithEvents txtIntro As System.Windows.Forms.TextBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.lblChapter = New System.Windows.Forms.Label
        Me.txtIntro = New System.Windows.Forms.TextBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtTitle
        '
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTitle.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle.Location = New System.Drawing.Point(8, 56)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(584, 31)
        Me.txtTitle.TabIndex = 0
        Me.txtTitle.Text = ""
        '
        'lblChapter
        '
        Me.lblChapter.BackColor = System.Drawing.Color.SteelBlue
        Me.lblChapter.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChapter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblChapter.Location = New System.Drawing.Point(0, 0)
        Me.lblChapter.Name = "lblChapter"
        Me.lblChapter.Size = New System.Drawing.Size(608, 32)
        Me.lblChapter.TabIndex = 33
        Me.lblChapter.Text = "Chapter 5 :: Khmer Conversation,"
        Me.lblChapter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIntro
        '
        Me.txtIntro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIntro.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntro.Location = New System.Drawing.Point(8, 96)
        Me.txtIntro.Multiline = True
        Me.txtIntro.Name = "txtIntro"
        Me.txtIntro.ReadOnly = True
        Me.txtIntro.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIntro.Size = New System.Drawing.Size(584, 232)
        Me.txtIntro.TabIndex = 0
        Me.txtIntro.Text = ""
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Location = New System.Drawing.Point(520, 336)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.TabIndex = 34
        Me.cmdClose.Text = "&Close"
        '
        'frmConversationInto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(608, 370)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblChapter)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.txtIntro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmConversationInto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Introduction :: Khmer Conversation"
        Me.ResumeLayout(False)

    End Sub

End Class
