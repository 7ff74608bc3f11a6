' Shows the lessons of chapter 4 from a Jet database beside the program, with each lesson's
' article, vocabulary, pictures, recorded reading and a three-choice quiz. Load opens the shared
' connection and fills the lesson list. Choosing a lesson reopens two recordsets, one of the
' lesson's picture rows and one of its quiz answer rows, and resets the quiz counters. The quiz
' walks the answer recordset three rows at a time: Next scores the checked choice, and Result
' reports the totals on another form. Audio is played and stopped through MCI commands sent to
' winmm.dll.
Option Strict Off
Option Explicit On
Imports ADODB
Public Class frmChapter4
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Shared connection, opened at load and closed when the form closes; both recordsets below are
    ''' opened on it.
    ''' </summary>
    Dim cnn As New ADODB.Connection
    ''' <summary>
    ''' Picture rows of the current lesson, one per sub-lesson; the article, vocabulary and audio
    ''' path are read from its first row.
    ''' </summary>
    Dim rst As New ADODB.Recordset
    ''' <summary>
    ''' Answer rows of the current lesson's quiz, three per question in order, walked by
    ''' getTest_in2box and cmdNext_Click.
    ''' </summary>
    Dim rst_t As New ADODB.Recordset

    ''' <summary>
    ''' test_score gains 3 per correct answer, num_did counts correct answers, and num_quest holds
    ''' the lesson's question count set by queryLes_test.
    ''' </summary>
    Dim test_score, num_did, num_quest As Integer
    Dim getAllAns As String
    ''' <summary>
    ''' Counts questions answered with any choice checked, right or wrong; Result subtracts it from
    ''' num_quest to report the questions left.
    ''' </summary>
    Dim checkNum As Integer

    Private Const LOW As Integer = 3
    Private Const MEDIUM As Integer = 5
    Private Const HIGHT As Integer = 8
    Dim getSound As String
