Partial Public Class frmChapter2
    Inherits System.Windows.Forms.Form
    Friend WithEvents cboLesson As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblChapter As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdPre As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtExample As System.Windows.Forms.TextBox
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents lblChap_hide As System.Windows.Forms.Label
    Friend WithEvents txtIntro As System.Windows.Forms.TextBox
    Friend WithEvents lblLes_hide As System.Windows.Forms.Label
    Friend WithEvents lblFlash_hide As System.Windows.Forms.Label
    Friend WithEvents lblLesson As System.Windows.Forms.TextBox
    Friend WithEvents txtVocabulary As System.Windows.Forms.TextBox
    Friend WithEvents cmdDictionary As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents aFlash As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents exFlash As AxShockwaveFlashObjects.AxShockwaveFlash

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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmChapter2))
        Me.cboLesson = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblChapter = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdPre = New System.Windows.Forms.Button()
        Me.txtExample = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtIntro = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblNum = New System.Windows.Forms.Label()
        Me.lblChap_hide = New System.Windows.Forms.Label()
        Me.lblLes_hide = New System.Windows.Forms.Label()
        Me.lblFlash_hide = New System.Windows.Forms.Label()
        Me.lblLesson = New System.Windows.Forms.TextBox()
        Me.txtVocabulary = New System.Windows.Forms.TextBox()
        Me.cmdDictionary = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.aFlash = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.exFlash = New AxShockwaveFlashObjects.AxShockwaveFlash()
        CType(Me.aFlash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.exFlash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboLesson
        '
        Me.cboLesson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLesson.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLesson.Location = New System.Drawing.Point(636, 8)
        Me.cboLesson.Name = "cboLesson"
        Me.cboLesson.Size = New System.Drawing.Size(56, 22)
        Me.cboLesson.Sorted = True
        Me.cboLesson.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(580, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 23)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Lesson:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChapter
        '
        Me.lblChapter.BackColor = System.Drawing.Color.SteelBlue
        Me.lblChapter.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChapter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblChapter.Location = New System.Drawing.Point(0, 0)
        Me.lblChapter.Name = "lblChapter"
        Me.lblChapter.Size = New System.Drawing.Size(472, 32)
        Me.lblChapter.TabIndex = 26
        Me.lblChapter.Text = "Chapter 1: Chapter title"
        Me.lblChapter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(-4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(712, 40)
        Me.lblTitle.TabIndex = 25
        '
        'cmdNext
        '
        Me.cmdNext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.Location = New System.Drawing.Point(296, 56)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(24, 23)
        Me.cmdNext.TabIndex = 31
        Me.cmdNext.Text = ">"
        '
        'cmdPre
        '
        Me.cmdPre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPre.Location = New System.Drawing.Point(16, 56)
        Me.cmdPre.Name = "cmdPre"
        Me.cmdPre.Size = New System.Drawing.Size(24, 23)
        Me.cmdPre.TabIndex = 30
        Me.cmdPre.Text = "<"
        '
        'txtExample
        '
        Me.txtExample.AutoSize = False
        Me.txtExample.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtExample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtExample.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExample.Location = New System.Drawing.Point(328, 80)
        Me.txtExample.Multiline = True
        Me.txtExample.Name = "txtExample"
        Me.txtExample.ReadOnly = True
        Me.txtExample.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtExample.Size = New System.Drawing.Size(360, 112)
        Me.txtExample.TabIndex = 34
        Me.txtExample.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(328, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Example:"
        '
        'txtIntro
        '
        Me.txtIntro.AutoSize = False
        Me.txtIntro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtIntro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIntro.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntro.Location = New System.Drawing.Point(16, 352)
        Me.txtIntro.Multiline = True
        Me.txtIntro.Name = "txtIntro"
        Me.txtIntro.ReadOnly = True
        Me.txtIntro.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIntro.Size = New System.Drawing.Size(672, 100)
        Me.txtIntro.TabIndex = 37
        Me.txtIntro.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 336)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Introduction"
        '
        'lblNum
        '
        Me.lblNum.ForeColor = System.Drawing.SystemColors.Control
        Me.lblNum.Location = New System.Drawing.Point(256, 320)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(48, 23)
        Me.lblNum.TabIndex = 38
        Me.lblNum.Text = "2"
        '
        'lblChap_hide
        '
        Me.lblChap_hide.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChap_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblChap_hide.Location = New System.Drawing.Point(312, 320)
        Me.lblChap_hide.Name = "lblChap_hide"
        Me.lblChap_hide.Size = New System.Drawing.Size(32, 16)
        Me.lblChap_hide.TabIndex = 39
        Me.lblChap_hide.Text = "chapter"
        '
        'lblLes_hide
        '
        Me.lblLes_hide.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLes_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblLes_hide.Location = New System.Drawing.Point(360, 320)
        Me.lblLes_hide.Name = "lblLes_hide"
        Me.lblLes_hide.Size = New System.Drawing.Size(32, 16)
        Me.lblLes_hide.TabIndex = 40
        Me.lblLes_hide.Text = "Lesson"
        '
        'lblFlash_hide
        '
        Me.lblFlash_hide.ForeColor = System.Drawing.SystemColors.Control
        Me.lblFlash_hide.Location = New System.Drawing.Point(400, 320)
        Me.lblFlash_hide.Name = "lblFlash_hide"
        Me.lblFlash_hide.Size = New System.Drawing.Size(40, 16)
        Me.lblFlash_hide.TabIndex = 41
        Me.lblFlash_hide.Text = "kor.swf"
        '
        'lblLesson
        '
        Me.lblLesson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLesson.Location = New System.Drawing.Point(40, 52)
        Me.lblLesson.Name = "lblLesson"
        Me.lblLesson.ReadOnly = True
        Me.lblLesson.Size = New System.Drawing.Size(256, 31)
        Me.lblLesson.TabIndex = 42
        Me.lblLesson.Text = ""
        Me.lblLesson.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVocabulary
        '
        Me.txtVocabulary.AutoSize = False
        Me.txtVocabulary.BackColor = System.Drawing.SystemColors.Control
        Me.txtVocabulary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVocabulary.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVocabulary.Location = New System.Drawing.Point(328, 232)
        Me.txtVocabulary.Multiline = True
        Me.txtVocabulary.Name = "txtVocabulary"
        Me.txtVocabulary.ReadOnly = True
        Me.txtVocabulary.Size = New System.Drawing.Size(296, 80)
        Me.txtVocabulary.TabIndex = 34
        Me.txtVocabulary.Text = ""
        '
        'cmdDictionary
        '
        Me.cmdDictionary.BackColor = System.Drawing.Color.SlateGray
        Me.cmdDictionary.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDictionary.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDictionary.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdDictionary.Location = New System.Drawing.Point(328, 203)
        Me.cmdDictionary.Name = "cmdDictionary"
        Me.cmdDictionary.Size = New System.Drawing.Size(296, 24)
        Me.cmdDictionary.TabIndex = 43
        Me.cmdDictionary.Text = "Check &Vocabularies below in Dictionary"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(632, 208)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 50)
        Me.PictureBox1.TabIndex = 44
        Me.PictureBox1.TabStop = False
        '
        'aFlash
        '
        Me.aFlash.Enabled = True
        Me.aFlash.Location = New System.Drawing.Point(16, 88)
        Me.aFlash.Name = "aFlash"
        Me.aFlash.OcxState = CType(resources.GetObject("aFlash.OcxState"), System.Windows.Forms.AxHost.State)
        Me.aFlash.Size = New System.Drawing.Size(304, 224)
        Me.aFlash.TabIndex = 45
        '
        'exFlash
        '
        Me.exFlash.AccessibleRole = System.Windows.Forms.AccessibleRole.Sound
        Me.exFlash.Enabled = True
        Me.exFlash.Location = New System.Drawing.Point(635, 212)
        Me.exFlash.Name = "exFlash"
        Me.exFlash.OcxState = CType(resources.GetObject("exFlash.OcxState"), System.Windows.Forms.AxHost.State)
        Me.exFlash.Size = New System.Drawing.Size(51, 42)
        Me.exFlash.TabIndex = 46
        '
        'frmChapter2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 24)
        Me.ClientSize = New System.Drawing.Size(704, 482)
        Me.Controls.Add(Me.exFlash)
        Me.Controls.Add(Me.aFlash)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdDictionary)
        Me.Controls.Add(Me.lblLesson)
        Me.Controls.Add(Me.lblFlash_hide)
        Me.Controls.Add(Me.lblLes_hide)
        Me.Controls.Add(Me.lblChap_hide)
        Me.Controls.Add(Me.lblNum)
        Me.Controls.Add(Me.txtIntro)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtExample)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdPre)
        Me.Controls.Add(Me.cboLesson)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblChapter)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtVocabulary)
        Me.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmChapter2"
        Me.Text = "frmChapter2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.aFlash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.exFlash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
