' Runs a timed typing game. On load it opens an Access database through ADO, reads words or
' phrases, and shows six random entries beside six random pictures. Every change in the typing box
' is checked against all six entries. A finished match colors the entry and adds that slot's Tag
' points to its score box, and a per-slot flag stops it from scoring again. generateRand fills the
' shared arrays getRand, numWord and wordRand, which putPicture and putWord then read, so it must
' run before them. Timer1 drives the min and sec fields and locks typing at two minutes, and the
' Stop button sums the six scores and shows a rated result in a new frmGameResult.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Typing stays disabled until Play is pressed. The recordset opened here is reread by every
    ''' later generateRand call, so it must be open before the first draw.
    ''' </summary>
    Private Sub frmGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtTyping.Focus()
        txtTyping.Select(0, Len(txtTyping.Text))
        isType_all(False)
        cmdStop.Text = "&Play"
        txtTyping.Enabled = False
        'connect database
        cnn.ConnectionString = "Provider=Microsoft.Jet.OleDb.4.0; Data Source=" & Application.StartupPath & "\reankhmer.mdb"
        Dim sql As String
        ' lblType.Text is compared with the number 1. A label reading 1 selects single words from
        ' tblDictionary; anything else selects phrases. The score boxes start at 0 for words and 2
        ' for phrases.
        If lblType.Text = 1 Then
            sql = "SELECT word FROM tblDictionary"
            tn_txt_text("0")
        Else
            sql = "SELECT phrase FROM tblPhrase"
            tn_txt_text("2")
        End If
        cnn.Open()
        ' A static cursor is used because generateRand relies on RecordCount to bound its random
        ' record indices and on MoveFirst to rewind the recordset.
        rs_g.Open(sql, cnn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)

        ' Order matters here: generateRand fills getRand and wordRand, which putPicture and
        ' putWord then read.
        generateRand()
        putPicture()
        putWord()

        sec = 0
        min = 0
        txtTime.Text = "00:00"
    End Sub
    ''' <summary>
    ''' Resets all six score boxes to the starting value used at load, 0 for words and 2 for
    ''' phrases. cmdStop_Click calls it when a new round begins after time ran out.
    ''' </summary>
    Public Sub firstScore()
        If lblType.Text = 1 Then
            Call tn_txt_text("0")
        Else
            Call tn_txt_text("2")
        End If
    End Sub
    ''' <summary>
    ''' Sets the six per-slot done flags one by one. A flag set to True makes txtTyping_TextChanged
    ''' skip that slot entirely.
    ''' </summary>
    Public Sub isType(ByVal t1 As Boolean, ByVal t2 As Boolean, ByVal t3 As Boolean, ByVal t4 As Boolean, ByVal t5 As Boolean, ByVal t6 As Boolean)
        isType1 = t1
        isType2 = t2
        isType3 = t3
        isType4 = t4
        isType5 = t5
        isType6 = t6
    End Sub
    Public Sub isType_all(ByVal t As Boolean)
        isType1 = t
        isType2 = t
        isType3 = t
        isType4 = t
        isType5 = t
        isType6 = t
    End Sub
    ''' <summary>
    ''' Writes the same text into all six score boxes.
    ''' </summary>
    Public Sub tn_txt_text(ByVal s As String)
        tn_txt1.Text = s
        tn_txt2.Text = s
        tn_txt3.Text = s
        tn_txt4.Text = s
        tn_txt5.Text = s
        tn_txt6.Text = s
    End Sub
    ''' <summary>
    ''' Runs the same three-way test for each of the six slots, comparing the typed length with the
    ''' untrimmed entry length. If the typed text is shorter, the entry turns red while the typed
    ''' text is a prefix of the trimmed entry, and black otherwise. If the lengths are equal and the
    ''' text matches, the entry gets a light blue background, the slot's Tag value is added to its
    ''' score box, and its done flag is set. If the typed text is longer, the colors reset. For
    ''' example, with entry cat, typing ca turns it red, and typing cat turns it blue and adds its
    ''' points.
    ''' </summary>
    Private Sub txtTyping_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTyping.TextChanged
        Dim score, getS As Integer
        Dim w As String
        If Len(txtTyping.Text) < Len(txt1.Text) And isType1 = False Then
            w = Trim(txt1.Text)
            ' An empty typing box matches every entry, since both sides are empty strings.
            ' Clearing the box therefore turns all unfinished entries red.
            If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then
                txt1.ForeColor = Color.Red
            Else
                txt1.ForeColor = Color.Black
            End If
        Else
            If Len(txtTyping.Text) = Len(txt1.Text) And isType1 = False Then
                w = Trim(txt1.Text)
                If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then
                    txt1.BackColor = Color.LightBlue
                    ' The score box text and the Tag are converted to integers implicitly, so both
                    ' must hold numbers. The sum is written back to the box as text.
                    score = tn_txt1.Text
                    getS = tn_txt1.Tag
                    score = score + getS
                    tn_txt1.Text = score
                    ' Once this flag is set, every branch for the slot is skipped until
                    ' isType_all(False) clears the flags for a new set of words.
                    isType1 = True
                End If
            Else
                ' Typing past the entry's length clears its earlier red prefix highlight.
                If Len(txtTyping.Text) > Len(txt1.Text) And isType1 = False Then
                    txt1.ForeColor = Color.Black
                    txt1.BackColor = Color.White
                End If

            End If
        End If
        'txt2
        If Len(txtTyping.Text) < Len(txt2.Text) And isType2 = False Then
            w = Trim(txt2.Text)
            If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then
                txt2.ForeColor = Color.Red
            Else
                txt2.ForeColor = Color.Black
            End If
        Else
            If Len(txtTyping.Text) = Len(txt2.Text) And isType2 = False Then
                w = Trim(txt2.Text)
                If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then
                    txt2.BackColor = Color.LightBlue
                    score = tn_txt2.Text
                    getS = tn_txt2.Tag
                    score = score + getS
                    tn_txt2.Text = score
                    isType2 = True
                End If
            Else
                If Len(txtTyping.Text) > Len(txt2.Text) And isType2 = False Then
                    txt2.ForeColor = Color.Black
                    txt2.BackColor = Color.White
                End If
            End If
        End If
        'txt_3
        If Len(txtTyping.Text) < Len(txt3.Text) And isType3 = False Then
            w = Trim(txt3.Text)
            If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then
                txt3.ForeColor = Color.Red
            Else
                txt3.ForeColor = Color.Black
            End If
        Else
            If Len(txtTyping.Text) = Len(txt3.Text) And isType3 = False Then
                w = Trim(txt3.Text)
                If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then
                    txt3.BackColor = Color.LightBlue
                    score = tn_txt3.Text
                    getS = tn_txt3.Tag
                    score = score + getS
                    tn_txt3.Text = score
                    isType3 = True
                End If
            Else
                If Len(txtTyping.Text) > Len(txt3.Text) And isType3 = False Then
                    txt3.ForeColor = Color.Black
                    txt3.BackColor = Color.White
                End If
            End If
        End If
        'txt_4
        If Len(txtTyping.Text) < Len(txt4.Text) And isType4 = False Then
            w = Trim(txt4.Text)
            If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then
                txt4.ForeColor = Color.Red
            Else
                txt4.ForeColor = Color.Black
            End If
        Else
            If Len(txtTyping.Text) = Len(txt4.Text) And isType4 = False Then
                w = Trim(txt4.Text)
                If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then
                    txt4.BackColor = Color.LightBlue
                    score = tn_txt4.Text
                    getS = tn_txt4.Tag
                    score = score + getS
                    tn_txt4.Text = score
                    isType4 = True
                End If
            Else
                If Len(txtTyping.Text) > Len(txt4.Text) And isType4 = False Then
                    txt4.ForeColor = Color.Black
                    txt4.BackColor = Color.White
                End If
            End If
        End If
        'txt_5
        If Len(txtTyping.Text) < Len(txt5.Text) And isType5 = False Then
            w = Trim(txt5.Text)
            If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then

                txt5.ForeColor = Color.Red
            Else
                txt5.ForeColor = Color.Black
            End If
        Else
            If Len(txtTyping.Text) = Len(txt5.Text) And isType5 = False Then
                w = Trim(txt5.Text)
                If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then

                    txt5.BackColor = Color.LightBlue
                    score = tn_txt5.Text
                    getS = tn_txt5.Tag
                    score = score + getS
                    tn_txt5.Text = score
                    isType5 = True
                End If
            Else
                If Len(txtTyping.Text) > Len(txt5.Text) And isType5 = False Then
                    txt5.ForeColor = Color.Black
                    txt5.BackColor = Color.White
                End If
            End If
        End If
        'txt_6
        If Len(txtTyping.Text) < Len(txt6.Text) And isType6 = False Then
            w = Trim(txt6.Text)
            If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then
                txt6.ForeColor = Color.Red
            Else
                txt6.ForeColor = Color.Black
            End If
        Else
            If Len(txtTyping.Text) = Len(txt6.Text) And isType6 = False Then
                w = Trim(txt6.Text)
                If w.Substring(0, Len(txtTyping.Text)) = Trim(txtTyping.Text) Then

                    txt6.BackColor = Color.LightBlue
                    score = tn_txt6.Text
                    getS = tn_txt6.Tag
                    score = score + getS
                    tn_txt6.Text = score
                    isType6 = True
                End If
            Else
                If Len(txtTyping.Text) > Len(txt6.Text) And isType6 = False Then
                    txt6.ForeColor = Color.Black
                    txt6.BackColor = Color.White
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Draws a fresh set of six words without changing the pictures or scores. min here is the
    ''' form-level minute counter, so this button stops working once the timer reaches two minutes.
    ''' </summary>
    Private Sub cmdMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMore.Click
        If min < 2 Then
            isType_all(False)
            txtNormal()
            txtTyping.Focus()
            generateRand()
            putWord()
        Else
            MsgBox("Sorry! you cannot continue playing the game. It's over time!" & vbNewLine & "Click Stop button to see the result.", vbInformation + vbOKOnly, "Game Over")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds three shared arrays from scratch: getRand gets six distinct picture numbers from 1
    ''' to 12, numWord gets six distinct record indices, and wordRand gets the field values of those
    ''' records. The locals min and max shadow the form's minute counter, so drawing does not
    ''' disturb the timer.
    ''' </summary>
    Private Sub generateRand()
        Dim i, j, min, max As Integer
        Dim r As Double

        getRand = Nothing
        numWord = Nothing
        wordRand = Nothing

        min = 1 : max = 12
        Randomize()
        ' While 5 is always true. The loop ends only through Exit While once the array holds six
        ' values, and a duplicate draw jumps back to draw again.
        While 5
