Partial Class frmDictionary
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
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lstWord As System.Windows.Forms.ListBox
    Friend WithEvents lblMeaning As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lstWord = New System.Windows.Forms.ListBox()
        Me.lblMeaning = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SuspendLayout()
        '
        'txtSearch
        '
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSearch.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(8, 16)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(152, 31)
        Me.txtSearch.TabIndex = 0
        Me.txtSearch.Text = ""
        '
        'lstWord
        '
        Me.lstWord.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstWord.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstWord.ForeColor = System.Drawing.Color.Blue
        Me.lstWord.ItemHeight = 24
        Me.lstWord.Location = New System.Drawing.Point(8, 48)
        Me.lstWord.Name = "lstWord"
        Me.lstWord.Size = New System.Drawing.Size(152, 290)
        Me.lstWord.TabIndex = 1
        '
        'lblMeaning
        '
        Me.lblMeaning.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblMeaning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMeaning.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeaning.ForeColor = System.Drawing.Color.Green
        Me.lblMeaning.Location = New System.Drawing.Point(168, 48)
        Me.lblMeaning.Multiline = True
        Me.lblMeaning.Name = "lblMeaning"
        Me.lblMeaning.ReadOnly = True
        Me.lblMeaning.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblMeaning.Size = New System.Drawing.Size(352, 296)
        Me.lblMeaning.TabIndex = 2
        Me.lblMeaning.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Khmer OS System", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(488, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label1"
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.Color.SlateGray
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.cmdPrint.Location = New System.Drawing.Point(168, 16)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.TabIndex = 5
        Me.cmdPrint.Text = "&Print"
        '
        'frmDictionary
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 24)
        Me.ClientSize = New System.Drawing.Size(712, 354)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblMeaning)
        Me.Controls.Add(Me.lstWord)
        Me.Controls.Add(Me.txtSearch)
        Me.Font = New System.Drawing.Font("Khmer OS System", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmDictionary"
        Me.Text = "frmDictionary"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

End Class
