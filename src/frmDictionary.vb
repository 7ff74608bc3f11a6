''' <summary>
''' Loads the words from the tblDictionary table of the Access database beside the executable into a
''' list box, and shows the selected word's meaning by scanning the table again. Typing in the
''' search box selects the first word that begins with the typed text, which in turn loads its
''' meaning. Printing sends the selected word and its meaning across as many pages as the text
''' needs. Column 1 of each row holds the word and column 2 its meaning. The shared connection is
''' opened and closed inside each handler.
''' </summary>
Public Class frmDictionary

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' These six fields hold the form's and controls' sizes as they were at load, before fixed
    ''' sizes are applied.
    ''' </summary>
    Private meW As Integer
    Dim meH As Integer
    Dim mW As Integer
    Dim mH As Integer
    Dim wW As Integer
    Dim wH As Integer

    Dim cnn As New OleDb.OleDbConnection
    Dim da As New OleDb.OleDbDataAdapter
    Dim ds As New DataSet

    Private Sub frmDictionary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cnn.ConnectionString = "Provider=Microsoft.Jet.OleDb.4.0;" & "Data Source=" & Application.StartupPath & "\reankhmer.mdb"
        cnn.Open()

        Dim cmd As New OleDb.OleDbCommand("Select * From tblDictionary", cnn)
        Dim da As OleDb.OleDbDataAdapter
        Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader

        While dr.Read
            lstWord.Items.Add(dr.GetString(1))
        End While


        dr.Close()
        cnn.Close()


        ' The connection is closed by now, so Fill opens and closes it itself while loading the
        ' table into ds as "dictionary".
        da = New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds, "dictionary")

        meW = Me.Width
        meH = Me.Height
        mW = lblMeaning.Width
        mH = lblMeaning.Height
        wW = lstWord.Width
        wH = lstWord.Height

        lstWord.Height = 415
        lblMeaning.Height = 410
        lblMeaning.Width = 500

    End Sub

    Private Sub lstWord_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstWord.SelectedIndexChanged

        cnn.Open()
        ' The connection is opened before Try, so Finally closes it even when reading or matching
        ' throws.
        Try

            Dim cmd As New OleDb.OleDbCommand("Select * From tblDictionary ", cnn)

            lblMeaning.Text = ""

            Dim dr As OleDb.OleDbDataReader = cmd.ExecuteReader
            While dr.Read
                ' Every row is read, so if a word appears twice, the meaning of the last matching
                ' row is shown; with no match the label stays empty.
                If dr.GetString(1) = lstWord.Items(lstWord.SelectedIndex) Then

                    lblMeaning.Text = dr.GetString(2)

                End If
            End While
            lstWord.TopIndex = lstWord.SelectedIndex

        Finally
            cnn.Close()
        End Try


    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

        Dim wordTocheck As String
        Dim counter As Integer

        For counter = 0 To lstWord.Items.Count - 1

            ' Label1 only serves as a holder for the item text being compared.
            Label1.Text = CType(lstWord.Items(counter), String)

            wordTocheck = Label1.Text

            ' The length check keeps Substring within the word. For example, with "ka" typed and
            ' items "kan" and "kat", index 0 matches and the loop stops. Empty text matches the
            ' first item.
            If Len(txtSearch.Text) <= Len(wordTocheck) Then
                If wordTocheck.Substring(0, Len(txtSearch.Text)) = txtSearch.Text Then
                    lstWord.TopIndex = counter
                    lstWord.SelectedIndex = counter
                    Exit For
                End If
            End If
        Next counter
    End Sub

    Private Sub frmDictionary_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim index As Integer
        ' An exact match is tried first; FindString then falls back to the first case-insensitive
        ' prefix match.
        index = lstWord.FindStringExact(txtSearch.Text)

        If index >= 0 Then
            lstWord.TopIndex = index
            lstWord.SelectedIndex = index
        Else
            index = lstWord.FindString(txtSearch.Text)
            If index >= 0 Then
                lstWord.TopIndex = index
                lstWord.SelectedIndex = index
            End If
        End If


    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Me.PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Static keeps the print position between PrintPage calls of one job, and it is reset to 0
        ' after the last page.
        Static intCurrentChar As Integer
        Dim font As New Font("Khmer OS System", 12)
        Dim strContent As String = lstWord.SelectedItem & vbTab & " : " & lblMeaning.Text

        Dim rectPrintingArea As RectangleF
        Dim intPageLines As Integer
        Dim fmt As StringFormat
        Dim intLinesFilled, intCharsFitted As Integer
        Dim marginx As Integer
        Dim marginy As Integer

        Dim w, h, temp As Integer
        With PrintDocument1.DefaultPageSettings
            h = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            w = .PaperSize.Width - .Margins.Left - .Margins.Right
            marginx = PrintDocument1.DefaultPageSettings.Margins.Left
            marginy = PrintDocument1.DefaultPageSettings.Margins.Top
        End With

        ' Width and height are swapped in landscape so the printable area follows the page's
        ' turned orientation.
        If PrintDocument1.DefaultPageSettings.Landscape Then
            temp = h
            h = w
            w = temp
        End If

        intPageLines = CType(h / font.Height, Integer)

        rectPrintingArea = New RectangleF(marginx, marginy, w, h)
        fmt = New StringFormat(StringFormatFlags.LineLimit)
        ' Mid is 1-based, hence the +1. LineLimit makes intCharsFitted count only characters on
        ' whole lines. For example, if 1200 of 1500 characters fit, the next page starts at
        ' character 1201.
        e.Graphics.MeasureString(Mid(strContent, intCurrentChar + 1), font, New SizeF(w, h), fmt, intCharsFitted, intLinesFilled)

        e.Graphics.DrawString(Mid(strContent, intCurrentChar + 1), font, Brushes.Black, rectPrintingArea, fmt)
        font.Dispose() : fmt.Dispose()
        intCurrentChar += intCharsFitted
        If intCurrentChar < strContent.Length Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            intCurrentChar = 0
        End If
    End Sub

    Private Sub lblMeaning_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMeaning.TextChanged

    End Sub
End Class
