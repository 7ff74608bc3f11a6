Imports reankhmer

''' <summary>
''' Plays the dictionary, word game and consonant test forms as a user would, through property
''' changes, button clicks, raised key, mouse and drag events, and timer ticks. Words and Tiles
''' collect the game's word boxes and the test's picture tiles by group, StartGame fills in the
''' player form and opens the game from it, and Drop drags tiles into the numbered slots. Every
''' message box the forms show is answered with Answer, so the test never waits on a modal box, and
''' its text is checked.
''' </summary>
Public Class PracticeTests
    <Fact>
    Public Sub DictionaryListsWordsFindsAPrefixAndShowsTheMeaning()
        Dim dic = Opened(Of frmDictionary)(Sub() Main.mnuToolDictionary.PerformClick())
        Assert.Same(Main, dic.MdiParent)
        ' The dictionary lists ten words; typing a prefix in the search box selects a word
        ' starting with it and shows that word's meaning.
        Assert.Equal(10, dic.lstWord.Items.Count)
        dic.txtSearch.Text = "ផ"
        Assert.Equal("ផ្ទះ", dic.lstWord.SelectedItem)
        Assert.Equal("house", dic.lblMeaning.Text)
        dic.txtSearch.Text = "ផ្ស"
        Assert.Equal("market", dic.lblMeaning.Text)
        ' A prefix that matches nothing leaves the previous selection and meaning in place.
        dic.txtSearch.Text = "xyz"
        Assert.Equal("market", dic.lblMeaning.Text)
        ' Selecting a list item directly also updates the meaning.
        dic.lstWord.SelectedIndex = dic.lstWord.Items.IndexOf("គ្រូ")
        Assert.Equal("teacher", dic.lblMeaning.Text)
        dic.Close()
    End Sub

    ''' <summary>
    ''' The six word boxes in order, so that their texts and colours can be checked box by box.
    ''' </summary>
    Private Function Words(ByVal game As frmGame) As TextBox()
        Return {game.txt1, game.txt2, game.txt3, game.txt4, game.txt5, game.txt6}
    End Function

    ''' <summary>
    ''' Opens the player form, sets the name and the phrase choice, and returns the game opened by
    ''' Play; the player form stays open but hidden behind the game.
    ''' </summary>
    Private Function StartGame(ByVal name As String, ByVal phrases As Boolean) As frmGame
        Dim user = Opened(Of frmUserGame)(Sub() Main.mnuPractiseGame.PerformClick())
        user.txtUserName.Text = name
        user.rdoPhrase.Checked = phrases
        Return Opened(Of frmGame)(Sub() user.cmdPlay.PerformClick())
    End Function

    <Fact>
    Public Sub GameRefusesAnEmptyNameThenScoresEachWordOnce()
        Dim user = Opened(Of frmUserGame)(Sub() Main.mnuPractiseGame.PerformClick())
        user.txtUserName.Text = ""
        ' An empty name makes Play show a warning with an icon, and the player form stays visible
        ' instead of opening the game.
        Assert.Equal("Please provide us our name", Answer(DialogResult.OK, Sub() user.cmdPlay.PerformClick()))
        Assert.NotNull(ShownIcon)
        Assert.True(user.Visible)
        user.Close()

        Dim game = StartGame("Dara", False)
        Assert.Same(Main, game.MdiParent)
        ' The name gets a title prefix, the six words drawn are all different, and typing stays
        ' off until Stop is pressed.
        Assert.Equal("Mr. Dara", game.txtName.Text)
        Assert.Equal(6, Words(game).Select(Function(t) t.Text).Distinct().Count())
        Assert.NotNull(game.pic6.Image)
        Assert.Equal("0", game.tn_txt1.Text)
        Assert.False(game.txtTyping.Enabled)
        game.cmdStop.PerformClick()
        Assert.True(game.txtTyping.Enabled)

        ' A partial match turns the word red; the whole word colours it light blue and scores it
        ' 6, and retyping the same word does not score it again.
        game.txtTyping.Text = game.txt1.Text.Substring(0, 1)
        Assert.Equal(Color.Red, game.txt1.ForeColor)
        game.txtTyping.Text = game.txt1.Text
        Assert.Equal(Color.LightBlue, game.txt1.BackColor)
        Assert.Equal("6", game.tn_txt1.Text)
        game.txtTyping.Text = ""
        game.txtTyping.Text = game.txt1.Text
        Assert.Equal("6", game.tn_txt1.Text)

        ' Enter draws new words only once all six are scored.
        Dim enter = Sub() Raise(game.txtTyping, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        ' With only one word scored, Enter just clears the typing box and leaves the marks in
        ' place.
        enter()
        Assert.Equal("", game.txtTyping.Text)
        Assert.Equal(Color.LightBlue, game.txt1.BackColor)
        ' Scoring all six words and then pressing Enter draws a new set, so the boxes go back to
        ' white; typing the new second word then raises its total from 5 to 10.
        For Each word In Words(game)
            game.txtTyping.Text = word.Text
            enter()
        Next
        Assert.Equal({"6", "5", "4", "1", "2", "3"}, {game.tn_txt1.Text, game.tn_txt2.Text, game.tn_txt3.Text, game.tn_txt4.Text, game.tn_txt5.Text, game.tn_txt6.Text})
        Assert.Equal(Color.White, game.txt1.BackColor)
        game.txtTyping.Text = game.txt2.Text
        Assert.Equal("10", game.tn_txt2.Text)

        ' More draws a new set and clears the marks; the reload button puts new pictures in place.
        game.cmdMore.PerformClick()
        Assert.Equal(Color.White, game.txt2.BackColor)
        game.cmdReloadPic.PerformClick()
        Assert.NotNull(game.tn_pic1.Image)
        ' Each tick is one second: 65 ticks show 01:05, and 55 more reach two minutes, where the
        ' game turns typing off and warns that time is over.
        Tick(game.Timer1, 65)
        Assert.Equal("01:05", game.txtTime.Text)
        Assert.StartsWith("Time is over!", Answer(DialogResult.OK, Sub() Tick(game.Timer1, 55)))
        Assert.False(game.txtTyping.Enabled)
        ' Once time is over, More refuses with a message.
        Assert.StartsWith("Sorry! you cannot continue", Answer(DialogResult.OK, Sub() game.cmdMore.PerformClick()))

        Dim result = Opened(Of frmGameResult)(Sub() game.cmdStop.PerformClick())
        ' The points scored in the first set, 6+5+4+1+2+3 = 21, plus 5 for the second word of the
        ' next set make the total of 26, rated weak.
        Assert.StartsWith("Hello Mr. Dara" & vbNewLine & "Your score: 26" & vbTab & "WEAK! Try again!", result.txtResult.Text)
        result.Close()
        Dim support = Opened(Of frmSupport)(Sub() game.cmdSupports.PerformClick())
        Assert.Same(Main, support.MdiParent)
        support.Close()
        ' The hidden player form is taken before Exit, so the test can check that Exit closes it
        ' together with the game.
        Dim player = Application.OpenForms.OfType(Of frmUserGame).Single(Function(f) Not f.Visible)
        game.cmdExit.PerformClick()
        Assert.False(Application.OpenForms.OfType(Of frmGame).Contains(game))
        Assert.False(Application.OpenForms.OfType(Of frmUserGame).Contains(player))
    End Sub

    <Fact>
    Public Sub GameRatesTheTotalWithStrictBounds()
        Dim game = StartGame("Sokha", True)
        ' In phrase mode the type label reads 2, and the first box holds one of a fixed list of
        ' phrases.
        Assert.Equal("2", game.lblType.Text)
        Assert.Equal("2", game.tn_txt6.Text)
        Assert.Contains(game.txt1.Text, {"ជំរាបសួរ", "អរគុណច្រើន", "សុខសប្បាយទេ", "ខ្ញុំទៅសាលា", "ខ្ញុំញ៉ាំបាយ", "ថ្លៃប៉ុន្មាន", "ជួបគ្នាថ្ងៃស្អែក", "ខ្ញុំស្រលាញ់ភាសាខ្មែរ"})
        ' Each pair of totals sits on either side of a rating boundary (101/100, 56/55, 16/15), so
        ' each boundary is checked on both sides.
        For Each bound In {New With {.Total = 101, .Rating = ". You are EXCELLENT!"}, New With {.Total = 100, .Rating = "GOOD!"},
                           New With {.Total = 56, .Rating = "FAIR!"}, New With {.Total = 55, .Rating = "NORMAL!"},
                           New With {.Total = 16, .Rating = "WEAK! Try again!"}, New With {.Total = 15, .Rating = "SO WEAK!"}}
            ' The first box is set to the total minus 10, so that together with the 10 the other
            ' boxes hold at this point, the score equals the total.
            game.tn_txt1.Text = CStr(bound.Total - 10)
            game.cmdStop.PerformClick()
            ' Only the window opened by the second Stop click is checked; Opened takes the newest
            ' result window.
            Dim result = Opened(Of frmGameResult)(Sub() game.cmdStop.PerformClick())
            Assert.Contains("Your score: " & bound.Total & vbTab & bound.Rating & vbNewLine, result.txtResult.Text)
            result.Close()
        Next
        game.cmdExit.PerformClick()
    End Sub

    Private Function Tiles(ByVal test As frmTest, ByVal group As Integer) As PictureBox()
        ' Finds the 33 tiles p1 to p33 anywhere on the form and keeps those whose Tag equals the
        ' group number, so each Tag must hold a number.
        Return Enumerable.Range(1, 33).Select(Function(i) CType(test.Controls.Find("p" & i, True)(0), PictureBox)).Where(Function(p) CInt(p.Tag) = group).ToArray()
    End Function

    ''' <summary>Drags each tile onto the next slot, as the mouse does: it enters the tile, carries its image to the slot, which must take it, then drops.</summary>
    Private Sub Drop(ByVal test As frmTest, ByVal ParamArray tiles As PictureBox())
        ' Clear empties the slots before each drag, so the tiles land in pic1 onward, one per
        ' slot.
        test.cmdClear.PerformClick()
        For i As Integer = 0 To tiles.Length - 1
            Dim slot = test.Controls.Find("pic" & (i + 1), True)(0)
            Raise(tiles(i), "OnMouseEnter", EventArgs.Empty)
            ' The same arguments object goes to DragEnter and DragDrop, so the Copy effect set by
            ' the slot's DragEnter handler can be asserted and is carried into the drop.
            Dim drag As New DragEventArgs(New DataObject(tiles(i).Image), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
            Raise(slot, "OnDragEnter", drag)
            Assert.Equal(DragDropEffects.Copy, drag.Effect)
            Raise(slot, "OnDragDrop", drag)
        Next
    End Sub

    <Fact>
    Public Sub ConsonantTestChecksTheGroupInTheSlots()
        Dim test = Opened(Of frmTest)(Sub() Main.mnuPractiseTest.PerformClick())
        ' Groups 1 to 6 have five tiles each and group 7 has three, 33 in all.
        Assert.Equal({5, 5, 5, 5, 5, 5, 3}, Enumerable.Range(1, 7).Select(Function(g) Tiles(test, g).Length))
        Assert.NotNull(Tiles(test, 7)(0).Image)
        ' The tiles stay disabled until Start; the timer then counts down from 300, one per tick.
        Assert.False(test.GroupBox1.Enabled)
        test.cmdStart.PerformClick()
        Assert.True(test.GroupBox1.Enabled)
        Tick(test.Timer1, 1)
        Assert.Equal("299", test.txtTime.Text)

        Drop(test, Tiles(test, 4))
        ' Group 4's five tiles fill pic1 to pic5 in order, so the fifth tile's image ends up in
        ' pic5.
        Assert.Same(Tiles(test, 4)(4).Image, test.pic5.Image)
        Assert.StartsWith("You are right!", Answer(DialogResult.OK, Sub() test.cmdCheck.PerformClick()))
        ' A right group writes its range into that group's text box.
        Assert.Equal("Group 4: ត to ន", test.txt4.Text)
        ' Checking the same group again scores nothing more.
        Assert.StartsWith("You are right!", Answer(DialogResult.OK, Sub() test.cmdCheck.PerformClick()))

        ' Four tiles of group 2 plus one of group 3 are a wrong set and leave group 2's box empty.
        Drop(test, Tiles(test, 2).Take(4).Concat(Tiles(test, 3).Take(1)).ToArray())
        Assert.Equal("Wrong! Please try again!", Answer(DialogResult.OK, Sub() test.cmdCheck.PerformClick()))
        Assert.Equal("", test.txt2.Text)
        ' Two tiles of group 5 are not a group.
        Drop(test, Tiles(test, 5).Take(2).ToArray())
        Assert.Equal("Wrong! Please try again!", Answer(DialogResult.OK, Sub() test.cmdCheck.PerformClick()))
        Assert.Equal("", test.txt2.Text)

        Drop(test, Tiles(test, 7))
        Assert.StartsWith("You are right!", Answer(DialogResult.OK, Sub() test.cmdCheck.PerformClick()))
        Assert.Equal("Group 7: ហ to អ", test.txt7.Text)

        test.cmdClear.PerformClick()
        Assert.Null(test.pic1.Image)
        ' Checking with empty slots is wrong as well.
        Assert.Equal("Wrong! Please try again!", Answer(DialogResult.OK, Sub() test.cmdCheck.PerformClick()))
        ' Start pressed while a round runs stops it and reports a grade with the score so far.
        Dim stopped = Answer(DialogResult.OK, Sub() test.cmdStart.PerformClick())
        Assert.StartsWith("Failed! Try and don't be shy", stopped)
        Assert.EndsWith("Your score is 41", stopped)
        Assert.False(test.GroupBox1.Enabled)

        ' Stop carries on; the round ends when the time is up (a result, then a grade), and the
        ' next Start begins a new one.
        test.cmdStart.PerformClick()
        ' Running out of time shows two message boxes one after the other, so two nested Answer
        ' calls answer them; the 299 further ticks use up the rest of the 300 seconds.
        Answer(DialogResult.OK, Sub() Answer(DialogResult.OK, Sub() Tick(test.Timer1, 299)))
        Assert.False(test.GroupBox1.Enabled)
        ' Start after the round has ended begins a fresh round with cleared group boxes, and
        ' stopping it at once reports a score of 0.
        test.cmdStart.PerformClick()
        Assert.Equal("", test.txt4.Text)
        Assert.EndsWith("Your score is 0", Answer(DialogResult.OK, Sub() test.cmdStart.PerformClick()))
        test.Close()
    End Sub

    <Fact>
    Public Sub ConsonantTestScoreMessageBounds()
        Dim test = Opened(Of frmTest)(Sub() Main.mnuPractiseTest.PerformClick())
        ' Each value tests one grade boundary of getMention, from 101 (excellent) down through
        ' 100, 90, 80 and 65 to 50 (failed).
        Assert.StartsWith("Excellent!", test.getMention(101))
        Assert.StartsWith("Very Good!", test.getMention(100))
        Assert.StartsWith("Good!", test.getMention(90))
        Assert.StartsWith("Fair Good!", test.getMention(80))
        Assert.StartsWith("Passed!", test.getMention(65))
        Assert.StartsWith("Failed!", test.getMention(50))
        test.Close()
    End Sub
End Class
