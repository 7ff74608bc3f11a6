Partial Public Class frmUserGame
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents rdoMr As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMs As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMrs As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPlay As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents rdoPhrase As System.Windows.Forms.RadioButton
    Friend WithEvents rdoWords As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim settings As System.Configuration.AppSettingsReader = New System.Configuration.AppSettingsReader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdPlay = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rdoPhrase = New System.Windows.Forms.RadioButton()
        Me.rdoWords = New System.Windows.Forms.RadioButton()
        Me.rdoMrs = New System.Windows.Forms.RadioButton()
        Me.rdoMs = New System.Windows.Forms.RadioButton()
        Me.rdoMr = New System.Windows.Forms.RadioButton()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Game :: User Information"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdCancel)
        Me.GroupBox1.Controls.Add(Me.cmdPlay)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.rdoMrs)
        Me.GroupBox1.Controls.Add(Me.rdoMs)
        Me.GroupBox1.Controls.Add(Me.rdoMr)
        Me.GroupBox1.Controls.Add(Me.txtUserName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Green
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.GroupBox1.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(376, 168)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Provide us information before playing game:"
        Me.GroupBox1.Visible = CType(settings.GetValue("tbaGrammar.Pushed", GetType(System.Boolean)), Boolean)
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.SlateGray
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdCancel.Location = New System.Drawing.Point(296, 136)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "&Cancel"
        '
        'cmdPlay
        '
        Me.cmdPlay.BackColor = System.Drawing.Color.SlateGray
        Me.cmdPlay.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.cmdPlay.Location = New System.Drawing.Point(216, 136)
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.TabIndex = 6
        Me.cmdPlay.Text = "&Play"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoPhrase)
        Me.GroupBox2.Controls.Add(Me.rdoWords)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 88)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Choose prefered typing:"
        '
        'rdoPhrase
        '
        Me.rdoPhrase.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoPhrase.ForeColor = System.Drawing.Color.SteelBlue
        Me.rdoPhrase.Location = New System.Drawing.Point(8, 56)
        Me.rdoPhrase.Name = "rdoPhrase"
        Me.rdoPhrase.Size = New System.Drawing.Size(152, 24)
        Me.rdoPhrase.TabIndex = 1
        Me.rdoPhrase.Text = "Sentences/Phrases"
        '
        'rdoWords
        '
        Me.rdoWords.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoWords.ForeColor = System.Drawing.Color.SteelBlue
        Me.rdoWords.Location = New System.Drawing.Point(8, 27)
        Me.rdoWords.Name = "rdoWords"
        Me.rdoWords.Size = New System.Drawing.Size(160, 24)
        Me.rdoWords.TabIndex = 0
        Me.rdoWords.Text = "Vocabularies/Words"
        '
        'rdoMrs
        '
        Me.rdoMrs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdoMrs.Location = New System.Drawing.Point(316, 36)
        Me.rdoMrs.Name = "rdoMrs"
        Me.rdoMrs.Size = New System.Drawing.Size(54, 24)
        Me.rdoMrs.TabIndex = 4
        Me.rdoMrs.Text = "Mrs. "
        '
        'rdoMs
        '
        Me.rdoMs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdoMs.Location = New System.Drawing.Point(268, 36)
        Me.rdoMs.Name = "rdoMs"
        Me.rdoMs.Size = New System.Drawing.Size(48, 24)
        Me.rdoMs.TabIndex = 3
        Me.rdoMs.Text = "Ms. "
        '
        'rdoMr
        '
        Me.rdoMr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdoMr.Location = New System.Drawing.Point(220, 36)
        Me.rdoMr.Name = "rdoMr"
        Me.rdoMr.Size = New System.Drawing.Size(48, 24)
        Me.rdoMr.TabIndex = 2
        Me.rdoMr.Text = "Mr. "
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.Location = New System.Drawing.Point(88, 32)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(128, 31)
        Me.txtUserName.TabIndex = 1
        Me.txtUserName.Text = "MLD"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Your name:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmUserGame
        '
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 24)
        Me.ClientSize = New System.Drawing.Size(394, 210)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmUserGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Game - User Information"
        Me.TransparencyKey = System.Drawing.Color.Yellow
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
