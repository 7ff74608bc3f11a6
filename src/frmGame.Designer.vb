Partial Class frmGame
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmGame))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.pic2 = New System.Windows.Forms.PictureBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.pic3 = New System.Windows.Forms.PictureBox
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.pic4 = New System.Windows.Forms.PictureBox
        Me.pic5 = New System.Windows.Forms.PictureBox
        Me.txt6 = New System.Windows.Forms.TextBox
        Me.pic6 = New System.Windows.Forms.PictureBox
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tn_pic1 = New System.Windows.Forms.PictureBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.tn_pic2 = New System.Windows.Forms.PictureBox
        Me.tn_txt1 = New System.Windows.Forms.TextBox
        Me.tn_txt2 = New System.Windows.Forms.TextBox
        Me.tn_pic4 = New System.Windows.Forms.PictureBox
        Me.tn_txt4 = New System.Windows.Forms.TextBox
        Me.tn_txt3 = New System.Windows.Forms.TextBox
        Me.tn_pic3 = New System.Windows.Forms.PictureBox
        Me.tn_pic6 = New System.Windows.Forms.PictureBox
        Me.tn_txt5 = New System.Windows.Forms.TextBox
        Me.tn_txt6 = New System.Windows.Forms.TextBox
        Me.tn_pic5 = New System.Windows.Forms.PictureBox
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTyping = New System.Windows.Forms.TextBox
        Me.cmdMore = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.lblType = New System.Windows.Forms.Label
        Me.cmdExit = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdReloadPic = New System.Windows.Forms.Button
        Me.cmdSupports = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt1)
        Me.GroupBox1.Controls.Add(Me.pic1)
        Me.GroupBox1.Controls.Add(Me.pic2)
        Me.GroupBox1.Controls.Add(Me.txt2)
        Me.GroupBox1.Controls.Add(Me.pic3)
        Me.GroupBox1.Controls.Add(Me.txt3)
        Me.GroupBox1.Controls.Add(Me.pic4)
        Me.GroupBox1.Controls.Add(Me.pic5)
        Me.GroupBox1.Controls.Add(Me.txt6)
        Me.GroupBox1.Controls.Add(Me.pic6)
        Me.GroupBox1.Controls.Add(Me.txt4)
        Me.GroupBox1.Controls.Add(Me.txt5)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'txt1
        '
        Me.txt1.AccessibleDescription = resources.GetString("txt1.AccessibleDescription")
        Me.txt1.AccessibleName = resources.GetString("txt1.AccessibleName")
        Me.txt1.Anchor = CType(resources.GetObject("txt1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt1.AutoSize = CType(resources.GetObject("txt1.AutoSize"), Boolean)
        Me.txt1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt1.BackgroundImage = CType(resources.GetObject("txt1.BackgroundImage"), System.Drawing.Image)
        Me.txt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt1.Dock = CType(resources.GetObject("txt1.Dock"), System.Windows.Forms.DockStyle)
        Me.txt1.Enabled = CType(resources.GetObject("txt1.Enabled"), Boolean)
        Me.txt1.Font = CType(resources.GetObject("txt1.Font"), System.Drawing.Font)
        Me.txt1.ImeMode = CType(resources.GetObject("txt1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt1.Location = CType(resources.GetObject("txt1.Location"), System.Drawing.Point)
        Me.txt1.MaxLength = CType(resources.GetObject("txt1.MaxLength"), Integer)
        Me.txt1.Multiline = CType(resources.GetObject("txt1.Multiline"), Boolean)
        Me.txt1.Name = "txt1"
        Me.txt1.PasswordChar = CType(resources.GetObject("txt1.PasswordChar"), Char)
        Me.txt1.ReadOnly = True
        Me.txt1.RightToLeft = CType(resources.GetObject("txt1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt1.ScrollBars = CType(resources.GetObject("txt1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt1.Size = CType(resources.GetObject("txt1.Size"), System.Drawing.Size)
        Me.txt1.TabIndex = CType(resources.GetObject("txt1.TabIndex"), Integer)
        Me.txt1.Text = resources.GetString("txt1.Text")
        Me.txt1.TextAlign = CType(resources.GetObject("txt1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt1.Visible = CType(resources.GetObject("txt1.Visible"), Boolean)
        Me.txt1.WordWrap = CType(resources.GetObject("txt1.WordWrap"), Boolean)
        '
        'pic1
        '
        Me.pic1.AccessibleDescription = resources.GetString("pic1.AccessibleDescription")
        Me.pic1.AccessibleName = resources.GetString("pic1.AccessibleName")
        Me.pic1.Anchor = CType(resources.GetObject("pic1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pic1.BackgroundImage = CType(resources.GetObject("pic1.BackgroundImage"), System.Drawing.Image)
        Me.pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic1.Dock = CType(resources.GetObject("pic1.Dock"), System.Windows.Forms.DockStyle)
        Me.pic1.Enabled = CType(resources.GetObject("pic1.Enabled"), Boolean)
        Me.pic1.Font = CType(resources.GetObject("pic1.Font"), System.Drawing.Font)
        Me.pic1.Image = CType(resources.GetObject("pic1.Image"), System.Drawing.Image)
        Me.pic1.ImeMode = CType(resources.GetObject("pic1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pic1.Location = CType(resources.GetObject("pic1.Location"), System.Drawing.Point)
        Me.pic1.Name = "pic1"
        Me.pic1.RightToLeft = CType(resources.GetObject("pic1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pic1.Size = CType(resources.GetObject("pic1.Size"), System.Drawing.Size)
        Me.pic1.SizeMode = CType(resources.GetObject("pic1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pic1.TabIndex = CType(resources.GetObject("pic1.TabIndex"), Integer)
        Me.pic1.TabStop = False
        Me.pic1.Text = resources.GetString("pic1.Text")
        Me.pic1.Visible = CType(resources.GetObject("pic1.Visible"), Boolean)
        '
        'pic2
        '
        Me.pic2.AccessibleDescription = resources.GetString("pic2.AccessibleDescription")
        Me.pic2.AccessibleName = resources.GetString("pic2.AccessibleName")
        Me.pic2.Anchor = CType(resources.GetObject("pic2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pic2.BackgroundImage = CType(resources.GetObject("pic2.BackgroundImage"), System.Drawing.Image)
        Me.pic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic2.Dock = CType(resources.GetObject("pic2.Dock"), System.Windows.Forms.DockStyle)
        Me.pic2.Enabled = CType(resources.GetObject("pic2.Enabled"), Boolean)
        Me.pic2.Font = CType(resources.GetObject("pic2.Font"), System.Drawing.Font)
        Me.pic2.Image = CType(resources.GetObject("pic2.Image"), System.Drawing.Image)
        Me.pic2.ImeMode = CType(resources.GetObject("pic2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pic2.Location = CType(resources.GetObject("pic2.Location"), System.Drawing.Point)
        Me.pic2.Name = "pic2"
        Me.pic2.RightToLeft = CType(resources.GetObject("pic2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pic2.Size = CType(resources.GetObject("pic2.Size"), System.Drawing.Size)
        Me.pic2.SizeMode = CType(resources.GetObject("pic2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pic2.TabIndex = CType(resources.GetObject("pic2.TabIndex"), Integer)
        Me.pic2.TabStop = False
        Me.pic2.Text = resources.GetString("pic2.Text")
        Me.pic2.Visible = CType(resources.GetObject("pic2.Visible"), Boolean)
        '
        'txt2
        '
        Me.txt2.AccessibleDescription = resources.GetString("txt2.AccessibleDescription")
        Me.txt2.AccessibleName = resources.GetString("txt2.AccessibleName")
        Me.txt2.Anchor = CType(resources.GetObject("txt2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt2.AutoSize = CType(resources.GetObject("txt2.AutoSize"), Boolean)
        Me.txt2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt2.BackgroundImage = CType(resources.GetObject("txt2.BackgroundImage"), System.Drawing.Image)
        Me.txt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt2.Dock = CType(resources.GetObject("txt2.Dock"), System.Windows.Forms.DockStyle)
        Me.txt2.Enabled = CType(resources.GetObject("txt2.Enabled"), Boolean)
        Me.txt2.Font = CType(resources.GetObject("txt2.Font"), System.Drawing.Font)
        Me.txt2.ImeMode = CType(resources.GetObject("txt2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt2.Location = CType(resources.GetObject("txt2.Location"), System.Drawing.Point)
        Me.txt2.MaxLength = CType(resources.GetObject("txt2.MaxLength"), Integer)
        Me.txt2.Multiline = CType(resources.GetObject("txt2.Multiline"), Boolean)
        Me.txt2.Name = "txt2"
        Me.txt2.PasswordChar = CType(resources.GetObject("txt2.PasswordChar"), Char)
        Me.txt2.ReadOnly = True
        Me.txt2.RightToLeft = CType(resources.GetObject("txt2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt2.ScrollBars = CType(resources.GetObject("txt2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt2.Size = CType(resources.GetObject("txt2.Size"), System.Drawing.Size)
        Me.txt2.TabIndex = CType(resources.GetObject("txt2.TabIndex"), Integer)
        Me.txt2.Text = resources.GetString("txt2.Text")
        Me.txt2.TextAlign = CType(resources.GetObject("txt2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt2.Visible = CType(resources.GetObject("txt2.Visible"), Boolean)
        Me.txt2.WordWrap = CType(resources.GetObject("txt2.WordWrap"), Boolean)
        '
        'pic3
        '
        Me.pic3.AccessibleDescription = resources.GetString("pic3.AccessibleDescription")
        Me.pic3.AccessibleName = resources.GetString("pic3.AccessibleName")
        Me.pic3.Anchor = CType(resources.GetObject("pic3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pic3.BackgroundImage = CType(resources.GetObject("pic3.BackgroundImage"), System.Drawing.Image)
        Me.pic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic3.Dock = CType(resources.GetObject("pic3.Dock"), System.Windows.Forms.DockStyle)
        Me.pic3.Enabled = CType(resources.GetObject("pic3.Enabled"), Boolean)
        Me.pic3.Font = CType(resources.GetObject("pic3.Font"), System.Drawing.Font)
        Me.pic3.Image = CType(resources.GetObject("pic3.Image"), System.Drawing.Image)
        Me.pic3.ImeMode = CType(resources.GetObject("pic3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pic3.Location = CType(resources.GetObject("pic3.Location"), System.Drawing.Point)
        Me.pic3.Name = "pic3"
        Me.pic3.RightToLeft = CType(resources.GetObject("pic3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pic3.Size = CType(resources.GetObject("pic3.Size"), System.Drawing.Size)
        Me.pic3.SizeMode = CType(resources.GetObject("pic3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pic3.TabIndex = CType(resources.GetObject("pic3.TabIndex"), Integer)
        Me.pic3.TabStop = False
        Me.pic3.Text = resources.GetString("pic3.Text")
        Me.pic3.Visible = CType(resources.GetObject("pic3.Visible"), Boolean)
        '
        'txt3
        '
        Me.txt3.AccessibleDescription = resources.GetString("txt3.AccessibleDescription")
        Me.txt3.AccessibleName = resources.GetString("txt3.AccessibleName")
        Me.txt3.Anchor = CType(resources.GetObject("txt3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt3.AutoSize = CType(resources.GetObject("txt3.AutoSize"), Boolean)
        Me.txt3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt3.BackgroundImage = CType(resources.GetObject("txt3.BackgroundImage"), System.Drawing.Image)
        Me.txt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt3.Dock = CType(resources.GetObject("txt3.Dock"), System.Windows.Forms.DockStyle)
        Me.txt3.Enabled = CType(resources.GetObject("txt3.Enabled"), Boolean)
        Me.txt3.Font = CType(resources.GetObject("txt3.Font"), System.Drawing.Font)
        Me.txt3.ImeMode = CType(resources.GetObject("txt3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt3.Location = CType(resources.GetObject("txt3.Location"), System.Drawing.Point)
        Me.txt3.MaxLength = CType(resources.GetObject("txt3.MaxLength"), Integer)
        Me.txt3.Multiline = CType(resources.GetObject("txt3.Multiline"), Boolean)
        Me.txt3.Name = "txt3"
        Me.txt3.PasswordChar = CType(resources.GetObject("txt3.PasswordChar"), Char)
        Me.txt3.ReadOnly = True
        Me.txt3.RightToLeft = CType(resources.GetObject("txt3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt3.ScrollBars = CType(resources.GetObject("txt3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt3.Size = CType(resources.GetObject("txt3.Size"), System.Drawing.Size)
        Me.txt3.TabIndex = CType(resources.GetObject("txt3.TabIndex"), Integer)
        Me.txt3.Text = resources.GetString("txt3.Text")
        Me.txt3.TextAlign = CType(resources.GetObject("txt3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt3.Visible = CType(resources.GetObject("txt3.Visible"), Boolean)
        Me.txt3.WordWrap = CType(resources.GetObject("txt3.WordWrap"), Boolean)
        '
        'pic4
        '
        Me.pic4.AccessibleDescription = resources.GetString("pic4.AccessibleDescription")
        Me.pic4.AccessibleName = resources.GetString("pic4.AccessibleName")
        Me.pic4.Anchor = CType(resources.GetObject("pic4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pic4.BackgroundImage = CType(resources.GetObject("pic4.BackgroundImage"), System.Drawing.Image)
        Me.pic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic4.Dock = CType(resources.GetObject("pic4.Dock"), System.Windows.Forms.DockStyle)
        Me.pic4.Enabled = CType(resources.GetObject("pic4.Enabled"), Boolean)
        Me.pic4.Font = CType(resources.GetObject("pic4.Font"), System.Drawing.Font)
        Me.pic4.Image = CType(resources.GetObject("pic4.Image"), System.Drawing.Image)
        Me.pic4.ImeMode = CType(resources.GetObject("pic4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pic4.Location = CType(resources.GetObject("pic4.Location"), System.Drawing.Point)
        Me.pic4.Name = "pic4"
        Me.pic4.RightToLeft = CType(resources.GetObject("pic4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pic4.Size = CType(resources.GetObject("pic4.Size"), System.Drawing.Size)
        Me.pic4.SizeMode = CType(resources.GetObject("pic4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pic4.TabIndex = CType(resources.GetObject("pic4.TabIndex"), Integer)
        Me.pic4.TabStop = False
        Me.pic4.Text = resources.GetString("pic4.Text")
        Me.pic4.Visible = CType(resources.GetObject("pic4.Visible"), Boolean)
        '
        'pic5
        '
        Me.pic5.AccessibleDescription = resources.GetString("pic5.AccessibleDescription")
        Me.pic5.AccessibleName = resources.GetString("pic5.AccessibleName")
        Me.pic5.Anchor = CType(resources.GetObject("pic5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pic5.BackgroundImage = CType(resources.GetObject("pic5.BackgroundImage"), System.Drawing.Image)
        Me.pic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic5.Dock = CType(resources.GetObject("pic5.Dock"), System.Windows.Forms.DockStyle)
        Me.pic5.Enabled = CType(resources.GetObject("pic5.Enabled"), Boolean)
        Me.pic5.Font = CType(resources.GetObject("pic5.Font"), System.Drawing.Font)
        Me.pic5.Image = CType(resources.GetObject("pic5.Image"), System.Drawing.Image)
        Me.pic5.ImeMode = CType(resources.GetObject("pic5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pic5.Location = CType(resources.GetObject("pic5.Location"), System.Drawing.Point)
        Me.pic5.Name = "pic5"
        Me.pic5.RightToLeft = CType(resources.GetObject("pic5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pic5.Size = CType(resources.GetObject("pic5.Size"), System.Drawing.Size)
        Me.pic5.SizeMode = CType(resources.GetObject("pic5.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pic5.TabIndex = CType(resources.GetObject("pic5.TabIndex"), Integer)
        Me.pic5.TabStop = False
        Me.pic5.Text = resources.GetString("pic5.Text")
        Me.pic5.Visible = CType(resources.GetObject("pic5.Visible"), Boolean)
        '
        'txt6
        '
        Me.txt6.AccessibleDescription = resources.GetString("txt6.AccessibleDescription")
        Me.txt6.AccessibleName = resources.GetString("txt6.AccessibleName")
        Me.txt6.Anchor = CType(resources.GetObject("txt6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt6.AutoSize = CType(resources.GetObject("txt6.AutoSize"), Boolean)
        Me.txt6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt6.BackgroundImage = CType(resources.GetObject("txt6.BackgroundImage"), System.Drawing.Image)
        Me.txt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt6.Dock = CType(resources.GetObject("txt6.Dock"), System.Windows.Forms.DockStyle)
        Me.txt6.Enabled = CType(resources.GetObject("txt6.Enabled"), Boolean)
        Me.txt6.Font = CType(resources.GetObject("txt6.Font"), System.Drawing.Font)
        Me.txt6.ImeMode = CType(resources.GetObject("txt6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt6.Location = CType(resources.GetObject("txt6.Location"), System.Drawing.Point)
        Me.txt6.MaxLength = CType(resources.GetObject("txt6.MaxLength"), Integer)
        Me.txt6.Multiline = CType(resources.GetObject("txt6.Multiline"), Boolean)
        Me.txt6.Name = "txt6"
        Me.txt6.PasswordChar = CType(resources.GetObject("txt6.PasswordChar"), Char)
        Me.txt6.ReadOnly = True
        Me.txt6.RightToLeft = CType(resources.GetObject("txt6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt6.ScrollBars = CType(resources.GetObject("txt6.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt6.Size = CType(resources.GetObject("txt6.Size"), System.Drawing.Size)
        Me.txt6.TabIndex = CType(resources.GetObject("txt6.TabIndex"), Integer)
        Me.txt6.Text = resources.GetString("txt6.Text")
        Me.txt6.TextAlign = CType(resources.GetObject("txt6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt6.Visible = CType(resources.GetObject("txt6.Visible"), Boolean)
        Me.txt6.WordWrap = CType(resources.GetObject("txt6.WordWrap"), Boolean)
        '
        'pic6
        '
        Me.pic6.AccessibleDescription = resources.GetString("pic6.AccessibleDescription")
        Me.pic6.AccessibleName = resources.GetString("pic6.AccessibleName")
        Me.pic6.Anchor = CType(resources.GetObject("pic6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pic6.BackgroundImage = CType(resources.GetObject("pic6.BackgroundImage"), System.Drawing.Image)
        Me.pic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic6.Dock = CType(resources.GetObject("pic6.Dock"), System.Windows.Forms.DockStyle)
        Me.pic6.Enabled = CType(resources.GetObject("pic6.Enabled"), Boolean)
        Me.pic6.Font = CType(resources.GetObject("pic6.Font"), System.Drawing.Font)
        Me.pic6.Image = CType(resources.GetObject("pic6.Image"), System.Drawing.Image)
        Me.pic6.ImeMode = CType(resources.GetObject("pic6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pic6.Location = CType(resources.GetObject("pic6.Location"), System.Drawing.Point)
        Me.pic6.Name = "pic6"
        Me.pic6.RightToLeft = CType(resources.GetObject("pic6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pic6.Size = CType(resources.GetObject("pic6.Size"), System.Drawing.Size)
        Me.pic6.SizeMode = CType(resources.GetObject("pic6.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pic6.TabIndex = CType(resources.GetObject("pic6.TabIndex"), Integer)
        Me.pic6.TabStop = False
        Me.pic6.Text = resources.GetString("pic6.Text")
        Me.pic6.Visible = CType(resources.GetObject("pic6.Visible"), Boolean)
        '
        'txt4
        '
        Me.txt4.AccessibleDescription = resources.GetString("txt4.AccessibleDescription")
        Me.txt4.AccessibleName = resources.GetString("txt4.AccessibleName")
        Me.txt4.Anchor = CType(resources.GetObject("txt4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt4.AutoSize = CType(resources.GetObject("txt4.AutoSize"), Boolean)
        Me.txt4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt4.BackgroundImage = CType(resources.GetObject("txt4.BackgroundImage"), System.Drawing.Image)
        Me.txt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt4.Dock = CType(resources.GetObject("txt4.Dock"), System.Windows.Forms.DockStyle)
        Me.txt4.Enabled = CType(resources.GetObject("txt4.Enabled"), Boolean)
        Me.txt4.Font = CType(resources.GetObject("txt4.Font"), System.Drawing.Font)
        Me.txt4.ImeMode = CType(resources.GetObject("txt4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt4.Location = CType(resources.GetObject("txt4.Location"), System.Drawing.Point)
        Me.txt4.MaxLength = CType(resources.GetObject("txt4.MaxLength"), Integer)
        Me.txt4.Multiline = CType(resources.GetObject("txt4.Multiline"), Boolean)
        Me.txt4.Name = "txt4"
        Me.txt4.PasswordChar = CType(resources.GetObject("txt4.PasswordChar"), Char)
        Me.txt4.ReadOnly = True
        Me.txt4.RightToLeft = CType(resources.GetObject("txt4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt4.ScrollBars = CType(resources.GetObject("txt4.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt4.Size = CType(resources.GetObject("txt4.Size"), System.Drawing.Size)
        Me.txt4.TabIndex = CType(resources.GetObject("txt4.TabIndex"), Integer)
        Me.txt4.Text = resources.GetString("txt4.Text")
        Me.txt4.TextAlign = CType(resources.GetObject("txt4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt4.Visible = CType(resources.GetObject("txt4.Visible"), Boolean)
        Me.txt4.WordWrap = CType(resources.GetObject("txt4.WordWrap"), Boolean)
        '
        'txt5
        '
        Me.txt5.AccessibleDescription = resources.GetString("txt5.AccessibleDescription")
        Me.txt5.AccessibleName = resources.GetString("txt5.AccessibleName")
        Me.txt5.Anchor = CType(resources.GetObject("txt5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txt5.AutoSize = CType(resources.GetObject("txt5.AutoSize"), Boolean)
        Me.txt5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt5.BackgroundImage = CType(resources.GetObject("txt5.BackgroundImage"), System.Drawing.Image)
        Me.txt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt5.Dock = CType(resources.GetObject("txt5.Dock"), System.Windows.Forms.DockStyle)
        Me.txt5.Enabled = CType(resources.GetObject("txt5.Enabled"), Boolean)
        Me.txt5.Font = CType(resources.GetObject("txt5.Font"), System.Drawing.Font)
        Me.txt5.ImeMode = CType(resources.GetObject("txt5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txt5.Location = CType(resources.GetObject("txt5.Location"), System.Drawing.Point)
        Me.txt5.MaxLength = CType(resources.GetObject("txt5.MaxLength"), Integer)
        Me.txt5.Multiline = CType(resources.GetObject("txt5.Multiline"), Boolean)
        Me.txt5.Name = "txt5"
        Me.txt5.PasswordChar = CType(resources.GetObject("txt5.PasswordChar"), Char)
        Me.txt5.ReadOnly = True
        Me.txt5.RightToLeft = CType(resources.GetObject("txt5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txt5.ScrollBars = CType(resources.GetObject("txt5.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txt5.Size = CType(resources.GetObject("txt5.Size"), System.Drawing.Size)
        Me.txt5.TabIndex = CType(resources.GetObject("txt5.TabIndex"), Integer)
        Me.txt5.Text = resources.GetString("txt5.Text")
        Me.txt5.TextAlign = CType(resources.GetObject("txt5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txt5.Visible = CType(resources.GetObject("txt5.Visible"), Boolean)
        Me.txt5.WordWrap = CType(resources.GetObject("txt5.WordWrap"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.tn_pic1)
        Me.GroupBox2.Controls.Add(Me.txtName)
        Me.GroupBox2.Controls.Add(Me.tn_pic2)
        Me.GroupBox2.Controls.Add(Me.tn_txt1)
        Me.GroupBox2.Controls.Add(Me.tn_txt2)
        Me.GroupBox2.Controls.Add(Me.tn_pic4)
        Me.GroupBox2.Controls.Add(Me.tn_txt4)
        Me.GroupBox2.Controls.Add(Me.tn_txt3)
        Me.GroupBox2.Controls.Add(Me.tn_pic3)
        Me.GroupBox2.Controls.Add(Me.tn_pic6)
        Me.GroupBox2.Controls.Add(Me.tn_txt5)
        Me.GroupBox2.Controls.Add(Me.tn_txt6)
        Me.GroupBox2.Controls.Add(Me.tn_pic5)
        Me.GroupBox2.Controls.Add(Me.txtTime)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'tn_pic1
        '
        Me.tn_pic1.AccessibleDescription = resources.GetString("tn_pic1.AccessibleDescription")
        Me.tn_pic1.AccessibleName = resources.GetString("tn_pic1.AccessibleName")
        Me.tn_pic1.Anchor = CType(resources.GetObject("tn_pic1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_pic1.BackgroundImage = CType(resources.GetObject("tn_pic1.BackgroundImage"), System.Drawing.Image)
        Me.tn_pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_pic1.Dock = CType(resources.GetObject("tn_pic1.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_pic1.Enabled = CType(resources.GetObject("tn_pic1.Enabled"), Boolean)
        Me.tn_pic1.Font = CType(resources.GetObject("tn_pic1.Font"), System.Drawing.Font)
        Me.tn_pic1.Image = CType(resources.GetObject("tn_pic1.Image"), System.Drawing.Image)
        Me.tn_pic1.ImeMode = CType(resources.GetObject("tn_pic1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_pic1.Location = CType(resources.GetObject("tn_pic1.Location"), System.Drawing.Point)
        Me.tn_pic1.Name = "tn_pic1"
        Me.tn_pic1.RightToLeft = CType(resources.GetObject("tn_pic1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_pic1.Size = CType(resources.GetObject("tn_pic1.Size"), System.Drawing.Size)
        Me.tn_pic1.SizeMode = CType(resources.GetObject("tn_pic1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.tn_pic1.TabIndex = CType(resources.GetObject("tn_pic1.TabIndex"), Integer)
        Me.tn_pic1.TabStop = False
        Me.tn_pic1.Text = resources.GetString("tn_pic1.Text")
        Me.tn_pic1.Visible = CType(resources.GetObject("tn_pic1.Visible"), Boolean)
        '
        'txtName
        '
        Me.txtName.AccessibleDescription = resources.GetString("txtName.AccessibleDescription")
        Me.txtName.AccessibleName = resources.GetString("txtName.AccessibleName")
        Me.txtName.Anchor = CType(resources.GetObject("txtName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtName.AutoSize = CType(resources.GetObject("txtName.AutoSize"), Boolean)
        Me.txtName.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtName.BackgroundImage = CType(resources.GetObject("txtName.BackgroundImage"), System.Drawing.Image)
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Dock = CType(resources.GetObject("txtName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtName.Enabled = CType(resources.GetObject("txtName.Enabled"), Boolean)
        Me.txtName.Font = CType(resources.GetObject("txtName.Font"), System.Drawing.Font)
        Me.txtName.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtName.ImeMode = CType(resources.GetObject("txtName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtName.Location = CType(resources.GetObject("txtName.Location"), System.Drawing.Point)
        Me.txtName.MaxLength = CType(resources.GetObject("txtName.MaxLength"), Integer)
        Me.txtName.Multiline = CType(resources.GetObject("txtName.Multiline"), Boolean)
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = CType(resources.GetObject("txtName.PasswordChar"), Char)
        Me.txtName.ReadOnly = True
        Me.txtName.RightToLeft = CType(resources.GetObject("txtName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtName.ScrollBars = CType(resources.GetObject("txtName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtName.Size = CType(resources.GetObject("txtName.Size"), System.Drawing.Size)
        Me.txtName.TabIndex = CType(resources.GetObject("txtName.TabIndex"), Integer)
        Me.txtName.Text = resources.GetString("txtName.Text")
        Me.txtName.TextAlign = CType(resources.GetObject("txtName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtName.Visible = CType(resources.GetObject("txtName.Visible"), Boolean)
        Me.txtName.WordWrap = CType(resources.GetObject("txtName.WordWrap"), Boolean)
        '
        'tn_pic2
        '
        Me.tn_pic2.AccessibleDescription = resources.GetString("tn_pic2.AccessibleDescription")
        Me.tn_pic2.AccessibleName = resources.GetString("tn_pic2.AccessibleName")
        Me.tn_pic2.Anchor = CType(resources.GetObject("tn_pic2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_pic2.BackgroundImage = CType(resources.GetObject("tn_pic2.BackgroundImage"), System.Drawing.Image)
        Me.tn_pic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_pic2.Dock = CType(resources.GetObject("tn_pic2.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_pic2.Enabled = CType(resources.GetObject("tn_pic2.Enabled"), Boolean)
        Me.tn_pic2.Font = CType(resources.GetObject("tn_pic2.Font"), System.Drawing.Font)
        Me.tn_pic2.Image = CType(resources.GetObject("tn_pic2.Image"), System.Drawing.Image)
        Me.tn_pic2.ImeMode = CType(resources.GetObject("tn_pic2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_pic2.Location = CType(resources.GetObject("tn_pic2.Location"), System.Drawing.Point)
        Me.tn_pic2.Name = "tn_pic2"
        Me.tn_pic2.RightToLeft = CType(resources.GetObject("tn_pic2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_pic2.Size = CType(resources.GetObject("tn_pic2.Size"), System.Drawing.Size)
        Me.tn_pic2.SizeMode = CType(resources.GetObject("tn_pic2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.tn_pic2.TabIndex = CType(resources.GetObject("tn_pic2.TabIndex"), Integer)
        Me.tn_pic2.TabStop = False
        Me.tn_pic2.Text = resources.GetString("tn_pic2.Text")
        Me.tn_pic2.Visible = CType(resources.GetObject("tn_pic2.Visible"), Boolean)
        '
        'tn_txt1
        '
        Me.tn_txt1.AccessibleDescription = resources.GetString("tn_txt1.AccessibleDescription")
        Me.tn_txt1.AccessibleName = resources.GetString("tn_txt1.AccessibleName")
        Me.tn_txt1.Anchor = CType(resources.GetObject("tn_txt1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_txt1.AutoSize = CType(resources.GetObject("tn_txt1.AutoSize"), Boolean)
        Me.tn_txt1.BackColor = System.Drawing.Color.SteelBlue
        Me.tn_txt1.BackgroundImage = CType(resources.GetObject("tn_txt1.BackgroundImage"), System.Drawing.Image)
        Me.tn_txt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_txt1.Dock = CType(resources.GetObject("tn_txt1.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_txt1.Enabled = CType(resources.GetObject("tn_txt1.Enabled"), Boolean)
        Me.tn_txt1.Font = CType(resources.GetObject("tn_txt1.Font"), System.Drawing.Font)
        Me.tn_txt1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.tn_txt1.ImeMode = CType(resources.GetObject("tn_txt1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_txt1.Location = CType(resources.GetObject("tn_txt1.Location"), System.Drawing.Point)
        Me.tn_txt1.MaxLength = CType(resources.GetObject("tn_txt1.MaxLength"), Integer)
        Me.tn_txt1.Multiline = CType(resources.GetObject("tn_txt1.Multiline"), Boolean)
        Me.tn_txt1.Name = "tn_txt1"
        Me.tn_txt1.PasswordChar = CType(resources.GetObject("tn_txt1.PasswordChar"), Char)
        Me.tn_txt1.ReadOnly = True
        Me.tn_txt1.RightToLeft = CType(resources.GetObject("tn_txt1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_txt1.ScrollBars = CType(resources.GetObject("tn_txt1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tn_txt1.Size = CType(resources.GetObject("tn_txt1.Size"), System.Drawing.Size)
        Me.tn_txt1.TabIndex = CType(resources.GetObject("tn_txt1.TabIndex"), Integer)
        Me.tn_txt1.Tag = "6"
        Me.tn_txt1.Text = resources.GetString("tn_txt1.Text")
        Me.tn_txt1.TextAlign = CType(resources.GetObject("tn_txt1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tn_txt1.Visible = CType(resources.GetObject("tn_txt1.Visible"), Boolean)
        Me.tn_txt1.WordWrap = CType(resources.GetObject("tn_txt1.WordWrap"), Boolean)
        '
        'tn_txt2
        '
        Me.tn_txt2.AccessibleDescription = resources.GetString("tn_txt2.AccessibleDescription")
        Me.tn_txt2.AccessibleName = resources.GetString("tn_txt2.AccessibleName")
        Me.tn_txt2.Anchor = CType(resources.GetObject("tn_txt2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_txt2.AutoSize = CType(resources.GetObject("tn_txt2.AutoSize"), Boolean)
        Me.tn_txt2.BackColor = System.Drawing.Color.SteelBlue
        Me.tn_txt2.BackgroundImage = CType(resources.GetObject("tn_txt2.BackgroundImage"), System.Drawing.Image)
        Me.tn_txt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_txt2.Dock = CType(resources.GetObject("tn_txt2.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_txt2.Enabled = CType(resources.GetObject("tn_txt2.Enabled"), Boolean)
        Me.tn_txt2.Font = CType(resources.GetObject("tn_txt2.Font"), System.Drawing.Font)
        Me.tn_txt2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.tn_txt2.ImeMode = CType(resources.GetObject("tn_txt2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_txt2.Location = CType(resources.GetObject("tn_txt2.Location"), System.Drawing.Point)
        Me.tn_txt2.MaxLength = CType(resources.GetObject("tn_txt2.MaxLength"), Integer)
        Me.tn_txt2.Multiline = CType(resources.GetObject("tn_txt2.Multiline"), Boolean)
        Me.tn_txt2.Name = "tn_txt2"
        Me.tn_txt2.PasswordChar = CType(resources.GetObject("tn_txt2.PasswordChar"), Char)
        Me.tn_txt2.ReadOnly = True
        Me.tn_txt2.RightToLeft = CType(resources.GetObject("tn_txt2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_txt2.ScrollBars = CType(resources.GetObject("tn_txt2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tn_txt2.Size = CType(resources.GetObject("tn_txt2.Size"), System.Drawing.Size)
        Me.tn_txt2.TabIndex = CType(resources.GetObject("tn_txt2.TabIndex"), Integer)
        Me.tn_txt2.Tag = "5"
        Me.tn_txt2.Text = resources.GetString("tn_txt2.Text")
        Me.tn_txt2.TextAlign = CType(resources.GetObject("tn_txt2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tn_txt2.Visible = CType(resources.GetObject("tn_txt2.Visible"), Boolean)
        Me.tn_txt2.WordWrap = CType(resources.GetObject("tn_txt2.WordWrap"), Boolean)
        '
        'tn_pic4
        '
        Me.tn_pic4.AccessibleDescription = resources.GetString("tn_pic4.AccessibleDescription")
        Me.tn_pic4.AccessibleName = resources.GetString("tn_pic4.AccessibleName")
        Me.tn_pic4.Anchor = CType(resources.GetObject("tn_pic4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_pic4.BackgroundImage = CType(resources.GetObject("tn_pic4.BackgroundImage"), System.Drawing.Image)
        Me.tn_pic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_pic4.Dock = CType(resources.GetObject("tn_pic4.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_pic4.Enabled = CType(resources.GetObject("tn_pic4.Enabled"), Boolean)
        Me.tn_pic4.Font = CType(resources.GetObject("tn_pic4.Font"), System.Drawing.Font)
        Me.tn_pic4.Image = CType(resources.GetObject("tn_pic4.Image"), System.Drawing.Image)
        Me.tn_pic4.ImeMode = CType(resources.GetObject("tn_pic4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_pic4.Location = CType(resources.GetObject("tn_pic4.Location"), System.Drawing.Point)
        Me.tn_pic4.Name = "tn_pic4"
        Me.tn_pic4.RightToLeft = CType(resources.GetObject("tn_pic4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_pic4.Size = CType(resources.GetObject("tn_pic4.Size"), System.Drawing.Size)
        Me.tn_pic4.SizeMode = CType(resources.GetObject("tn_pic4.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.tn_pic4.TabIndex = CType(resources.GetObject("tn_pic4.TabIndex"), Integer)
        Me.tn_pic4.TabStop = False
        Me.tn_pic4.Text = resources.GetString("tn_pic4.Text")
        Me.tn_pic4.Visible = CType(resources.GetObject("tn_pic4.Visible"), Boolean)
        '
        'tn_txt4
        '
        Me.tn_txt4.AccessibleDescription = resources.GetString("tn_txt4.AccessibleDescription")
        Me.tn_txt4.AccessibleName = resources.GetString("tn_txt4.AccessibleName")
        Me.tn_txt4.Anchor = CType(resources.GetObject("tn_txt4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_txt4.AutoSize = CType(resources.GetObject("tn_txt4.AutoSize"), Boolean)
        Me.tn_txt4.BackColor = System.Drawing.Color.SteelBlue
        Me.tn_txt4.BackgroundImage = CType(resources.GetObject("tn_txt4.BackgroundImage"), System.Drawing.Image)
        Me.tn_txt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_txt4.Dock = CType(resources.GetObject("tn_txt4.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_txt4.Enabled = CType(resources.GetObject("tn_txt4.Enabled"), Boolean)
        Me.tn_txt4.Font = CType(resources.GetObject("tn_txt4.Font"), System.Drawing.Font)
        Me.tn_txt4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.tn_txt4.ImeMode = CType(resources.GetObject("tn_txt4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_txt4.Location = CType(resources.GetObject("tn_txt4.Location"), System.Drawing.Point)
        Me.tn_txt4.MaxLength = CType(resources.GetObject("tn_txt4.MaxLength"), Integer)
        Me.tn_txt4.Multiline = CType(resources.GetObject("tn_txt4.Multiline"), Boolean)
        Me.tn_txt4.Name = "tn_txt4"
        Me.tn_txt4.PasswordChar = CType(resources.GetObject("tn_txt4.PasswordChar"), Char)
        Me.tn_txt4.ReadOnly = True
        Me.tn_txt4.RightToLeft = CType(resources.GetObject("tn_txt4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_txt4.ScrollBars = CType(resources.GetObject("tn_txt4.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tn_txt4.Size = CType(resources.GetObject("tn_txt4.Size"), System.Drawing.Size)
        Me.tn_txt4.TabIndex = CType(resources.GetObject("tn_txt4.TabIndex"), Integer)
        Me.tn_txt4.Tag = "1"
        Me.tn_txt4.Text = resources.GetString("tn_txt4.Text")
        Me.tn_txt4.TextAlign = CType(resources.GetObject("tn_txt4.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tn_txt4.Visible = CType(resources.GetObject("tn_txt4.Visible"), Boolean)
        Me.tn_txt4.WordWrap = CType(resources.GetObject("tn_txt4.WordWrap"), Boolean)
        '
        'tn_txt3
        '
        Me.tn_txt3.AccessibleDescription = resources.GetString("tn_txt3.AccessibleDescription")
        Me.tn_txt3.AccessibleName = resources.GetString("tn_txt3.AccessibleName")
        Me.tn_txt3.Anchor = CType(resources.GetObject("tn_txt3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_txt3.AutoSize = CType(resources.GetObject("tn_txt3.AutoSize"), Boolean)
        Me.tn_txt3.BackColor = System.Drawing.Color.SteelBlue
        Me.tn_txt3.BackgroundImage = CType(resources.GetObject("tn_txt3.BackgroundImage"), System.Drawing.Image)
        Me.tn_txt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_txt3.Dock = CType(resources.GetObject("tn_txt3.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_txt3.Enabled = CType(resources.GetObject("tn_txt3.Enabled"), Boolean)
        Me.tn_txt3.Font = CType(resources.GetObject("tn_txt3.Font"), System.Drawing.Font)
        Me.tn_txt3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.tn_txt3.ImeMode = CType(resources.GetObject("tn_txt3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_txt3.Location = CType(resources.GetObject("tn_txt3.Location"), System.Drawing.Point)
        Me.tn_txt3.MaxLength = CType(resources.GetObject("tn_txt3.MaxLength"), Integer)
        Me.tn_txt3.Multiline = CType(resources.GetObject("tn_txt3.Multiline"), Boolean)
        Me.tn_txt3.Name = "tn_txt3"
        Me.tn_txt3.PasswordChar = CType(resources.GetObject("tn_txt3.PasswordChar"), Char)
        Me.tn_txt3.ReadOnly = True
        Me.tn_txt3.RightToLeft = CType(resources.GetObject("tn_txt3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_txt3.ScrollBars = CType(resources.GetObject("tn_txt3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tn_txt3.Size = CType(resources.GetObject("tn_txt3.Size"), System.Drawing.Size)
        Me.tn_txt3.TabIndex = CType(resources.GetObject("tn_txt3.TabIndex"), Integer)
        Me.tn_txt3.Tag = "4"
        Me.tn_txt3.Text = resources.GetString("tn_txt3.Text")
        Me.tn_txt3.TextAlign = CType(resources.GetObject("tn_txt3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tn_txt3.Visible = CType(resources.GetObject("tn_txt3.Visible"), Boolean)
        Me.tn_txt3.WordWrap = CType(resources.GetObject("tn_txt3.WordWrap"), Boolean)
        '
        'tn_pic3
        '
        Me.tn_pic3.AccessibleDescription = resources.GetString("tn_pic3.AccessibleDescription")
        Me.tn_pic3.AccessibleName = resources.GetString("tn_pic3.AccessibleName")
        Me.tn_pic3.Anchor = CType(resources.GetObject("tn_pic3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_pic3.BackgroundImage = CType(resources.GetObject("tn_pic3.BackgroundImage"), System.Drawing.Image)
        Me.tn_pic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_pic3.Dock = CType(resources.GetObject("tn_pic3.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_pic3.Enabled = CType(resources.GetObject("tn_pic3.Enabled"), Boolean)
        Me.tn_pic3.Font = CType(resources.GetObject("tn_pic3.Font"), System.Drawing.Font)
        Me.tn_pic3.Image = CType(resources.GetObject("tn_pic3.Image"), System.Drawing.Image)
        Me.tn_pic3.ImeMode = CType(resources.GetObject("tn_pic3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_pic3.Location = CType(resources.GetObject("tn_pic3.Location"), System.Drawing.Point)
        Me.tn_pic3.Name = "tn_pic3"
        Me.tn_pic3.RightToLeft = CType(resources.GetObject("tn_pic3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_pic3.Size = CType(resources.GetObject("tn_pic3.Size"), System.Drawing.Size)
        Me.tn_pic3.SizeMode = CType(resources.GetObject("tn_pic3.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.tn_pic3.TabIndex = CType(resources.GetObject("tn_pic3.TabIndex"), Integer)
        Me.tn_pic3.TabStop = False
        Me.tn_pic3.Text = resources.GetString("tn_pic3.Text")
        Me.tn_pic3.Visible = CType(resources.GetObject("tn_pic3.Visible"), Boolean)
        '
        'tn_pic6
        '
        Me.tn_pic6.AccessibleDescription = resources.GetString("tn_pic6.AccessibleDescription")
        Me.tn_pic6.AccessibleName = resources.GetString("tn_pic6.AccessibleName")
        Me.tn_pic6.Anchor = CType(resources.GetObject("tn_pic6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_pic6.BackgroundImage = CType(resources.GetObject("tn_pic6.BackgroundImage"), System.Drawing.Image)
        Me.tn_pic6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_pic6.Dock = CType(resources.GetObject("tn_pic6.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_pic6.Enabled = CType(resources.GetObject("tn_pic6.Enabled"), Boolean)
        Me.tn_pic6.Font = CType(resources.GetObject("tn_pic6.Font"), System.Drawing.Font)
        Me.tn_pic6.Image = CType(resources.GetObject("tn_pic6.Image"), System.Drawing.Image)
        Me.tn_pic6.ImeMode = CType(resources.GetObject("tn_pic6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_pic6.Location = CType(resources.GetObject("tn_pic6.Location"), System.Drawing.Point)
        Me.tn_pic6.Name = "tn_pic6"
        Me.tn_pic6.RightToLeft = CType(resources.GetObject("tn_pic6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_pic6.Size = CType(resources.GetObject("tn_pic6.Size"), System.Drawing.Size)
        Me.tn_pic6.SizeMode = CType(resources.GetObject("tn_pic6.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.tn_pic6.TabIndex = CType(resources.GetObject("tn_pic6.TabIndex"), Integer)
        Me.tn_pic6.TabStop = False
        Me.tn_pic6.Text = resources.GetString("tn_pic6.Text")
        Me.tn_pic6.Visible = CType(resources.GetObject("tn_pic6.Visible"), Boolean)
        '
        'tn_txt5
        '
        Me.tn_txt5.AccessibleDescription = resources.GetString("tn_txt5.AccessibleDescription")
        Me.tn_txt5.AccessibleName = resources.GetString("tn_txt5.AccessibleName")
        Me.tn_txt5.Anchor = CType(resources.GetObject("tn_txt5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_txt5.AutoSize = CType(resources.GetObject("tn_txt5.AutoSize"), Boolean)
        Me.tn_txt5.BackColor = System.Drawing.Color.SteelBlue
        Me.tn_txt5.BackgroundImage = CType(resources.GetObject("tn_txt5.BackgroundImage"), System.Drawing.Image)
        Me.tn_txt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_txt5.Dock = CType(resources.GetObject("tn_txt5.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_txt5.Enabled = CType(resources.GetObject("tn_txt5.Enabled"), Boolean)
        Me.tn_txt5.Font = CType(resources.GetObject("tn_txt5.Font"), System.Drawing.Font)
        Me.tn_txt5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.tn_txt5.ImeMode = CType(resources.GetObject("tn_txt5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_txt5.Location = CType(resources.GetObject("tn_txt5.Location"), System.Drawing.Point)
        Me.tn_txt5.MaxLength = CType(resources.GetObject("tn_txt5.MaxLength"), Integer)
        Me.tn_txt5.Multiline = CType(resources.GetObject("tn_txt5.Multiline"), Boolean)
        Me.tn_txt5.Name = "tn_txt5"
        Me.tn_txt5.PasswordChar = CType(resources.GetObject("tn_txt5.PasswordChar"), Char)
        Me.tn_txt5.ReadOnly = True
        Me.tn_txt5.RightToLeft = CType(resources.GetObject("tn_txt5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_txt5.ScrollBars = CType(resources.GetObject("tn_txt5.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tn_txt5.Size = CType(resources.GetObject("tn_txt5.Size"), System.Drawing.Size)
        Me.tn_txt5.TabIndex = CType(resources.GetObject("tn_txt5.TabIndex"), Integer)
        Me.tn_txt5.Tag = "2"
        Me.tn_txt5.Text = resources.GetString("tn_txt5.Text")
        Me.tn_txt5.TextAlign = CType(resources.GetObject("tn_txt5.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tn_txt5.Visible = CType(resources.GetObject("tn_txt5.Visible"), Boolean)
        Me.tn_txt5.WordWrap = CType(resources.GetObject("tn_txt5.WordWrap"), Boolean)
        '
        'tn_txt6
        '
        Me.tn_txt6.AccessibleDescription = resources.GetString("tn_txt6.AccessibleDescription")
        Me.tn_txt6.AccessibleName = resources.GetString("tn_txt6.AccessibleName")
        Me.tn_txt6.Anchor = CType(resources.GetObject("tn_txt6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_txt6.AutoSize = CType(resources.GetObject("tn_txt6.AutoSize"), Boolean)
        Me.tn_txt6.BackColor = System.Drawing.Color.SteelBlue
        Me.tn_txt6.BackgroundImage = CType(resources.GetObject("tn_txt6.BackgroundImage"), System.Drawing.Image)
        Me.tn_txt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_txt6.Dock = CType(resources.GetObject("tn_txt6.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_txt6.Enabled = CType(resources.GetObject("tn_txt6.Enabled"), Boolean)
        Me.tn_txt6.Font = CType(resources.GetObject("tn_txt6.Font"), System.Drawing.Font)
        Me.tn_txt6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.tn_txt6.ImeMode = CType(resources.GetObject("tn_txt6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_txt6.Location = CType(resources.GetObject("tn_txt6.Location"), System.Drawing.Point)
        Me.tn_txt6.MaxLength = CType(resources.GetObject("tn_txt6.MaxLength"), Integer)
        Me.tn_txt6.Multiline = CType(resources.GetObject("tn_txt6.Multiline"), Boolean)
        Me.tn_txt6.Name = "tn_txt6"
        Me.tn_txt6.PasswordChar = CType(resources.GetObject("tn_txt6.PasswordChar"), Char)
        Me.tn_txt6.ReadOnly = True
        Me.tn_txt6.RightToLeft = CType(resources.GetObject("tn_txt6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_txt6.ScrollBars = CType(resources.GetObject("tn_txt6.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.tn_txt6.Size = CType(resources.GetObject("tn_txt6.Size"), System.Drawing.Size)
        Me.tn_txt6.TabIndex = CType(resources.GetObject("tn_txt6.TabIndex"), Integer)
        Me.tn_txt6.Tag = "3"
        Me.tn_txt6.Text = resources.GetString("tn_txt6.Text")
        Me.tn_txt6.TextAlign = CType(resources.GetObject("tn_txt6.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.tn_txt6.Visible = CType(resources.GetObject("tn_txt6.Visible"), Boolean)
        Me.tn_txt6.WordWrap = CType(resources.GetObject("tn_txt6.WordWrap"), Boolean)
        '
        'tn_pic5
        '
        Me.tn_pic5.AccessibleDescription = resources.GetString("tn_pic5.AccessibleDescription")
        Me.tn_pic5.AccessibleName = resources.GetString("tn_pic5.AccessibleName")
        Me.tn_pic5.Anchor = CType(resources.GetObject("tn_pic5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tn_pic5.BackgroundImage = CType(resources.GetObject("tn_pic5.BackgroundImage"), System.Drawing.Image)
        Me.tn_pic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tn_pic5.Dock = CType(resources.GetObject("tn_pic5.Dock"), System.Windows.Forms.DockStyle)
        Me.tn_pic5.Enabled = CType(resources.GetObject("tn_pic5.Enabled"), Boolean)
        Me.tn_pic5.Font = CType(resources.GetObject("tn_pic5.Font"), System.Drawing.Font)
        Me.tn_pic5.Image = CType(resources.GetObject("tn_pic5.Image"), System.Drawing.Image)
        Me.tn_pic5.ImeMode = CType(resources.GetObject("tn_pic5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tn_pic5.Location = CType(resources.GetObject("tn_pic5.Location"), System.Drawing.Point)
        Me.tn_pic5.Name = "tn_pic5"
        Me.tn_pic5.RightToLeft = CType(resources.GetObject("tn_pic5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tn_pic5.Size = CType(resources.GetObject("tn_pic5.Size"), System.Drawing.Size)
        Me.tn_pic5.SizeMode = CType(resources.GetObject("tn_pic5.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.tn_pic5.TabIndex = CType(resources.GetObject("tn_pic5.TabIndex"), Integer)
        Me.tn_pic5.TabStop = False
        Me.tn_pic5.Text = resources.GetString("tn_pic5.Text")
        Me.tn_pic5.Visible = CType(resources.GetObject("tn_pic5.Visible"), Boolean)
        '
        'txtTime
        '
        Me.txtTime.AccessibleDescription = resources.GetString("txtTime.AccessibleDescription")
        Me.txtTime.AccessibleName = resources.GetString("txtTime.AccessibleName")
        Me.txtTime.Anchor = CType(resources.GetObject("txtTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTime.AutoSize = CType(resources.GetObject("txtTime.AutoSize"), Boolean)
        Me.txtTime.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtTime.BackgroundImage = CType(resources.GetObject("txtTime.BackgroundImage"), System.Drawing.Image)
        Me.txtTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTime.Dock = CType(resources.GetObject("txtTime.Dock"), System.Windows.Forms.DockStyle)
        Me.txtTime.Enabled = CType(resources.GetObject("txtTime.Enabled"), Boolean)
        Me.txtTime.Font = CType(resources.GetObject("txtTime.Font"), System.Drawing.Font)
        Me.txtTime.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtTime.ImeMode = CType(resources.GetObject("txtTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtTime.Location = CType(resources.GetObject("txtTime.Location"), System.Drawing.Point)
        Me.txtTime.MaxLength = CType(resources.GetObject("txtTime.MaxLength"), Integer)
        Me.txtTime.Multiline = CType(resources.GetObject("txtTime.Multiline"), Boolean)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.PasswordChar = CType(resources.GetObject("txtTime.PasswordChar"), Char)
        Me.txtTime.ReadOnly = True
        Me.txtTime.RightToLeft = CType(resources.GetObject("txtTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtTime.ScrollBars = CType(resources.GetObject("txtTime.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtTime.Size = CType(resources.GetObject("txtTime.Size"), System.Drawing.Size)
        Me.txtTime.TabIndex = CType(resources.GetObject("txtTime.TabIndex"), Integer)
        Me.txtTime.Text = resources.GetString("txtTime.Text")
        Me.txtTime.TextAlign = CType(resources.GetObject("txtTime.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtTime.Visible = CType(resources.GetObject("txtTime.Visible"), Boolean)
        Me.txtTime.WordWrap = CType(resources.GetObject("txtTime.WordWrap"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'txtTyping
        '
        Me.txtTyping.AccessibleDescription = resources.GetString("txtTyping.AccessibleDescription")
        Me.txtTyping.AccessibleName = resources.GetString("txtTyping.AccessibleName")
        Me.txtTyping.Anchor = CType(resources.GetObject("txtTyping.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTyping.AutoSize = CType(resources.GetObject("txtTyping.AutoSize"), Boolean)
        Me.txtTyping.BackgroundImage = CType(resources.GetObject("txtTyping.BackgroundImage"), System.Drawing.Image)
        Me.txtTyping.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTyping.Dock = CType(resources.GetObject("txtTyping.Dock"), System.Windows.Forms.DockStyle)
        Me.txtTyping.Enabled = CType(resources.GetObject("txtTyping.Enabled"), Boolean)
        Me.txtTyping.Font = CType(resources.GetObject("txtTyping.Font"), System.Drawing.Font)
        Me.txtTyping.ImeMode = CType(resources.GetObject("txtTyping.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtTyping.Location = CType(resources.GetObject("txtTyping.Location"), System.Drawing.Point)
        Me.txtTyping.MaxLength = CType(resources.GetObject("txtTyping.MaxLength"), Integer)
        Me.txtTyping.Multiline = CType(resources.GetObject("txtTyping.Multiline"), Boolean)
        Me.txtTyping.Name = "txtTyping"
        Me.txtTyping.PasswordChar = CType(resources.GetObject("txtTyping.PasswordChar"), Char)
        Me.txtTyping.RightToLeft = CType(resources.GetObject("txtTyping.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtTyping.ScrollBars = CType(resources.GetObject("txtTyping.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtTyping.Size = CType(resources.GetObject("txtTyping.Size"), System.Drawing.Size)
        Me.txtTyping.TabIndex = CType(resources.GetObject("txtTyping.TabIndex"), Integer)
        Me.txtTyping.Text = resources.GetString("txtTyping.Text")
        Me.txtTyping.TextAlign = CType(resources.GetObject("txtTyping.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtTyping.Visible = CType(resources.GetObject("txtTyping.Visible"), Boolean)
        Me.txtTyping.WordWrap = CType(resources.GetObject("txtTyping.WordWrap"), Boolean)
        '
        'cmdMore
        '
        Me.cmdMore.AccessibleDescription = resources.GetString("cmdMore.AccessibleDescription")
        Me.cmdMore.AccessibleName = resources.GetString("cmdMore.AccessibleName")
        Me.cmdMore.Anchor = CType(resources.GetObject("cmdMore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdMore.BackColor = System.Drawing.Color.SlateGray
        Me.cmdMore.BackgroundImage = CType(resources.GetObject("cmdMore.BackgroundImage"), System.Drawing.Image)
        Me.cmdMore.Dock = CType(resources.GetObject("cmdMore.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdMore.Enabled = CType(resources.GetObject("cmdMore.Enabled"), Boolean)
        Me.cmdMore.FlatStyle = CType(resources.GetObject("cmdMore.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdMore.Font = CType(resources.GetObject("cmdMore.Font"), System.Drawing.Font)
        Me.cmdMore.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdMore.Image = CType(resources.GetObject("cmdMore.Image"), System.Drawing.Image)
        Me.cmdMore.ImageAlign = CType(resources.GetObject("cmdMore.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdMore.ImageIndex = CType(resources.GetObject("cmdMore.ImageIndex"), Integer)
        Me.cmdMore.ImeMode = CType(resources.GetObject("cmdMore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdMore.Location = CType(resources.GetObject("cmdMore.Location"), System.Drawing.Point)
        Me.cmdMore.Name = "cmdMore"
        Me.cmdMore.RightToLeft = CType(resources.GetObject("cmdMore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdMore.Size = CType(resources.GetObject("cmdMore.Size"), System.Drawing.Size)
        Me.cmdMore.TabIndex = CType(resources.GetObject("cmdMore.TabIndex"), Integer)
        Me.cmdMore.Text = resources.GetString("cmdMore.Text")
        Me.cmdMore.TextAlign = CType(resources.GetObject("cmdMore.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdMore.Visible = CType(resources.GetObject("cmdMore.Visible"), Boolean)
        '
        'cmdStop
        '
        Me.cmdStop.AccessibleDescription = resources.GetString("cmdStop.AccessibleDescription")
        Me.cmdStop.AccessibleName = resources.GetString("cmdStop.AccessibleName")
        Me.cmdStop.Anchor = CType(resources.GetObject("cmdStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdStop.BackColor = System.Drawing.Color.SlateGray
        Me.cmdStop.BackgroundImage = CType(resources.GetObject("cmdStop.BackgroundImage"), System.Drawing.Image)
        Me.cmdStop.Dock = CType(resources.GetObject("cmdStop.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdStop.Enabled = CType(resources.GetObject("cmdStop.Enabled"), Boolean)
        Me.cmdStop.FlatStyle = CType(resources.GetObject("cmdStop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdStop.Font = CType(resources.GetObject("cmdStop.Font"), System.Drawing.Font)
        Me.cmdStop.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdStop.Image = CType(resources.GetObject("cmdStop.Image"), System.Drawing.Image)
        Me.cmdStop.ImageAlign = CType(resources.GetObject("cmdStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdStop.ImageIndex = CType(resources.GetObject("cmdStop.ImageIndex"), Integer)
        Me.cmdStop.ImeMode = CType(resources.GetObject("cmdStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdStop.Location = CType(resources.GetObject("cmdStop.Location"), System.Drawing.Point)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.RightToLeft = CType(resources.GetObject("cmdStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdStop.Size = CType(resources.GetObject("cmdStop.Size"), System.Drawing.Size)
        Me.cmdStop.TabIndex = CType(resources.GetObject("cmdStop.TabIndex"), Integer)
        Me.cmdStop.Text = resources.GetString("cmdStop.Text")
        Me.cmdStop.TextAlign = CType(resources.GetObject("cmdStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdStop.Visible = CType(resources.GetObject("cmdStop.Visible"), Boolean)
        '
        'lblType
        '
        Me.lblType.AccessibleDescription = resources.GetString("lblType.AccessibleDescription")
        Me.lblType.AccessibleName = resources.GetString("lblType.AccessibleName")
        Me.lblType.Anchor = CType(resources.GetObject("lblType.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblType.AutoSize = CType(resources.GetObject("lblType.AutoSize"), Boolean)
        Me.lblType.Dock = CType(resources.GetObject("lblType.Dock"), System.Windows.Forms.DockStyle)
        Me.lblType.Enabled = CType(resources.GetObject("lblType.Enabled"), Boolean)
        Me.lblType.Font = CType(resources.GetObject("lblType.Font"), System.Drawing.Font)
        Me.lblType.ForeColor = System.Drawing.SystemColors.Control
        Me.lblType.Image = CType(resources.GetObject("lblType.Image"), System.Drawing.Image)
        Me.lblType.ImageAlign = CType(resources.GetObject("lblType.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblType.ImageIndex = CType(resources.GetObject("lblType.ImageIndex"), Integer)
        Me.lblType.ImeMode = CType(resources.GetObject("lblType.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblType.Location = CType(resources.GetObject("lblType.Location"), System.Drawing.Point)
        Me.lblType.Name = "lblType"
        Me.lblType.RightToLeft = CType(resources.GetObject("lblType.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblType.Size = CType(resources.GetObject("lblType.Size"), System.Drawing.Size)
        Me.lblType.TabIndex = CType(resources.GetObject("lblType.TabIndex"), Integer)
        Me.lblType.Text = resources.GetString("lblType.Text")
        Me.lblType.TextAlign = CType(resources.GetObject("lblType.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblType.Visible = CType(resources.GetObject("lblType.Visible"), Boolean)
        '
        'cmdExit
        '
        Me.cmdExit.AccessibleDescription = resources.GetString("cmdExit.AccessibleDescription")
        Me.cmdExit.AccessibleName = resources.GetString("cmdExit.AccessibleName")
        Me.cmdExit.Anchor = CType(resources.GetObject("cmdExit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdExit.BackColor = System.Drawing.Color.SlateGray
        Me.cmdExit.BackgroundImage = CType(resources.GetObject("cmdExit.BackgroundImage"), System.Drawing.Image)
        Me.cmdExit.Dock = CType(resources.GetObject("cmdExit.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdExit.Enabled = CType(resources.GetObject("cmdExit.Enabled"), Boolean)
        Me.cmdExit.FlatStyle = CType(resources.GetObject("cmdExit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdExit.Font = CType(resources.GetObject("cmdExit.Font"), System.Drawing.Font)
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = CType(resources.GetObject("cmdExit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdExit.ImageIndex = CType(resources.GetObject("cmdExit.ImageIndex"), Integer)
        Me.cmdExit.ImeMode = CType(resources.GetObject("cmdExit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdExit.Location = CType(resources.GetObject("cmdExit.Location"), System.Drawing.Point)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = CType(resources.GetObject("cmdExit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdExit.Size = CType(resources.GetObject("cmdExit.Size"), System.Drawing.Size)
        Me.cmdExit.TabIndex = CType(resources.GetObject("cmdExit.TabIndex"), Integer)
        Me.cmdExit.Text = resources.GetString("cmdExit.Text")
        Me.cmdExit.TextAlign = CType(resources.GetObject("cmdExit.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdExit.Visible = CType(resources.GetObject("cmdExit.Visible"), Boolean)
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'cmdReloadPic
        '
        Me.cmdReloadPic.AccessibleDescription = resources.GetString("cmdReloadPic.AccessibleDescription")
        Me.cmdReloadPic.AccessibleName = resources.GetString("cmdReloadPic.AccessibleName")
        Me.cmdReloadPic.Anchor = CType(resources.GetObject("cmdReloadPic.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdReloadPic.BackColor = System.Drawing.Color.SlateGray
        Me.cmdReloadPic.BackgroundImage = CType(resources.GetObject("cmdReloadPic.BackgroundImage"), System.Drawing.Image)
        Me.cmdReloadPic.Dock = CType(resources.GetObject("cmdReloadPic.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdReloadPic.Enabled = CType(resources.GetObject("cmdReloadPic.Enabled"), Boolean)
        Me.cmdReloadPic.FlatStyle = CType(resources.GetObject("cmdReloadPic.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdReloadPic.Font = CType(resources.GetObject("cmdReloadPic.Font"), System.Drawing.Font)
        Me.cmdReloadPic.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdReloadPic.Image = CType(resources.GetObject("cmdReloadPic.Image"), System.Drawing.Image)
        Me.cmdReloadPic.ImageAlign = CType(resources.GetObject("cmdReloadPic.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdReloadPic.ImageIndex = CType(resources.GetObject("cmdReloadPic.ImageIndex"), Integer)
        Me.cmdReloadPic.ImeMode = CType(resources.GetObject("cmdReloadPic.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdReloadPic.Location = CType(resources.GetObject("cmdReloadPic.Location"), System.Drawing.Point)
        Me.cmdReloadPic.Name = "cmdReloadPic"
        Me.cmdReloadPic.RightToLeft = CType(resources.GetObject("cmdReloadPic.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdReloadPic.Size = CType(resources.GetObject("cmdReloadPic.Size"), System.Drawing.Size)
        Me.cmdReloadPic.TabIndex = CType(resources.GetObject("cmdReloadPic.TabIndex"), Integer)
        Me.cmdReloadPic.Text = resources.GetString("cmdReloadPic.Text")
        Me.cmdReloadPic.TextAlign = CType(resources.GetObject("cmdReloadPic.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdReloadPic.Visible = CType(resources.GetObject("cmdReloadPic.Visible"), Boolean)
        '
        'cmdSupports
        '
        Me.cmdSupports.AccessibleDescription = resources.GetString("cmdSupports.AccessibleDescription")
        Me.cmdSupports.AccessibleName = resources.GetString("cmdSupports.AccessibleName")
        Me.cmdSupports.Anchor = CType(resources.GetObject("cmdSupports.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdSupports.BackColor = System.Drawing.Color.SlateGray
        Me.cmdSupports.BackgroundImage = CType(resources.GetObject("cmdSupports.BackgroundImage"), System.Drawing.Image)
        Me.cmdSupports.Dock = CType(resources.GetObject("cmdSupports.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdSupports.Enabled = CType(resources.GetObject("cmdSupports.Enabled"), Boolean)
        Me.cmdSupports.FlatStyle = CType(resources.GetObject("cmdSupports.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdSupports.Font = CType(resources.GetObject("cmdSupports.Font"), System.Drawing.Font)
        Me.cmdSupports.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdSupports.Image = CType(resources.GetObject("cmdSupports.Image"), System.Drawing.Image)
        Me.cmdSupports.ImageAlign = CType(resources.GetObject("cmdSupports.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdSupports.ImageIndex = CType(resources.GetObject("cmdSupports.ImageIndex"), Integer)
        Me.cmdSupports.ImeMode = CType(resources.GetObject("cmdSupports.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdSupports.Location = CType(resources.GetObject("cmdSupports.Location"), System.Drawing.Point)
        Me.cmdSupports.Name = "cmdSupports"
        Me.cmdSupports.RightToLeft = CType(resources.GetObject("cmdSupports.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdSupports.Size = CType(resources.GetObject("cmdSupports.Size"), System.Drawing.Size)
        Me.cmdSupports.TabIndex = CType(resources.GetObject("cmdSupports.TabIndex"), Integer)
        Me.cmdSupports.Text = resources.GetString("cmdSupports.Text")
        Me.cmdSupports.TextAlign = CType(resources.GetObject("cmdSupports.TextAlign"), System.Drawing.ContentAlignment)
        Me.cmdSupports.Visible = CType(resources.GetObject("cmdSupports.Visible"), Boolean)
        '
        'frmGame
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.cmdMore)
        Me.Controls.Add(Me.txtTyping)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdReloadPic)
        Me.Controls.Add(Me.cmdSupports)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmGame"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
