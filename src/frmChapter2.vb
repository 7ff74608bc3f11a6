' Shows one chapter of lessons from a Jet database beside the executable, keyed by the chapter
' number already in lblNum. Load opens the form-wide connection cnn, shows the chapter's title and
' description, and lists its lesson numbers in cboLesson; selecting index 0 then runs the
' selection handler. That handler reopens the shared recordset rst for the chosen lesson through
' queryLes and shows its first row with valueTobox, and the Next and Previous buttons step rst and
' call valueTobox again.
Partial Public Class frmChapter2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim cnn As New ADODB.Connection
    Dim rst As New ADODB.Recordset
    Private Sub frmChapter2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strCnn As String
        Dim strSQL As String
        Dim rsNum As New ADODB.Recordset

        strCnn = "Provider=Microsoft.Jet.OleDb.4.0; Data Source=" & Application.StartupPath & "\reankhmer.mdb"
        cnn.ConnectionString = strCnn
        cnn.Open()

        ' Each joined row is one lesson, so title and description repeat and are read from the
        ' first row only; lblNum.Text goes into the SQL unquoted, so it must hold a number.
        strSQL = "Select ch_title, ch_desc,les_num From tblChapter ch, tblLesson les Where ch.ch_id=les.ch_id and ch.ch_num=" & lblNum.Text
        rsNum.Open(strSQL, cnn, _
            ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)


        rsNum.MoveFirst()

        lblChap_hide.Text = rsNum.Fields("ch_title").Value

        txtIntro.Text = rsNum.Fields("ch_desc").Value

        lblChapter.Text = "Chapter " & lblNum.Text & ": "
        lblChapter.Text += lblChap_hide.Text

        While Not rsNum.EOF
            'Select New select in cbo
            cboLesson.Items.Add(CInt(rsNum.Fields("les_num").Value))
            rsNum.MoveNext()
        End While
        rsNum.Close()

        'Show a record for 1st Screen
        cboLesson.SelectedIndex = 0

    End Sub
    Private Sub frmChapter2_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Closing the connection also closes the recordsets still open on it.
        cnn.Close()
    End Sub
    Private Sub cboLesson_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLesson.SelectedIndexChanged
        ' A value of 1 means open; Open raises an error on an already open recordset, so rst is
        ' closed first.
        If rst.State = 1 Then
            rst.Close()
        End If
        Call queryLes()

        rst.MoveFirst()
        Call valueTobox()

    End Sub
    ''' <summary>
    ''' Each row is one sub-lesson of the lesson numbered cboLesson.Text; the static cursor allows
    ''' the MovePrevious calls in cmdPre.
    ''' </summary>
    Sub queryLes()
        Dim strSQL As String
        strSQL = "Select les_title,article,getLink,vocabulary,filename From tblLesson les, tblSubLesson sub, tblChapter ch Where les.les_id=sub.les_id and ch.ch_id=les.ch_id and ch_num=" & lblNum.Text & " and les.les_num=" & cboLesson.Text
        rst.Open(strSQL, cnn, _
            ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
    End Sub
    ''' <summary>
    ''' Copies the current row of rst into the controls, so rst must be on a row.
    ''' </summary>
    Sub valueTobox()

        lblFlash_hide.Text = rst.Fields("filename").Value

        lblLes_hide.Text = rst.Fields("les_title").Value

        lblLesson.Text = ""
        lblLesson.Text = lblLes_hide.Text
        aFlash.Movie = Application.StartupPath & "\flash\spelling\" & lblFlash_hide.Text


        txtExample.Text = rst.Fields("article").Value
        exFlash.Movie = Application.StartupPath & "\flash\spelling\" & rst.Fields("getLink").Value


        txtVocabulary.Text = rst.Fields("vocabulary").Value

    End Sub
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Stepping past the last row is undone, so rst stays on the last sub-lesson.
        rst.MoveNext()
        If rst.EOF Then
            rst.MovePrevious()
        End If

        Call valueTobox()
    End Sub

    Private Sub cmdPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPre.Click

        ' Mirror of cmdNext: stepping before the first row is undone.
        rst.MovePrevious()
        If rst.BOF Then
            rst.MoveNext()
        End If

        Call valueTobox()
    End Sub

    Private Sub frmChapter2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        lblTitle.Width = Width
    End Sub

    Private Sub cmdDictionary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDictionary.Click
        Dim fDic As New frmDictionary

        ' The dictionary opens as another child of this form's MDI parent.
        fDic.MdiParent = Me.MdiParent
        fDic.Show()
    End Sub
End Class
