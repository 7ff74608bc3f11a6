Partial Class frmHelp
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents rtbHelp As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdbInstall As System.Windows.Forms.RadioButton
    Friend WithEvents rdbChapters As System.Windows.Forms.RadioButton
    Friend WithEvents rdbTools As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPractices As System.Windows.Forms.RadioButton
    Friend WithEvents rdbHelps As System.Windows.Forms.RadioButton
    Friend WithEvents cboSubContents As System.Windows.Forms.ComboBox
    Friend WithEvents txtIntro As System.Windows.Forms.TextBox
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblHelp = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdbInstall = New System.Windows.Forms.RadioButton
        Me.rdbChapters = New System.Windows.Forms.RadioButton
        Me.rdbTools = New System.Windows.Forms.RadioButton
        Me.rdbPractices = New System.Windows.Forms.RadioButton
        Me.rdbHelps = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cboSubContents = New System.Windows.Forms.ComboBox
        Me.txtIntro = New System.Windows.Forms.TextBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.rtbHelp = New System.Windows.Forms.RichTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHelp
        '
        Me.lblHelp.BackColor = System.Drawing.Color.SteelBlue
        Me.lblHelp.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblHelp.Location = New System.Drawing.Point(0, 0)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(728, 32)
        Me.lblHelp.TabIndex = 33
        Me.lblHelp.Text = "Application Help:"
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdbInstall)
        Me.GroupBox1.Controls.Add(Me.rdbChapters)
        Me.GroupBox1.Controls.Add(Me.rdbTools)
        Me.GroupBox1.Controls.Add(Me.rdbPractices)
        Me.GroupBox1.Controls.Add(Me.rdbHelps)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GroupBox1.Location = New System.Drawing.Point(8, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 144)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Help Contents:"
        '
        'rdbInstall
        '
        Me.rdbInstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbInstall.ForeColor = System.Drawing.Color.SteelBlue
        Me.rdbInstall.Location = New System.Drawing.Point(8, 16)
        Me.rdbInstall.Name = "rdbInstall"
        Me.rdbInstall.Size = New System.Drawing.Size(184, 24)
        Me.rdbInstall.TabIndex = 0
        Me.rdbInstall.Text = "How to install ReanKhmer"
        '
        'rdbChapters
        '
        Me.rdbChapters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbChapters.ForeColor = System.Drawing.Color.SteelBlue
        Me.rdbChapters.Location = New System.Drawing.Point(8, 40)
        Me.rdbChapters.Name = "rdbChapters"
        Me.rdbChapters.Size = New System.Drawing.Size(184, 24)
        Me.rdbChapters.TabIndex = 0
        Me.rdbChapters.Text = "Chapters"
        '
        'rdbTools
        '
        Me.rdbTools.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbTools.ForeColor = System.Drawing.Color.SteelBlue
        Me.rdbTools.Location = New System.Drawing.Point(8, 64)
        Me.rdbTools.Name = "rdbTools"
        Me.rdbTools.Size = New System.Drawing.Size(184, 24)
        Me.rdbTools.TabIndex = 0
        Me.rdbTools.Text = "Tools"
        '
        'rdbPractices
        '
        Me.rdbPractices.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbPractices.ForeColor = System.Drawing.Color.SteelBlue
        Me.rdbPractices.Location = New System.Drawing.Point(8, 88)
        Me.rdbPractices.Name = "rdbPractices"
        Me.rdbPractices.Size = New System.Drawing.Size(184, 24)
        Me.rdbPractices.TabIndex = 0
        Me.rdbPractices.Text = "Practices"
        '
        'rdbHelps
        '
        Me.rdbHelps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbHelps.ForeColor = System.Drawing.Color.SteelBlue
        Me.rdbHelps.Location = New System.Drawing.Point(8, 112)
        Me.rdbHelps.Name = "rdbHelps"
        Me.rdbHelps.Size = New System.Drawing.Size(184, 24)
        Me.rdbHelps.TabIndex = 0
        Me.rdbHelps.Text = "Helps"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboSubContents)
        Me.GroupBox2.Controls.Add(Me.txtIntro)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Crimson
        Me.GroupBox2.Location = New System.Drawing.Point(8, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 152)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sub Contents"
        '
        'cboSubContents
        '
        Me.cboSubContents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSubContents.Location = New System.Drawing.Point(8, 120)
        Me.cboSubContents.Name = "cboSubContents"
        Me.cboSubContents.Size = New System.Drawing.Size(184, 21)
        Me.cboSubContents.TabIndex = 1
        '
        'txtIntro
        '
        Me.txtIntro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIntro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntro.Location = New System.Drawing.Point(8, 16)
        Me.txtIntro.Multiline = True
        Me.txtIntro.Name = "txtIntro"
        Me.txtIntro.ReadOnly = True
        Me.txtIntro.Size = New System.Drawing.Size(184, 96)
        Me.txtIntro.TabIndex = 0
        Me.txtIntro.Text = ""
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.SlateGray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdClose.Location = New System.Drawing.Point(8, 352)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(88, 24)
        Me.cmdClose.TabIndex = 37
        Me.cmdClose.Text = "&Close"
        '
        'rtbHelp
        '
        Me.rtbHelp.AutoWordSelection = True
        Me.rtbHelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtbHelp.HideSelection = False
        Me.rtbHelp.Location = New System.Drawing.Point(216, 72)
        Me.rtbHelp.Name = "rtbHelp"
        Me.rtbHelp.ReadOnly = True
        Me.rtbHelp.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbHelp.Size = New System.Drawing.Size(504, 312)
        Me.rtbHelp.TabIndex = 38
        Me.rtbHelp.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(216, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Search:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSearch
        '
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearch.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(288, 48)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(288, 23)
        Me.txtSearch.TabIndex = 40
        Me.txtSearch.Text = ""
        '
        'cmdSearch
        '
        Me.cmdSearch.BackColor = System.Drawing.Color.SlateGray
        Me.cmdSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdSearch.Location = New System.Drawing.Point(582, 48)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(72, 23)
        Me.cmdSearch.TabIndex = 41
        Me.cmdSearch.Text = "&Search"
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.Color.SlateGray
        Me.cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdNext.Location = New System.Drawing.Point(656, 48)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(64, 23)
        Me.cmdNext.TabIndex = 41
        Me.cmdNext.Text = "&Next"
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.SlateGray
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdPrint.Location = New System.Drawing.Point(104, 352)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(80, 23)
        Me.cmdPrint.TabIndex = 42
        Me.cmdPrint.Text = "&Print"
        '
        'PrintDocument1
        '
        '
        'frmHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(726, 408)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rtbHelp)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.cmdNext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ReanKhmer :: Help"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
