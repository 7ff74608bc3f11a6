Partial Class frmTest
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents p2 As System.Windows.Forms.PictureBox
    Friend WithEvents p3 As System.Windows.Forms.PictureBox
    Friend WithEvents p4 As System.Windows.Forms.PictureBox
    Friend WithEvents p5 As System.Windows.Forms.PictureBox
    Friend WithEvents p6 As System.Windows.Forms.PictureBox
    Friend WithEvents p11 As System.Windows.Forms.PictureBox
    Friend WithEvents p9 As System.Windows.Forms.PictureBox
    Friend WithEvents p7 As System.Windows.Forms.PictureBox
    Friend WithEvents p8 As System.Windows.Forms.PictureBox
    Friend WithEvents p10 As System.Windows.Forms.PictureBox
    Friend WithEvents p12 As System.Windows.Forms.PictureBox
    Friend WithEvents p15 As System.Windows.Forms.PictureBox
    Friend WithEvents p17 As System.Windows.Forms.PictureBox
    Friend WithEvents p18 As System.Windows.Forms.PictureBox
    Friend WithEvents p16 As System.Windows.Forms.PictureBox
    Friend WithEvents p14 As System.Windows.Forms.PictureBox
    Friend WithEvents p13 As System.Windows.Forms.PictureBox
    Friend WithEvents p22 As System.Windows.Forms.PictureBox
    Friend WithEvents p24 As System.Windows.Forms.PictureBox
    Friend WithEvents p23 As System.Windows.Forms.PictureBox
    Friend WithEvents p21 As System.Windows.Forms.PictureBox
    Friend WithEvents p19 As System.Windows.Forms.PictureBox
    Friend WithEvents p20 As System.Windows.Forms.PictureBox
    Friend WithEvents p26 As System.Windows.Forms.PictureBox
    Friend WithEvents p25 As System.Windows.Forms.PictureBox
    Friend WithEvents p27 As System.Windows.Forms.PictureBox
    Friend WithEvents p29 As System.Windows.Forms.PictureBox
    Friend WithEvents p30 As System.Windows.Forms.PictureBox
    Friend WithEvents p28 As System.Windows.Forms.PictureBox
    Friend WithEvents p33 As System.Windows.Forms.PictureBox
    Friend WithEvents p31 As System.Windows.Forms.PictureBox
    Friend WithEvents p32 As System.Windows.Forms.PictureBox
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic5 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCheck As System.Windows.Forms.Button
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents lblTest As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblTest = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.p1 = New System.Windows.Forms.PictureBox
        Me.p2 = New System.Windows.Forms.PictureBox
        Me.p3 = New System.Windows.Forms.PictureBox
        Me.p4 = New System.Windows.Forms.PictureBox
        Me.p5 = New System.Windows.Forms.PictureBox
        Me.p6 = New System.Windows.Forms.PictureBox
        Me.p12 = New System.Windows.Forms.PictureBox
        Me.p11 = New System.Windows.Forms.PictureBox
        Me.p9 = New System.Windows.Forms.PictureBox
        Me.p7 = New System.Windows.Forms.PictureBox
        Me.p8 = New System.Windows.Forms.PictureBox
        Me.p10 = New System.Windows.Forms.PictureBox
        Me.p15 = New System.Windows.Forms.PictureBox
        Me.p17 = New System.Windows.Forms.PictureBox
        Me.p18 = New System.Windows.Forms.PictureBox
        Me.p16 = New System.Windows.Forms.PictureBox
        Me.p14 = New System.Windows.Forms.PictureBox
        Me.p13 = New System.Windows.Forms.PictureBox
        Me.p22 = New System.Windows.Forms.PictureBox
        Me.p24 = New System.Windows.Forms.PictureBox
        Me.p23 = New System.Windows.Forms.PictureBox
        Me.p21 = New System.Windows.Forms.PictureBox
        Me.p19 = New System.Windows.Forms.PictureBox
        Me.p20 = New System.Windows.Forms.PictureBox
        Me.p26 = New System.Windows.Forms.PictureBox
        Me.p25 = New System.Windows.Forms.PictureBox
        Me.p27 = New System.Windows.Forms.PictureBox
        Me.p29 = New System.Windows.Forms.PictureBox
        Me.p30 = New System.Windows.Forms.PictureBox
        Me.p28 = New System.Windows.Forms.PictureBox
        Me.p33 = New System.Windows.Forms.PictureBox
        Me.p31 = New System.Windows.Forms.PictureBox
        Me.p32 = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.cmdCheck = New System.Windows.Forms.Button
        Me.pic1 = New System.Windows.Forms.PictureBox
        Me.pic2 = New System.Windows.Forms.PictureBox
        Me.pic3 = New System.Windows.Forms.PictureBox
        Me.pic4 = New System.Windows.Forms.PictureBox
        Me.pic5 = New System.Windows.Forms.PictureBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdStart = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.txt7 = New System.Windows.Forms.TextBox
        Me.txt6 = New System.Windows.Forms.TextBox
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTest
        '
        Me.lblTest.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTest.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTest.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblTest.Location = New System.Drawing.Point(0, 0)
        Me.lblTest.Name = "lblTest"
        Me.lblTest.Size = New System.Drawing.Size(720, 40)
        Me.lblTest.TabIndex = 28
        Me.lblTest.Text = "Test :: May be you have known that there are 33 Khmer consonants. The consonant d" & _
        "evide into 7 parts that each part has 5 consonants and the 7th part has 3 conson" & _
        "ants. Now you must classify them into its group."
        Me.lblTest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.p1)
        Me.GroupBox1.Controls.Add(Me.p2)
        Me.GroupBox1.Controls.Add(Me.p3)
        Me.GroupBox1.Controls.Add(Me.p4)
        Me.GroupBox1.Controls.Add(Me.p5)
        Me.GroupBox1.Controls.Add(Me.p6)
        Me.GroupBox1.Controls.Add(Me.p12)
        Me.GroupBox1.Controls.Add(Me.p11)
        Me.GroupBox1.Controls.Add(Me.p9)
        Me.GroupBox1.Controls.Add(Me.p7)
        Me.GroupBox1.Controls.Add(Me.p8)
        Me.GroupBox1.Controls.Add(Me.p10)
        Me.GroupBox1.Controls.Add(Me.p15)
        Me.GroupBox1.Controls.Add(Me.p17)
        Me.GroupBox1.Controls.Add(Me.p18)
        Me.GroupBox1.Controls.Add(Me.p16)
        Me.GroupBox1.Controls.Add(Me.p14)
        Me.GroupBox1.Controls.Add(Me.p13)
        Me.GroupBox1.Controls.Add(Me.p22)
        Me.GroupBox1.Controls.Add(Me.p24)
        Me.GroupBox1.Controls.Add(Me.p23)
        Me.GroupBox1.Controls.Add(Me.p21)
        Me.GroupBox1.Controls.Add(Me.p19)
        Me.GroupBox1.Controls.Add(Me.p20)
        Me.GroupBox1.Controls.Add(Me.p26)
        Me.GroupBox1.Controls.Add(Me.p25)
        Me.GroupBox1.Controls.Add(Me.p27)
        Me.GroupBox1.Controls.Add(Me.p29)
        Me.GroupBox1.Controls.Add(Me.p30)
        Me.GroupBox1.Controls.Add(Me.p28)
        Me.GroupBox1.Controls.Add(Me.p33)
        Me.GroupBox1.Controls.Add(Me.p31)
        Me.GroupBox1.Controls.Add(Me.p32)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.IndianRed
        Me.GroupBox1.Location = New System.Drawing.Point(8, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(488, 440)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1- The consonants are not in order, use your memory to classify them"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Info
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(280, 376)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 40)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Drag a consonant and put to the Classify"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'p1
        '
        Me.p1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p1.Location = New System.Drawing.Point(8, 19)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(72, 64)
        Me.p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p1.TabIndex = 0
        Me.p1.TabStop = False
        '
        'p2
        '
        Me.p2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p2.Location = New System.Drawing.Point(88, 19)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(72, 64)
        Me.p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p2.TabIndex = 0
        Me.p2.TabStop = False
        '
        'p3
        '
        Me.p3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p3.Location = New System.Drawing.Point(168, 19)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(72, 64)
        Me.p3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p3.TabIndex = 0
        Me.p3.TabStop = False
        '
        'p4
        '
        Me.p4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p4.Location = New System.Drawing.Point(248, 19)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(72, 64)
        Me.p4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p4.TabIndex = 0
        Me.p4.TabStop = False
        '
        'p5
        '
        Me.p5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p5.Location = New System.Drawing.Point(328, 19)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(72, 64)
        Me.p5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p5.TabIndex = 0
        Me.p5.TabStop = False
        '
        'p6
        '
        Me.p6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p6.Location = New System.Drawing.Point(408, 19)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(72, 64)
        Me.p6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p6.TabIndex = 0
        Me.p6.TabStop = False
        '
        'p12
        '
        Me.p12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p12.Location = New System.Drawing.Point(408, 88)
        Me.p12.Name = "p12"
        Me.p12.Size = New System.Drawing.Size(72, 64)
        Me.p12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p12.TabIndex = 0
        Me.p12.TabStop = False
        '
        'p11
        '
        Me.p11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p11.Location = New System.Drawing.Point(328, 88)
        Me.p11.Name = "p11"
        Me.p11.Size = New System.Drawing.Size(72, 64)
        Me.p11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p11.TabIndex = 0
        Me.p11.TabStop = False
        '
        'p9
        '
        Me.p9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p9.Location = New System.Drawing.Point(168, 88)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(72, 64)
        Me.p9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p9.TabIndex = 0
        Me.p9.TabStop = False
        '
        'p7
        '
        Me.p7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p7.Location = New System.Drawing.Point(8, 88)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(72, 64)
        Me.p7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p7.TabIndex = 0
        Me.p7.TabStop = False
        '
        'p8
        '
        Me.p8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p8.Location = New System.Drawing.Point(88, 88)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(72, 64)
        Me.p8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p8.TabIndex = 0
        Me.p8.TabStop = False
        '
        'p10
        '
        Me.p10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p10.Location = New System.Drawing.Point(248, 88)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(72, 64)
        Me.p10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p10.TabIndex = 0
        Me.p10.TabStop = False
        '
        'p15
        '
        Me.p15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p15.Location = New System.Drawing.Point(168, 156)
        Me.p15.Name = "p15"
        Me.p15.Size = New System.Drawing.Size(72, 64)
        Me.p15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p15.TabIndex = 0
        Me.p15.TabStop = False
        '
        'p17
        '
        Me.p17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p17.Location = New System.Drawing.Point(328, 156)
        Me.p17.Name = "p17"
        Me.p17.Size = New System.Drawing.Size(72, 64)
        Me.p17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p17.TabIndex = 0
        Me.p17.TabStop = False
        '
        'p18
        '
        Me.p18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p18.Location = New System.Drawing.Point(408, 156)
        Me.p18.Name = "p18"
        Me.p18.Size = New System.Drawing.Size(72, 64)
        Me.p18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p18.TabIndex = 0
        Me.p18.TabStop = False
        '
        'p16
        '
        Me.p16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p16.Location = New System.Drawing.Point(248, 156)
        Me.p16.Name = "p16"
        Me.p16.Size = New System.Drawing.Size(72, 64)
        Me.p16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p16.TabIndex = 0
        Me.p16.TabStop = False
        '
        'p14
        '
        Me.p14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p14.Location = New System.Drawing.Point(88, 156)
        Me.p14.Name = "p14"
        Me.p14.Size = New System.Drawing.Size(72, 64)
        Me.p14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p14.TabIndex = 0
        Me.p14.TabStop = False
        '
        'p13
        '
        Me.p13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p13.Location = New System.Drawing.Point(8, 156)
        Me.p13.Name = "p13"
        Me.p13.Size = New System.Drawing.Size(72, 64)
        Me.p13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p13.TabIndex = 0
        Me.p13.TabStop = False
        '
        'p22
        '
        Me.p22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p22.Location = New System.Drawing.Point(248, 225)
        Me.p22.Name = "p22"
        Me.p22.Size = New System.Drawing.Size(72, 64)
        Me.p22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p22.TabIndex = 0
        Me.p22.TabStop = False
        '
        'p24
        '
        Me.p24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p24.Location = New System.Drawing.Point(408, 225)
        Me.p24.Name = "p24"
        Me.p24.Size = New System.Drawing.Size(72, 64)
        Me.p24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p24.TabIndex = 0
        Me.p24.TabStop = False
        '
        'p23
        '
        Me.p23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p23.Location = New System.Drawing.Point(328, 225)
        Me.p23.Name = "p23"
        Me.p23.Size = New System.Drawing.Size(72, 64)
        Me.p23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p23.TabIndex = 0
        Me.p23.TabStop = False
        '
        'p21
        '
        Me.p21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p21.Location = New System.Drawing.Point(168, 225)
        Me.p21.Name = "p21"
        Me.p21.Size = New System.Drawing.Size(72, 64)
        Me.p21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p21.TabIndex = 0
        Me.p21.TabStop = False
        '
        'p19
        '
        Me.p19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p19.Location = New System.Drawing.Point(8, 225)
        Me.p19.Name = "p19"
        Me.p19.Size = New System.Drawing.Size(72, 64)
        Me.p19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p19.TabIndex = 0
        Me.p19.TabStop = False
        '
        'p20
        '
        Me.p20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p20.Location = New System.Drawing.Point(88, 225)
        Me.p20.Name = "p20"
        Me.p20.Size = New System.Drawing.Size(72, 64)
        Me.p20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p20.TabIndex = 0
        Me.p20.TabStop = False
        '
        'p26
        '
        Me.p26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p26.Location = New System.Drawing.Point(88, 295)
        Me.p26.Name = "p26"
        Me.p26.Size = New System.Drawing.Size(72, 64)
        Me.p26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p26.TabIndex = 0
        Me.p26.TabStop = False
        '
        'p25
        '
        Me.p25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p25.Location = New System.Drawing.Point(8, 295)
        Me.p25.Name = "p25"
        Me.p25.Size = New System.Drawing.Size(72, 64)
        Me.p25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p25.TabIndex = 0
        Me.p25.TabStop = False
        '
        'p27
        '
        Me.p27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p27.Location = New System.Drawing.Point(168, 295)
        Me.p27.Name = "p27"
        Me.p27.Size = New System.Drawing.Size(72, 64)
        Me.p27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p27.TabIndex = 0
        Me.p27.TabStop = False
        '
        'p29
        '
        Me.p29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p29.Location = New System.Drawing.Point(328, 295)
        Me.p29.Name = "p29"
        Me.p29.Size = New System.Drawing.Size(72, 64)
        Me.p29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p29.TabIndex = 0
        Me.p29.TabStop = False
        '
        'p30
        '
        Me.p30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p30.Location = New System.Drawing.Point(408, 295)
        Me.p30.Name = "p30"
        Me.p30.Size = New System.Drawing.Size(72, 64)
        Me.p30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p30.TabIndex = 0
        Me.p30.TabStop = False
        '
        'p28
        '
        Me.p28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p28.Location = New System.Drawing.Point(248, 295)
        Me.p28.Name = "p28"
        Me.p28.Size = New System.Drawing.Size(72, 64)
        Me.p28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p28.TabIndex = 0
        Me.p28.TabStop = False
        '
        'p33
        '
        Me.p33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p33.Location = New System.Drawing.Point(168, 365)
        Me.p33.Name = "p33"
        Me.p33.Size = New System.Drawing.Size(72, 64)
        Me.p33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p33.TabIndex = 0
        Me.p33.TabStop = False
        '
        'p31
        '
        Me.p31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p31.Location = New System.Drawing.Point(8, 365)
        Me.p31.Name = "p31"
        Me.p31.Size = New System.Drawing.Size(72, 64)
        Me.p31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p31.TabIndex = 0
        Me.p31.TabStop = False
        '
        'p32
        '
        Me.p32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.p32.Location = New System.Drawing.Point(88, 365)
        Me.p32.Name = "p32"
        Me.p32.Size = New System.Drawing.Size(72, 64)
        Me.p32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.p32.TabIndex = 0
        Me.p32.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtTime)
        Me.GroupBox2.Controls.Add(Me.cmdCheck)
        Me.GroupBox2.Controls.Add(Me.pic1)
        Me.GroupBox2.Controls.Add(Me.pic2)
        Me.GroupBox2.Controls.Add(Me.pic3)
        Me.GroupBox2.Controls.Add(Me.pic4)
        Me.GroupBox2.Controls.Add(Me.pic5)
        Me.GroupBox2.Controls.Add(Me.cmdClear)
        Me.GroupBox2.Controls.Add(Me.cmdStart)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.ForestGreen
        Me.GroupBox2.Location = New System.Drawing.Point(504, 48)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(248, 304)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2- Consonants  :: Put [1] first"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Location = New System.Drawing.Point(102, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTime
        '
        Me.txtTime.BackColor = System.Drawing.SystemColors.Info
        Me.txtTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTime.Location = New System.Drawing.Point(128, 272)
        Me.txtTime.Multiline = True
        Me.txtTime.Name = "txtTime"
        Me.txtTime.ReadOnly = True
        Me.txtTime.Size = New System.Drawing.Size(104, 24)
        Me.txtTime.TabIndex = 2
        Me.txtTime.Text = ""
        Me.txtTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdCheck
        '
        Me.cmdCheck.BackColor = System.Drawing.SystemColors.ControlDark
        Me.cmdCheck.ForeColor = System.Drawing.Color.Azure
        Me.cmdCheck.Location = New System.Drawing.Point(128, 240)
        Me.cmdCheck.Name = "cmdCheck"
        Me.cmdCheck.Size = New System.Drawing.Size(104, 24)
        Me.cmdCheck.TabIndex = 1
        Me.cmdCheck.Text = "C&heck"
        '
        'pic1
        '
        Me.pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic1.Location = New System.Drawing.Point(16, 24)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(104, 88)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1.TabIndex = 0
        Me.pic1.TabStop = False
        '
        'pic2
        '
        Me.pic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic2.Location = New System.Drawing.Point(128, 24)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(104, 88)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 0
        Me.pic2.TabStop = False
        '
        'pic3
        '
        Me.pic3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic3.Location = New System.Drawing.Point(16, 117)
        Me.pic3.Name = "pic3"
        Me.pic3.Size = New System.Drawing.Size(104, 88)
        Me.pic3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic3.TabIndex = 0
        Me.pic3.TabStop = False
        '
        'pic4
        '
        Me.pic4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic4.Location = New System.Drawing.Point(128, 117)
        Me.pic4.Name = "pic4"
        Me.pic4.Size = New System.Drawing.Size(104, 88)
        Me.pic4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic4.TabIndex = 0
        Me.pic4.TabStop = False
        '
        'pic5
        '
        Me.pic5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic5.Location = New System.Drawing.Point(16, 210)
        Me.pic5.Name = "pic5"
        Me.pic5.Size = New System.Drawing.Size(104, 88)
        Me.pic5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic5.TabIndex = 0
        Me.pic5.TabStop = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.SystemColors.ControlDark
        Me.cmdClear.ForeColor = System.Drawing.Color.Azure
        Me.cmdClear.Location = New System.Drawing.Point(176, 216)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(56, 24)
        Me.cmdClear.TabIndex = 1
        Me.cmdClear.Text = "Cl&ear"
        '
        'cmdStart
        '
        Me.cmdStart.BackColor = System.Drawing.SystemColors.ControlDark
        Me.cmdStart.ForeColor = System.Drawing.Color.Azure
        Me.cmdStart.Location = New System.Drawing.Point(128, 216)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(48, 24)
        Me.cmdStart.TabIndex = 1
        Me.cmdStart.Text = "&Start"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdClose)
        Me.GroupBox3.Controls.Add(Me.txt1)
        Me.GroupBox3.Controls.Add(Me.txt2)
        Me.GroupBox3.Controls.Add(Me.txt3)
        Me.GroupBox3.Controls.Add(Me.txt7)
        Me.GroupBox3.Controls.Add(Me.txt6)
        Me.GroupBox3.Controls.Add(Me.txt5)
        Me.GroupBox3.Controls.Add(Me.txt4)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Crimson
        Me.GroupBox3.Location = New System.Drawing.Point(504, 352)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(248, 136)
        Me.GroupBox3.TabIndex = 32
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Result"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.ControlDark
        Me.cmdClose.ForeColor = System.Drawing.Color.LavenderBlush
        Me.cmdClose.Location = New System.Drawing.Point(128, 104)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(112, 23)
        Me.cmdClose.TabIndex = 1
        Me.cmdClose.Text = "&Close"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt1.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt1.Location = New System.Drawing.Point(8, 16)
        Me.txt1.Name = "txt1"
        Me.txt1.ReadOnly = True
        Me.txt1.Size = New System.Drawing.Size(112, 27)
        Me.txt1.TabIndex = 0
        Me.txt1.Text = ""
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt2.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2.Location = New System.Drawing.Point(8, 45)
        Me.txt2.Name = "txt2"
        Me.txt2.ReadOnly = True
        Me.txt2.Size = New System.Drawing.Size(112, 27)
        Me.txt2.TabIndex = 0
        Me.txt2.Text = ""
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt3.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3.Location = New System.Drawing.Point(8, 75)
        Me.txt3.Name = "txt3"
        Me.txt3.ReadOnly = True
        Me.txt3.Size = New System.Drawing.Size(112, 27)
        Me.txt3.TabIndex = 0
        Me.txt3.Text = ""
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt7.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7.Location = New System.Drawing.Point(129, 75)
        Me.txt7.Name = "txt7"
        Me.txt7.ReadOnly = True
        Me.txt7.Size = New System.Drawing.Size(112, 27)
        Me.txt7.TabIndex = 0
        Me.txt7.Text = ""
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt6.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6.Location = New System.Drawing.Point(129, 45)
        Me.txt6.Name = "txt6"
        Me.txt6.ReadOnly = True
        Me.txt6.Size = New System.Drawing.Size(112, 27)
        Me.txt6.TabIndex = 0
        Me.txt6.Text = ""
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt5.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5.Location = New System.Drawing.Point(129, 16)
        Me.txt5.Name = "txt5"
        Me.txt5.ReadOnly = True
        Me.txt5.Size = New System.Drawing.Size(112, 27)
        Me.txt5.TabIndex = 0
        Me.txt5.Text = ""
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txt4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt4.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4.Location = New System.Drawing.Point(8, 104)
        Me.txt4.Name = "txt4"
        Me.txt4.ReadOnly = True
        Me.txt4.Size = New System.Drawing.Size(112, 27)
        Me.txt4.TabIndex = 0
        Me.txt4.Text = ""
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'frmTest
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(758, 496)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblTest)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Test :: Classify the Consonants"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