EstabID:
            ' Int of (max - min + 1) * Rnd() + min gives a whole number from min to max inclusive.
            ' With 1 and 12, Rnd() = 0.5 gives Int(7) = 7.
            r = Int((max - min + 1) * Rnd() + min)
            If checkRand(r, getRand) = True Then
                If IsNothing(getRand) Then
                    ReDim getRand(0)
                Else
                    ReDim Preserve getRand(UBound(getRand) + 1)
                End If
                getRand(UBound(getRand)) = r
                If UBound(getRand) = 5 Then Exit While
            Else
                GoTo EstabID
            End If
        End While

        ' Record indices run from 0 to RecordCount - 1, so the recordset needs at least six rows
        ' for six distinct indices to exist.
        min = 0 : max = rs_g.RecordCount - 1

        While 5
EstabID2:
            r = Int((max - min + 1) * Rnd() + min)
            If checkRand(r, numWord) = True Then
                If IsNothing(numWord) Then
                    ReDim numWord(0)
                Else
                    ReDim Preserve numWord(UBound(numWord) + 1)
                End If
                numWord(UBound(numWord)) = r
                If UBound(numWord) = 5 Then Exit While
            Else
                GoTo EstabID2
            End If
        End While

        ' Walks every record once, in order, and keeps those whose index was drawn. wordRand
        ' therefore ends up in record order rather than draw order: drawing 7 and then 2 puts
        ' record 2's value first.
        rs_g.MoveFirst()
        For i = 0 To rs_g.RecordCount - 1
            For j = 0 To UBound(numWord)
                If numWord(j) = i Then
                    If IsNothing(wordRand) Then
                        ReDim wordRand(0)
                    Else
                        ReDim Preserve wordRand(UBound(wordRand) + 1)
                    End If
                    wordRand(UBound(wordRand)) = rs_g.Fields(0).Value
                End If
            Next
            rs_g.MoveNext()
        Next
    End Sub
    ''' <summary>
    ''' Returns True when num is not yet in getR. An unallocated array counts as empty and always
    ''' accepts.
    ''' </summary>
    Private Function checkRand(ByVal num As Integer, ByVal getR() As Integer) As Boolean
        If Not IsNothing(getR) Then
            For i As Integer = 0 To UBound(getR)
                If num = getR(i) Then
                    Return False
                End If
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Loads the picture files named by the drawn numbers, putting the same file into both the
    ''' large and the small box of each slot. If no numbers have been drawn yet, it draws and
    ''' retries; generateRand always fills getRand, so the retry recurses only once.
    ''' </summary>
    Private Sub putPicture()
        If Not IsNothing(getRand) Then
            pic1.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(0) & ".jpg")
            tn_pic1.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(0) & ".jpg")
            pic2.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(1) & ".jpg")
            tn_pic2.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(1) & ".jpg")
            pic3.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(2) & ".jpg")
            tn_pic3.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(2) & ".jpg")
            pic4.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(3) & ".jpg")
            tn_pic4.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(3) & ".jpg")
            pic5.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(4) & ".jpg")
            tn_pic5.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(4) & ".jpg")
            pic6.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(5) & ".jpg")
            tn_pic6.Image = Image.FromFile(Application.StartupPath & "/images/" & getRand(5) & ".jpg")
        Else
            generateRand()
            putPicture()
        End If
    End Sub
    ''' <summary>
    ''' Puts all six entries back to black on white, clearing both the prefix and the completion
    ''' highlights.
    ''' </summary>
    Private Sub txtNormal()
        txt1.ForeColor = Color.Black
        txt1.BackColor = Color.White
        txt2.ForeColor = Color.Black
        txt2.BackColor = Color.White
        txt3.ForeColor = Color.Black
        txt3.BackColor = Color.White
        txt4.ForeColor = Color.Black
        txt4.BackColor = Color.White
        txt5.ForeColor = Color.Black
        txt5.BackColor = Color.White
        txt6.ForeColor = Color.Black
        txt6.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Copies the six drawn values into the entry boxes. Changing these boxes does not touch
    ''' txtTyping, so no scoring runs here.
    ''' </summary>
    Private Sub putWord()
        If Not IsNothing(wordRand) Then
            txt1.Text = wordRand(0)
            txt2.Text = wordRand(1)
            txt3.Text = wordRand(2)
            txt4.Text = wordRand(3)
            txt5.Text = wordRand(4)
            txt6.Text = wordRand(5)
        End If
    End Sub

    ''' <summary>
    ''' Toggles between playing and stopped based on the button caption. Play enables typing and
    ''' starts the timer, resetting the time and scores only if the previous round ran out at two
    ''' minutes, so a round stopped early resumes where it left off. Stop sums the six score boxes
    ''' and shows the rating in a new result form.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click

        If cmdStop.Text = "&Play" Then
            cmdStop.Text = "&Stop"
            txtTyping.Enabled = True
            txtTyping.Focus()
            txtTyping.Select(0, Len(txtTyping.Text))
            If min = 2 Then
                txtTime.Text = "00:00"
                min = 0 : sec = 0
                firstScore()
            End If
            Timer1.Start()
        Else
            Dim sc As Integer
            ' Int converts each score box's text to a number before the six slot scores are added.
            ' For example, 10, 5, 0, 8, 0 and 2 give 25.
            sc = Int(tn_txt1.Text) + Int(tn_txt2.Text) + Int(tn_txt3.Text)
            sc += Int(tn_txt4.Text) + Int(tn_txt5.Text) + Int(tn_txt6.Text)

            If min = 2 Then
                txtTime.Text = "00:00"
            End If
            cmdStop.Text = "&Play"

            txtTyping.Enabled = False
            Timer1.Stop()

            'check the level game
            Dim fr As New frmGameResult
            fr.txtResult.Text = checkLevel(sc)
            fr.Show()
        End If

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' The user form that started this game hid itself, and is closed with it.
        Dim frUser As frmUserGame = Application.OpenForms.OfType(Of frmUserGame)().First(Function(f) Not f.Visible)
        Me.Close()
        frUser.Close()
    End Sub

    ''' <summary>
    ''' Each tick counts as one second, and sec rolls over into min at 60. The display always
    ''' prefixes the minute with 0, so min 1 and sec 5 give 01:05. Reaching min 2 stops the timer
    ''' and locks typing. min stays at 2, so cmdMore_Click refuses and the next Play resets the
    ''' round.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sec = sec + 1
        If sec = 60 Then
            min = min + 1
            sec = 0
        End If
        Dim s As String
        If sec >= 10 Then
            s = "" & sec
        Else
            s = "0" & sec
        End If
        tm = "0" & min & ":" & s
        txtTime.Text = tm

        If min = 2 Then
            Call Timer1.Stop()
            txtTyping.Enabled = False
            MsgBox("Time is over! Try again!" & vbNewLine & "Click STOP button to see the result", vbInformation + vbOKOnly, "Time is over!")
        End If
    End Sub

    ''' <summary>
    ''' Enter clears the typing box to start the next entry. Only when all six flags are set does it
    ''' draw, show and reset a new set of words, keeping the pictures and scores.
    ''' </summary>
    Private Sub txtTyping_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTyping.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtTyping.Text = ""
            If isType1 = True And isType2 = True And isType3 = True And isType4 = True And isType5 = True And isType6 = True Then
                generateRand()
                putWord()
                isType_all(False)
                txtNormal()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Rates the total with strict greater-than thresholds, so a score equal to a threshold falls
    ''' to the lower grade. For example, 76 is GOOD but 75 is FAIR, and 15 or less is SO WEAK.
    ''' </summary>
    Private Function checkLevel(ByVal getS As Integer) As String
        Dim excellent, good, fair, normal, weak As Integer
        Dim rs As String
        weak = 15 : normal = 30 : fair = 55 : good = 75 : excellent = 100
        rs = "Hello " & txtName.Text & vbNewLine
        If getS > excellent Then
            rs += "Your score: " & getS & vbTab & ". You are EXCELLENT!"
        ElseIf getS > good Then
            rs += "Your score: " & getS & vbTab & "GOOD!"
        ElseIf getS > fair Then
            rs += "Your score: " & getS & vbTab & "FAIR!"
        ElseIf getS > normal Then
            rs += "Your score: " & getS & vbTab & "NORMAL!"
        ElseIf getS > weak Then
            rs += "Your score: " & getS & vbTab & "WEAK! Try again!"
        ElseIf getS <= weak Then
            rs += "Your score: " & getS & vbTab & "SO WEAK!"
        End If
        rs += vbNewLine & "____________________________________________"
        rs += vbNewLine & "If you need full Khmer Unicode Typing."
        rs += vbNewLine & "On menu bar, click HELP -> SUPPORT"

        Return rs
    End Function
    ''' <summary>
    ''' Redraws the pictures only. generateRand also rebuilds wordRand, but putWord is not called,
    ''' so the entry boxes keep their current words.
    ''' </summary>
    Private Sub cmdReloadPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReloadPic.Click
        generateRand()
        putPicture()
    End Sub

    ''' <summary>
    ''' Opens the support form inside the same MDI parent as this game form.
    ''' </summary>
    Private Sub cmdSupports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSupports.Click
        Dim frSup As New frmSupport
        frSup.MdiParent = Me.MdiParent
        frSup.Show()
    End Sub
End Class