#Region "API"
    'For play wav sound file
    Private Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" _
    (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer
    Const SND_LOOP = &H8
    Const SND_ASYNC = &H1
    Private Sub playSound(ByVal filename As String)
        Dim result As Long
        result = sndPlaySound(filename, SND_ASYNC)
    End Sub

    'For Play mp3 file
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" _
   (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, _
    ByVal uReturnLength As Integer, ByVal hwndCallback As IntPtr) As Integer
    Private Sub pSound(ByVal filename As String)
        Dim i As Long

        ' The path is wrapped in double quotes so a path containing spaces stays one MCI argument;
        ' the return code is not checked.
        i = mciSendString("PLAY """ & filename & """", 0, 0, 0)
    End Sub
    Private Sub stopSound(ByVal filename As String)
        Dim i As Long

        ' Sends STOP with the same quoted path that PLAY used, so it addresses that same sound.
        i = mciSendString("STOP """ & filename & """", 0, 0, 0)
    End Sub
#End Region
    Private Sub frmChapter4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strConnection As String
        Dim rsChapter As New ADODB.Recordset
        ' The Jet 4.0 provider reads reankhmer.mdb from the program's own folder.
        strConnection = "Provider=Microsoft.Jet.OleDb.4.0; Data Source=" & Application.StartupPath & "\reankhmer.mdb"

        cnn.ConnectionString = strConnection
        cnn.Open()
        Dim strChapter As String
        ' The join gives one row per lesson of chapter 4, each repeating the chapter title.
        strChapter = "Select ch_title, ch_desc,les_num From tblChapter ch, tblLesson les Where ch.ch_id=les.ch_id and ch.ch_num=4"

        rsChapter.Open(strChapter, cnn, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
        rsChapter.MoveFirst()
        ' All rows share the title, so the first row is enough.
        lblChap_hide.Text = rsChapter.Fields("ch_title").Value
        lblChapter.Text = "Chapter 4: "
        lblChapter.Text &= lblChap_hide.Text
        While Not rsChapter.EOF
            cboLesson.Items.Add(CInt(rsChapter.Fields("les_num").Value))
            rsChapter.MoveNext()
        End While
        rsChapter.Close()
        ' Setting the first index raises SelectedIndexChanged, which loads the first lesson and
        ' its quiz.
        cboLesson.SelectedIndex = 0
    End Sub
    Public Sub queryLes()
        Dim strReading As String
        ' The lesson number passes through CInt, so the SQL receives an integer; non-numeric text
        ' throws instead.
        strReading = "Select article,getLink,vocabulary,les_title,filename,desc From tblLesson les, tblSubLesson sub, tblChapter ch Where les.les_id=sub.les_id and ch.ch_id=les.ch_id and ch_num=4 and les.les_num=" & CInt(cboLesson.Text)
        rst.Open(strReading, cnn, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockOptimistic)
    End Sub
    Public Sub queryLes_test()
        Dim rs As New ADODB.Recordset
        Dim strTest As String
        Dim strAll As String
        ' Ordering by rang then test_res_id keeps each question's three answers together in a
        ' fixed order, which getTest_in2box depends on.
        strTest = "Select question,answer,check From tblLesson les, tblChapter ch, tblTest ts, tblTest_res trs Where ch.ch_id=les.ch_id and ch_num=4 and les.les_id=ts.les_id and ts.test_id=trs.test_id and les.les_num=" & CInt(cboLesson.Text) & " ORDER BY rang, test_res_id"
        strAll = "Select count(test_id) as allQ From tblLesson les, tblChapter ch, tblTest ts Where ch.ch_id=les.ch_id and ch_num=4 and les.les_id=ts.les_id and les.les_num=" & CInt(cboLesson.Text)
        rst_t.Open(strTest, cnn, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockOptimistic)
        If rs.State = 1 Then rs.Close()
        rs.Open(strAll, cnn, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockOptimistic)
        ' This counts tblTest rows, that is questions, not answer rows.
        num_quest = rs.Fields("allQ").Value
        rs.Close()
    End Sub
    Private Sub cboLesson_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLesson.SelectedIndexChanged
        ' State 1 means open; ADO will not open a recordset that is already open, so both are
        ' closed before the queries run again.
        If rst.State = 1 Then rst.Close()
        If rst_t.State = 1 Then rst_t.Close()
        Call queryLes()
        rst.MoveFirst()
        Call valueTobox()
        ' A new lesson starts its exercise afresh.
        txtScore.Text = 0 : test_score = 0 : num_did = 0 : checkNum = 0 : getAllAns = ""
        Call queryLes_test()
        rst_t.MoveFirst()
        Call getTest_in2box()
    End Sub
    Public Sub valueTobox()
        lblImg_hide.Text = rst.Fields("filename").Value
        lblLes_hide.Text = rst.Fields("les_title").Value
        lblLesson.Text = ""
        lblLesson.Text = lblLes_hide.Text
        picArticle.Image = System.Drawing.Image.FromFile(Application.StartupPath & "/images/" & lblImg_hide.Text)
        txtPicDesc.Text = rst.Fields("desc").Value
        ' Audio path used by Read and Stop, built from the current row's getLink.
        getSound = Application.StartupPath & "\reading\" & rst.Fields("getLink").Value & ".mp3"
        txtVocabulary.Text = rst.Fields("vocabulary").Value
        txtArticle.Text = vbCrLf & rst.Fields("article").Value
    End Sub
    ''' <summary>
    ''' Shows the question at the cursor and fills the three choices from that row and the next two,
    ''' keeping each row's check flag in its radio button's Tag. The cursor is left on the third
    ''' row, and cmdNext_Click moves one more to reach the next question. Example: rows 1 to 3 are
    ''' question A, so afterwards the cursor sits on row 3 and Next lands on row 4, the first of
    ''' question B. At EOF the finished message is shown instead.
    ''' </summary>
    Private Sub getTest_in2box()
        If Not rst_t.EOF Then
            txtQuest.Text = rst_t.Fields("question").Value
            rdo_txt1.Text = rst_t.Fields("answer").Value
            rdoAns1.Tag = CStr(rst_t.Fields("check").Value)
            rst_t.MoveNext()
            ' If fewer than three rows remain, stepping back repeats the last answer rather than
            ' reading past the end.
            If rst_t.EOF Then rst_t.MovePrevious()
            rdo_txt2.Text = rst_t.Fields("answer").Value
            rdoAns2.Tag = CStr(rst_t.Fields("check").Value)
            rst_t.MoveNext()
            If rst_t.EOF Then rst_t.MovePrevious()
            rdo_txt3.Text = rst_t.Fields("answer").Value
            rdoAns3.Tag = CStr(rst_t.Fields("check").Value)
        Else

            MsgBox("You have finish the test. Click RESULT Button to see the result. Click RELOAD Button to start doing the test again.", MsgBoxStyle.Information, "Test Finished")

        End If
    End Sub
#Region "move picture"
    Private Sub cmdPicNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicNext.Click
        ' Moving past the last picture steps back, so the last one stays shown.
        rst.MoveNext()
        If rst.EOF Then rst.MovePrevious()
        picArticle.Image = System.Drawing.Image.FromFile(Application.StartupPath & "/images/" & rst.Fields("filename").Value)
        txtPicDesc.Text = rst.Fields("desc").Value
    End Sub

    Private Sub cmdPicPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicPre.Click
        ' Before the first picture, stepping forward again keeps the first one shown; the static
        ' cursor allows moving backwards.
        rst.MovePrevious()

        If rst.BOF Then rst.MoveNext()

        picArticle.Image = System.Drawing.Image.FromFile(Application.StartupPath & "/images/" & rst.Fields("filename").Value)
        txtPicDesc.Text = rst.Fields("desc").Value
    End Sub
#End Region
#Region "exercise"
    ''' <summary>
    ''' A checked choice whose Tag is 1 is correct, worth 3 points, counted in num_did and added to
    ''' the answer list. Any checked choice counts in checkNum, while with none checked the question
    ''' is passed over uncounted. With Option Strict Off, the string Tag is compared with 1 by
    ''' conversion.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        If rdoAns1.Checked Then
            If rdoAns1.Tag = 1 Then
                test_score = test_score + 3
                num_did = num_did + 1
                getAllAns &= txtQuest.Text & vbTab & "(" & rdo_txt1.Text & ")" & vbCrLf
            End If
            checkNum = checkNum + 1
        End If
        If rdoAns2.Checked Then
            If rdoAns2.Tag = 1 Then
                test_score = test_score + 3
                num_did = num_did + 1
                getAllAns &= txtQuest.Text & vbTab & "(" & rdo_txt2.Text & ")" & vbCrLf
            End If
            checkNum = checkNum + 1
        End If
        If rdoAns3.Checked Then
            If rdoAns3.Tag = 1 Then
                test_score = test_score + 3
                num_did = num_did + 1
                getAllAns &= txtQuest.Text & vbTab & "(" & rdo_txt3.Text & ")" & vbCrLf
            End If
            checkNum = checkNum + 1
        End If
        txtScore.Text = test_score
        ' Steps off the third answer row onto the next question's first row; at EOF getTest_in2box
        ' shows the finished message.
        If Not rst_t.EOF Then rst_t.MoveNext()
        ' Unchecks every choice so the previous pick does not carry over to the next question.
        Call rdoRelease(False)
        Call getTest_in2box()
    End Sub
    Private Sub cmdReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReload.Click
        ' Clears the score, counters and answer list and restarts from the first question.
        txtScore.Text = 0
        test_score = 0
        num_did = 0
        checkNum = 0
        getAllAns = ""
        ' Rewinding to the first answer row puts the quiz back on question one.
        rst_t.MoveFirst()
        Call rdoRelease(False)
        Call getTest_in2box()
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub frmChapter4_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Closing the connection also closes the recordsets still open on it.
        cnn.Close()
    End Sub
    Private Sub cmdDictionary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDictionary.Click
        ' Each click opens a new dictionary form as a child of the same MDI parent as this form.
        Dim frmNewDic As New frmDictionary
        frmNewDic.MdiParent = Me.MdiParent
        frmNewDic.txtSearch.Focus()
        frmNewDic.Show()
    End Sub
    Private Sub rdoRelease(ByVal t As Boolean)
        rdoAns1.Checked = t
        rdoAns2.Checked = t
        rdoAns3.Checked = t
    End Sub
    Private Sub cmdResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResult.Click
        Dim frmResult As New frmTestResult
        frmResult.lblScore.Text = txtScore.Text
        ' For example, 4 correct answers out of 10 questions shows 4/10.
        frmResult.lblAns.Text = num_did & "/" & num_quest & " correct answer."
        If checkNum > 0 Then
            frmResult.txtResult.Text = getAllAns
            Dim leftD As Integer
            ' Example: 10 questions with 7 answered reports 3 as not done.
            leftD = num_quest - checkNum
            If leftD > 0 Then
                frmResult.txtResult.Text &= vbCrLf & "You still have " & leftD & " question(s) not done!"
            End If
        Else
            frmResult.txtResult.Text = "You must do the test by choosing a choice!"
        End If
        frmResult.Show()
    End Sub
#End Region
    Private Sub frmChapter4_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Keeps the title label as wide as the form.
        Me.lblTitle.Width = Me.Width
    End Sub
#Region "reading"
    Private Sub cmdRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRead.Click
        ' Plays the mp3 whose path valueTobox built from getLink.
        pSound(getSound)
    End Sub
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        stopSound(getSound)
    End Sub
#End Region
End Class
