' Shows one chapter's lessons from an Access database. Load opens the shared connection, fills the
' lesson combo box from the chapter number in lblNum and selects the first entry. Each lesson
' choice then reopens two recordsets: rst for the conversation lines and rst_t for the test rows.
' Conversation lines are shown two at a time with pictures and mp3 files played through MCI. The
' test builds a sentence from three clickable answer boxes, gathering their check tags in
' test_check and the running total in getScore; every handler that moves through rst or rst_t
' assumes a lesson has already been chosen.
Imports System.Runtime.InteropServices
Public Class frmChapter5
    '*************
    'The lesson recordsets stay open while their lesson is shown; the others are closed once read,
    'and the connection closes with the form
    '*************
    'Declare system to complie and config file and use program file
    Private Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" _
    (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer

    ''' <summary>
    ''' pSound and stopSound send MCI command strings through this call with an empty return buffer
    ''' (length 0), so any reply text is discarded.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" _
    Alias "mciSendStringA" _
    (ByVal lpstrCommand As String, _
    ByVal lpstrReturnString As String, _
    ByVal uReturnLength As Integer, _
    ByVal hwndCallback As IntPtr) As Integer

    Const SND_LOOP = 8
    ''' <summary>
    ''' playSound passes this flag so sndPlaySound returns at once instead of blocking until the
    ''' sound ends.
    ''' </summary>
    Const SND_ASYNC = 1
    ''' <summary>
    ''' Opened in Load and closed in Closed; every recordset in the form runs on it.
    ''' </summary>
    Dim cnn As New ADODB.Connection
    ''' <summary>
    ''' Conversation rows of the current lesson; conInBox, cmdNext and cmdReload share its cursor
    ''' position.
    ''' </summary>
    Dim rst As New ADODB.Recordset
    ''' <summary>
    ''' Test rows of the current lesson; getTest_in2box reads three consecutive rows per question,
    ''' and cmdNextTest and cmdReloadTest move the same cursor.
    ''' </summary>
    Dim rst_t As New ADODB.Recordset
    ''' <summary>
    ''' test_check holds the check tags of the clicked answers in click order; only the exact string
    ''' "123" earns points.
    ''' </summary>
    Dim getIntro, sound1, sound2, test_check As String
    ''' <summary>
    ''' clickNum counts answers added to the sentence (at most 3); getScore is changed only by
    ''' cmdNextTest and cmdReloadTest and is not reset when the lesson changes.
    ''' </summary>
    Dim num_quest, clickNum, getScore As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub playSound(ByVal filename As String)
        Dim lngret As Long
        lngret = sndPlaySound(filename, SND_ASYNC)
    End Sub
    Private Sub pSound(ByVal filename As String)
        Dim lngret As Long
        Dim strCommand As String
        Dim strReturnString As String
        ' The quotes keep a path containing spaces as a single MCI argument.
        strCommand = "PLAY """ & filename & """"
        strReturnString = "0"
        lngret = mciSendString(strCommand, strReturnString, 0, 0)
    End Sub
    Private Sub stopSound(ByVal filename As String)
        Dim lngret As Long
        Dim strCommand As String
        Dim strReturnString As String
        ' Uses the same quoted path that pSound played, so STOP addresses that sound.
        strCommand = "STOP """ & filename & """"
        strReturnString = "0"
        lngret = mciSendString(strCommand, strReturnString, 0, 0)
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub frmChapter5_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Closing the connection also closes the recordsets still open on it.
        cnn.Close()
    End Sub

    Private Sub frmChapter5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sCn As String
        Dim rst_c As New ADODB.Recordset
        sCn = "Provider=Microsoft.Jet.OleDb.4.0; Data Source=" & Windows.Forms.Application.StartupPath & "\reankhmer.mdb"
        cnn.ConnectionString = sCn
        cnn.Open()
        ' Returns one row per lesson of the chapter, each repeating the chapter title; CInt fails
        ' if lblNum does not hold a number.
        Dim sSql_c As String = "Select ch_title, ch_desc,les_num From tblChapter ch, tblLesson les Where ch.ch_id=les.ch_id and ch.ch_num=" & CInt(Me.lblNum.Text)
        rst_c.Open(sSql_c, cnn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        ' A chapter with no lessons leaves the recordset empty, and ADO raises an error on
        ' MoveFirst.
        rst_c.MoveFirst()
        'get title to put in the label
        lblChap_hide.Text = CStr(rst_c.Fields("ch_title").Value)
        lblChapter.Text = "Chapter " & lblNum.Text & ": "
        lblChapter.Text &= lblChap_hide.Text
        'sent the lesson number to combo box
        While Not rst_c.EOF
            cboLesson.Items.Add(CInt(rst_c.Fields("les_num").Value))
            rst_c.MoveNext()
        End While
        rst_c.Close()
        ' Setting the index raises SelectedIndexChanged, which loads the first lesson, so this
        ' must come after cnn.Open.
        cboLesson.SelectedIndex = 0
        ' Starts with an empty sentence; the test box stays disabled until cmdEnable turns it on.
        test_check = "" : clickNum = 0
        grbTest.Enabled = False
    End Sub
    Private Sub cboLesson_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLesson.SelectedIndexChanged
        ' A State of 1 means the recordset is open, and Open fails on an open recordset, so each
        ' lesson change closes the previous one first.
        If rst.State = 1 Then
            rst.Close()
        End If
        queryLes()
        ' valueTobox reads the lesson fields from the first row, then conInBox starts consuming
        ' conversation rows from that same row.
        rst.MoveFirst()
        valueTobox()
        If rst_t.State = 1 Then
            rst_t.Close()
        End If
        queryLes_test()
        rst_t.MoveFirst()
        getTest_in2box()
    End Sub

    Public Sub queryLes()
        ' Gives one row per conversation line, with the lesson-level fields (title, article, link,
        ' vocabulary) repeated on each row.
        Dim sSql As String = "Select les_title,article,getLink,vocabulary,filename,desc,getSound From tblLesson les, tblSubLesson sub, tblChapter ch Where les.les_id=sub.les_id and ch.ch_id=les.ch_id and ch_num=" & CInt(Me.lblNum.Text) & " and les.les_num=" & CInt(cboLesson.Text)
        rst.Open(sSql, cnn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
    End Sub
    Public Sub valueTobox()
        lblLes_hide.Text = CStr(rst.Fields("les_title").Value)
        txtLesTitle.Text = ""
        txtLesTitle.Text = lblLes_hide.Text
        ' Disposes the old picture before loading a new one so its file and resources are
        ' released.
        If picLes.Image IsNot Nothing Then picLes.Image.Dispose()
        picLes.Image = Image.FromFile(Windows.Forms.Application.StartupPath & "/images/conversation/" & CStr(rst.Fields("getLink").Value))
        getIntro = CStr(rst.Fields("article").Value)
        txtVocabulary.Text = rst.Fields("vocabulary").Value
        conInBox()
    End Sub
    ''' <summary>
    ''' Fills slot 1 from the current row, advances, and fills slot 2 from the next row if there is
    ''' one, leaving the cursor on the last row shown. With rows A, B, C, a call at A shows A and B;
    ''' Next moves to C and shows C, then reaches EOF, so slot 2 still shows B along with sound2.
    ''' </summary>
    Public Sub conInBox()
        If Not rst.EOF Then
            If pic_con1.Image IsNot Nothing Then pic_con1.Image.Dispose()
            pic_con1.Image = Image.FromFile(Windows.Forms.Application.StartupPath & "/images/conversation/" & CStr(rst.Fields("filename").Value))
            txtCon1.Text = CStr(rst.Fields("desc").Value)
            ' The sound path is the getSound value plus ".mp3" in the conversation folder under
            ' the startup path.
            sound1 = Application.StartupPath & "\conversation\" & CStr(rst.Fields("getSound").Value) & ".mp3"
            rst.MoveNext()
            If Not rst.EOF Then
                If pic_con2.Image IsNot Nothing Then pic_con2.Image.Dispose()
                pic_con2.Image = Image.FromFile(Windows.Forms.Application.StartupPath & "/images/conversation/" & CStr(rst.Fields("filename").Value))
                txtCon2.Text = CStr(rst.Fields("desc").Value)
                sound2 = Application.StartupPath & "\conversation\" & CStr(rst.Fields("getSound").Value) & ".mp3"
            End If
        End If
    End Sub

    Public Sub queryLes_test()
        Dim rst_q As New ADODB.Recordset
        ' Rows are ordered by rang, then test_res_id, which sets the order of questions and
        ' answers; both test queries filter on chapter 5 directly instead of using lblNum.
        Dim sTest As String = "Select question,answer,check From tblLesson les, tblChapter ch, tblTest ts, tblTest_res trs Where ch.ch_id=les.ch_id and ch_num=5 and les.les_id=ts.les_id and ts.test_id=trs.test_id and les.les_num=" & CInt(Me.cboLesson.Text) & " ORDER BY rang, test_res_id"
        'this is for select number quest in this chapter
        Dim sQuest As String = "Select count(test_id) as allQ From tblLesson les, tblChapter ch, tblTest ts Where ch.ch_id=les.ch_id and ch_num=5 and les.les_id=ts.les_id and les.les_num=" & CInt(cboLesson.Text)

        rst_t.Open(sTest, cnn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        If rst_q.State = 1 Then : rst_q.Close() : End If
        rst_q.Open(sQuest, cnn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        ' Stores the count of test questions for the chosen lesson.
        num_quest = rst_q.Fields("allQ").Value
        rst_q.Close()
    End Sub
    ''' <summary>
    ''' Takes the question from the current row and the three answers from it and the next two rows.
    ''' When rows run out, MovePrevious steps back so the last row fills the remaining boxes. The
    ''' cursor is left on the third row, so with six rows the first question uses rows 1–3, the next
    ''' MoveNext reaches row 4, and after row 6 it reaches EOF.
    ''' </summary>
    Private Sub getTest_in2box()
        If Not rst_t.EOF Then
            lblQuestion.Text = CStr(rst_t.Fields("question").Value)
            txtTest1.Text = CStr(rst_t.Fields("answer").Value)
            txtTest1.Tag = CStr(rst_t.Fields("check").Value)
            rst_t.MoveNext()
            If rst_t.EOF Then
                rst_t.MovePrevious()
            End If
            txtTest2.Text = CStr(rst_t.Fields("answer").Value)
            txtTest2.Tag = CStr(rst_t.Fields("check").Value)
            rst_t.MoveNext()
            If rst_t.EOF Then
                rst_t.MovePrevious()
            End If
            txtTest3.Text = CStr(rst_t.Fields("answer").Value)
            txtTest3.Tag = CStr(rst_t.Fields("check").Value)
        Else
            ' Reached when cmdNextTest has moved the cursor past the last row.
            MsgBox("You have finish the test. Click RESULT Button to see the result. Click RELOAD Button to start doing the test again.", MsgBoxStyle.Information, "Test Finished")
        End If
    End Sub
    Private Sub frmChapter5_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        lblTitle.Width = Me.Width
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Moves past the row shown in slot 2 so the next pair starts fresh; once conInBox has
        ' stepped to EOF, the next click only shows the message.
        If Not rst.EOF Then
            rst.MoveNext()
            conInBox()
        Else
            MsgBox("The conversation already finish, choose another lesson to learn.", MsgBoxStyle.Information, "End of Conversation")
        End If
    End Sub

    Private Sub cmdReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReload.Click
        ' Only replays the conversation; the lesson title, picture and vocabulary set by
        ' valueTobox are not read again.
        rst.MoveFirst()
        conInBox()
    End Sub

    Private Sub pic_con1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_con1.Click
        ' Stops the other speaker's sound so the two lines do not overlap.
        stopSound(sound2)
        pSound(sound1)
    End Sub

    Private Sub pic_con2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_con2.Click
        stopSound(sound1)
        pSound(sound2)
    End Sub

    ''' <summary>
    ''' Adds this box's text to the sentence and its tag to test_check; the same box can be clicked
    ''' several times, adding its tag each time.
    ''' </summary>
    Private Sub txtTest1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTest1.Click
        If clickNum = 3 Then
            MsgBox("You already fill the sentence, to refill click Answer box to clear.", MsgBoxStyle.Information, "Can't Click")
        Else
            txtAnswer.Text &= txtTest1.Text & " "
            test_check &= txtTest1.Tag
            clickNum += 1
        End If
    End Sub

    Private Sub txtTest2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTest2.Click
        If clickNum = 3 Then
            MsgBox("You already fill the sentence, to refill click Answer box to clear.", MsgBoxStyle.Information, "Can't Click")
        Else
            txtAnswer.Text &= txtTest2.Text & " "
            test_check &= txtTest2.Tag
            clickNum += 1
        End If

    End Sub

    Private Sub txtTest3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTest3.Click
        If clickNum = 3 Then
            MsgBox("You already fill the sentence, to refill click Answer box to clear.", MsgBoxStyle.Information, "Can't Click")
        Else
            txtAnswer.Text &= txtTest3.Text & " "
            test_check &= txtTest3.Tag
            clickNum += 1
        End If
    End Sub

    ''' <summary>
    ''' Clears the sentence, the click count and the collected tags together, so the three stay
    ''' consistent.
    ''' </summary>
    Private Sub txtAnswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnswer.Click
        txtAnswer.Text = ""
        clickNum = 0 : test_check = ""
    End Sub

    Private Sub cmdNextTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNextTest.Click
        ' Only the exact order 1, 2, 3 scores; clicking boxes tagged 2, 1, 3 gives "213" and adds
        ' nothing.
        If test_check = "123" Then
            getScore += 3
        End If
        ' Reuses the clear handler so the next question starts with an empty sentence.
        txtAnswer_Click(sender, e)
        If Not rst_t.EOF Then
            rst_t.MoveNext()
            getTest_in2box()
        Else
            MsgBox("Please click Reload to re-do or click Result to see the result. You can click Disable Test Button to see the conversation article.", MsgBoxStyle.Information, "End of Test")
        End If
    End Sub

    Private Sub cmdReloadTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReloadTest.Click
        Dim intMsg As Integer
        ' MsgBox returns a MsgBoxResult, which is compared with No below.
        intMsg = MsgBox("If you reload your score will cut 10 if your total score greater than 10, do you want to do?", MsgBoxStyle.YesNo, "Confirm")

        If intMsg = MsgBoxResult.No Then
            Exit Sub
        End If
        ' Empties a half-filled answer, as Next does.
        txtAnswer_Click(sender, e)
        rst_t.MoveFirst()
        getTest_in2box()
        ' The deduction applies only above 10: a score of 15 becomes 5, while 10 stays 10.
        If getScore > 10 Then
            getScore -= 10
        End If
    End Sub

    Private Sub cmdResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResult.Click
        Dim gRank As String
        ' The limits are strict, so a score of exactly 90 is ranked "Very Good".
        If getScore > 90 Then
            gRank = "Excellenct"
        ElseIf getScore > 80 Then
            gRank = "Very Good"
        ElseIf getScore > 70 Then
            gRank = "Good"
        ElseIf getScore > 60 Then
            gRank = "Fair"
        ElseIf getScore > 50 Then
            gRank = "Medium. You need to do more test."
        ElseIf getScore > 40 Then
            gRank = "Weak. You need to listen and read carefully."
        Else
            gRank = "So poor. Start the lesson again and try again. Be patient!"
        End If
        MsgBox("Your score is " & getScore & vbCrLf & gRank, MsgBoxStyle.Information, "Conversation :: Test Result")
    End Sub

    Private Sub cmdIntroduction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIntroduction.Click
        ' Opens the introduction with the lesson title and the article text that valueTobox stored
        ' in getIntro.
        Dim showForm As New frmConversationInto
        showForm.txtTitle.Text = txtLesTitle.Text
        showForm.txtIntro.Text = getIntro
        showForm.MdiParent = Me.MdiParent
        showForm.Show()
    End Sub

    Private Sub cmdEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnable.Click
        ' The button caption serves as the toggle state: enabling the test hides the conversation
        ' texts so they cannot be read during the test.
        If cmdEnable.Text = "Enable Test" Then
            cmdEnable.Text = "Disable Test"
            grbTest.Enabled = True
            txtCon1.Visible = False
            txtCon2.Visible = False
        Else
            cmdEnable.Text = "Enable Test"
            grbTest.Enabled = False
            txtCon1.Visible = True
            txtCon2.Visible = True
        End If
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        Dim showForm As New frmHelp
        showForm.MdiParent = Me.MdiParent
        showForm.rdbChapters.Checked = True
        ' Opens help with the chapter list selected and its fifth sub-entry chosen.
        showForm.cboSubContents.SelectedIndex = 4
        showForm.Show()
    End Sub

    Private Sub cmdDictionary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDictionary.Click
        Dim showForm As New frmDictionary
        showForm.MdiParent = Me.MdiParent
        ' The dictionary opens inside the same MDI parent as this form.
        showForm.txtSearch.Focus()
        showForm.Show()
    End Sub
End Class
