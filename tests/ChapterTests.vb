Imports reankhmer

''' <summary>
''' Each Fact opens a chapter window through Main's menu, then drives its buttons and combo boxes
''' and checks the labels, Flash movie paths, scores and message texts that result.
''' </summary>
Public Class ChapterTests
    <Fact>
    Public Sub Chapter1ShowsItsLessonsAndStaysWithinTheSubLessons()
        ' The asserts check that the chapter opens as a child of Main, with two lessons listed and
        ' Consonants shown first.
        Dim ch = Opened(Of frmChapter1)(Sub() Main.mnuLCh1.PerformClick())
        Assert.Same(Main, ch.MdiParent)
        Assert.Equal("Chapter 1: អក្សរខ្មែរ - The Khmer letters", ch.lblChapter.Text)
        Assert.StartsWith("ជំពូកទី១", ch.txtIntro.Text)
        Assert.Equal(2, ch.cboLesson.Items.Count)
        Assert.Equal("ព្យញ្ជនៈ - Consonants", ch.lblLesson.Text)
        Assert.EndsWith("\flash\consonants1.swf", ch.exFlash.Movie)
        ' The movie is checked only after two clicks each way: forward it must end on consonants2,
        ' and back on consonants1, which the test's name calls staying within the sub-lessons.
        ch.cmdNext.PerformClick()
        ch.cmdNext.PerformClick()
        Assert.EndsWith("\flash\consonants2.swf", ch.exFlash.Movie)
        ch.cmdPre.PerformClick()
        ch.cmdPre.PerformClick()
        Assert.EndsWith("\flash\consonants1.swf", ch.exFlash.Movie)
        ' Setting SelectedIndex alone must switch both the lesson label and the movie to the
        ' vowels lesson.
        ch.cboLesson.SelectedIndex = 1
        Assert.Equal("ស្រៈ - Vowels", ch.lblLesson.Text)
        Assert.EndsWith("\flash\vowels1.swf", ch.exFlash.Movie)
        ' No assertion follows the size choice, so the step passes as long as it raises no
        ' exception.
        ch.cboSize.SelectedIndex = 4
        ch.Close()
    End Sub

    <Fact>
    Public Sub LetterButtonsOpenTheLetterWindowsWithTheirMovies()
        Dim ch = Opened(Of frmChapter1)(Sub() Main.mnuLCh1.PerformClick())
        Assert.EndsWith("\flash\vowels.swf", Opened(Of frmVowels)(Sub() ch.cmdVowel.PerformClick()).aFlash.Movie)
        Assert.EndsWith("\flash\consonants.swf", Opened(Of frmConsonants)(Sub() ch.cmdConsonant.PerformClick()).aFlash.Movie)
        Assert.EndsWith("\flash\ReadNum.swf", Opened(Of frmNumbers)(Sub() ch.cmdNumber.PerformClick()).aFlash.Movie)
        Dim independence = Opened(Of frmIndependence)(Sub() ch.cmdIndependence.PerformClick())
        Assert.EndsWith("\flash\independentVowels.swf", independence.aFlash.Movie)
        Assert.Same(Main, independence.MdiParent)
        ' Every child still open under Main is closed, the chapter and the four letter windows
        ' included, so none is left over for later tests.
        For Each f In Main.MdiChildren
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub Chapters2And3EachShowTheirOwnSpellingLessons()
        Dim ch2 = Opened(Of frmChapter2)(Sub() Main.mnuCh2.PerformClick())
        Assert.Equal("Chapter 2: ការប្រកបព្យញ្ជនៈ - Spelling with consonants", ch2.lblChapter.Text)
        Assert.Equal("ក + ស្រៈ - Ka with vowels", ch2.lblLesson.Text)
        Assert.Equal("ក + ា = កា (ka)", ch2.txtExample.Text)
        Assert.Equal("កា - a crow", ch2.txtVocabulary.Text)
        ' Chapter 2 uses two Flash controls, aFlash for the spelling movie and exFlash for the
        ' example, and both are checked on the first lesson.
        Assert.EndsWith("\flash\spelling\spell_ka1.swf", ch2.aFlash.Movie)
        Assert.EndsWith("\flash\spelling\ka_a.swf", ch2.exFlash.Movie)
        ' After two Next clicks the example has moved on to កី, and two Pre clicks bring the
        ' example movie back to ka_a.
        ch2.cmdNext.PerformClick()
        ch2.cmdNext.PerformClick()
        Assert.Equal("ក + ី = កី (kei)", ch2.txtExample.Text)
        ch2.cmdPre.PerformClick()
        ch2.cmdPre.PerformClick()
        Assert.EndsWith("\flash\spelling\ka_a.swf", ch2.exFlash.Movie)
        Dim dic = Opened(Of frmDictionary)(Sub() ch2.cmdDictionary.PerformClick())
        Assert.Same(Main, dic.MdiParent)
        dic.Close()
        ' Chapter 3 opens the same frmChapter2 form type, and is told apart from the chapter 2
        ' window, still open, by lblNum holding 3 and by its own title and vocabulary.
        Dim ch3 = Opened(Of frmChapter2)(Sub() Main.mnuCh3.PerformClick())
        Assert.Equal("3", ch3.lblNum.Text)
        Assert.Equal("Chapter 3: ការប្រកបពាក្យ - Spelling words", ch3.lblChapter.Text)
        Assert.Equal("ផ្ទះ - a house", ch3.txtVocabulary.Text)
        ch2.Close()
        ch3.Close()
    End Sub

    <Fact>
    Public Sub Chapter4StepsPicturesAndScoresTheExercise()
        Dim ch = Opened(Of frmChapter4)(Sub() Main.mnuCh4.PerformClick())
        Assert.Equal("Chapter 4: ការអាន - Reading", ch.lblChapter.Text)
        Assert.NotNull(ch.picArticle.Image)
        Assert.Equal("ឪពុកខ្ញុំ - My father", ch.txtPicDesc.Text)
        ch.cmdPicNext.PerformClick()
        ch.cmdPicNext.PerformClick()
        Assert.Equal("ម្ដាយខ្ញុំ - My mother", ch.txtPicDesc.Text)
        ch.cmdPicPre.PerformClick()
        ch.cmdPicPre.PerformClick()
        Assert.Equal("ឪពុកខ្ញុំ - My father", ch.txtPicDesc.Text)
        ' Read and Stop carry no assertion and only need to run without an exception.
        ch.cmdRead.PerformClick()
        ch.cmdStop.PerformClick()

        Assert.Equal("ឪពុកខ្ញុំជាអ្វី? - What is my father?", ch.txtQuest.Text)
        Assert.Equal("គ្រូ - a teacher", ch.rdo_txt1.Text)
        ' The first answer to the first question scores 3, and the result then counts 1 of 2
        ' correct with one question still to do.
        ch.rdoAns1.Checked = True
        ch.cmdNext.PerformClick()
        Assert.Equal("3", ch.txtScore.Text)
        Assert.Equal("ម្ដាយខ្ញុំជាអ្វី? - What is my mother?", ch.txtQuest.Text)
        Dim result = Opened(Of frmTestResult)(Sub() ch.cmdResult.PerformClick())
        Assert.Equal("3", result.lblScore.Text)
        Assert.Equal("1/2 correct answer.", result.lblAns.Text)
        Assert.Contains("(គ្រូ - a teacher)", result.txtResult.Text)
        Assert.Contains("You still have 1 question(s) not done!", result.txtResult.Text)
        result.Close()

        ch.rdoAns1.Checked = True
        ' The same first choice on the second question ends the test but leaves the score at 3 and
        ' the count at 1/2, so it counts as wrong.
        Assert.StartsWith("You have finish the test.", Answer(DialogResult.OK, Sub() ch.cmdNext.PerformClick()))
        Assert.Equal("3", ch.txtScore.Text)
        result = Opened(Of frmTestResult)(Sub() ch.cmdResult.PerformClick())
        Assert.Equal("1/2 correct answer.", result.lblAns.Text)
        Assert.DoesNotContain("not done", result.txtResult.Text)
        result.Close()

        ' Reload returns to score 0 and the first question, and a result asked for before any
        ' choice shows only the prompt text.
        ch.cmdReload.PerformClick()
        Assert.Equal("0", ch.txtScore.Text)
        Assert.Equal("ឪពុកខ្ញុំជាអ្វី? - What is my father?", ch.txtQuest.Text)
        result = Opened(Of frmTestResult)(Sub() ch.cmdResult.PerformClick())
        Assert.Equal("You must do the test by choosing a choice!", result.txtResult.Text)
        result.Close()

        ' Another lesson starts its exercise afresh.
        ch.rdoAns1.Checked = True
        ch.cmdNext.PerformClick()
        ' The first question's right answer, worth 3 above, is dropped by the switch: the score
        ' reads 0, the question is the new lesson's first, and the result shows 0/2.
        ch.cboLesson.SelectedIndex = 1
        Assert.Equal("0", ch.txtScore.Text)
        Assert.Equal("ផ្សារនៅឯណា? - Where is the market?", ch.txtQuest.Text)
        result = Opened(Of frmTestResult)(Sub() ch.cmdResult.PerformClick())
        Assert.Equal("0/2 correct answer.", result.lblAns.Text)
        result.Close()
        ch.cmdClose.PerformClick()
    End Sub

    <Fact>
    Public Sub Chapter5ShowsTheConversationInPairs()
        Dim ch = Opened(Of frmChapter5)(Sub() Main.mnuCh5.PerformClick())
        Assert.Equal("Chapter 5: ការសន្ទនា - Conversation", ch.lblChapter.Text)
        Assert.NotNull(ch.picLes.Image)
        Assert.StartsWith("សុខា៖ ជំរាបសួរ", ch.txtCon1.Text)
        Assert.StartsWith("ដារ៉ា៖ ជំរាបសួរ", ch.txtCon2.Text)
        ch.cmdNext.PerformClick()
        Assert.StartsWith("សុខា៖ អ្នកសុខសប្បាយទេ?", ch.txtCon1.Text)
        Assert.StartsWith("ដារ៉ា៖ ខ្ញុំសុខសប្បាយ", ch.txtCon2.Text)
        ch.cmdNext.PerformClick()
        ' The third Next brings the finish message, and Reload then returns to the opening
        ' greeting.
        Assert.StartsWith("The conversation already finish", Answer(DialogResult.OK, Sub() ch.cmdNext.PerformClick()))
        ch.cmdReload.PerformClick()
        Assert.StartsWith("សុខា៖ ជំរាបសួរ", ch.txtCon1.Text)
        ' The picture clicks carry no assertion, and the introduction window is then checked to
        ' share the lesson's title.
        Click(ch.pic_con1)
        Click(ch.pic_con2)
        Dim intro = Opened(Of frmConversationInto)(Sub() ch.cmdIntroduction.PerformClick())
        Assert.Equal(ch.txtLesTitle.Text, intro.txtTitle.Text)
        Assert.StartsWith("សុខា និង ដារ៉ា", intro.txtIntro.Text)
        intro.Close()
        ch.cmdClose.PerformClick()
    End Sub

    <Fact>
    Public Sub Chapter5TestScoresOnlyTheRightOrderAndReloadCutsTenAboveTen()
        Dim ch = Opened(Of frmChapter5)(Sub() Main.mnuCh5.PerformClick())
        ' The test group stays disabled until Enable is pressed, and enabling it hides the
        ' conversation text, which a second Enable shows again at the end.
        Assert.False(ch.grbTest.Enabled)
        ch.cmdEnable.PerformClick()
        Assert.True(ch.grbTest.Enabled)
        Assert.False(ch.txtCon1.Visible)
        ' Question 1 shows its parts as 3, 1, 2; question 2 as 2, 1, 3.
        Dim rightOrder = Sub()
                             Click(ch.txtTest2) : Click(ch.txtTest3) : Click(ch.txtTest1)
                             Assert.Equal("ជំរាប សួរ ដារ៉ា! ", ch.txtAnswer.Text)
                             ch.cmdNextTest.PerformClick()
                             Click(ch.txtTest2) : Click(ch.txtTest1) : Click(ch.txtTest3)
                             Assert.StartsWith("You have finish the test.", Answer(DialogResult.OK, Sub() ch.cmdNextTest.PerformClick()))
                         End Sub
        rightOrder()
        ' Two questions in the right order give 6, and Reload run with DialogResult.Yes leaves
        ' that 6 unchanged.
        Assert.StartsWith("Your score is 6", Answer(DialogResult.OK, Sub() ch.cmdResult.PerformClick()))
        Answer(DialogResult.Yes, Sub() ch.cmdReloadTest.PerformClick())
        Assert.StartsWith("Your score is 6", Answer(DialogResult.OK, Sub() ch.cmdResult.PerformClick()))
        rightOrder()
        ' A second right round raises the score to 12; Reload with No keeps it, and with Yes then
        ' cuts it to 2, ten less.
        Answer(DialogResult.No, Sub() ch.cmdReloadTest.PerformClick())
        Assert.StartsWith("Your score is 12", Answer(DialogResult.OK, Sub() ch.cmdResult.PerformClick()))
        Answer(DialogResult.Yes, Sub() ch.cmdReloadTest.PerformClick())
        Assert.StartsWith("Your score is 2", Answer(DialogResult.OK, Sub() ch.cmdResult.PerformClick()))

        ' A wrong order, or a fourth click, scores nothing.
        Click(ch.txtTest1) : Click(ch.txtTest2) : Click(ch.txtTest3)
        Assert.StartsWith("You already fill the sentence", Answer(DialogResult.OK, Sub() Click(ch.txtTest1)))
        ch.cmdNextTest.PerformClick()
        ' Moving on after the wrong order still shows the 2 left by the last reload.
        Assert.StartsWith("Your score is 2", Answer(DialogResult.OK, Sub() ch.cmdResult.PerformClick()))
        ch.cmdEnable.PerformClick()
        Assert.True(ch.txtCon1.Visible)
        ch.cmdClose.PerformClick()
    End Sub
End Class
