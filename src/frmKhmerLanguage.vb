''' <summary>
''' Shows a Khmer-language lesson whose topic is chosen from a combo box. Each topic index sets the
''' text and font of txtIntro. The buttons open other lesson forms under the same MDI parent as this
''' form. Print sends the topic title and its text to the printer across as many pages as needed.
''' Load fills the combo box and then selects index 0, which raises SelectedIndexChanged, so the
''' first topic is showing before the user picks anything. Printing keeps a Static character offset
''' between PrintPage calls, so the pages of one job are drawn in order and the offset is reset when
''' the last page is done.
''' </summary>
Public Class frmKhmerLanguage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Controls such as cboKhmer, txtIntro and PrintDocument1 exist only after InitializeComponent
    ''' has run, so any setup that touches them belongs after that call or in the Load handler.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' The twelve items are added in the same order as Case 0 to Case 11 in
    ''' cboKhmer_SelectedIndexChanged. That handler works by position, not by item text, so
    ''' reordering or inserting an item here shifts which text each title shows.
    ''' </summary>
    Private Sub frmKhmerLanguage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With cboKhmer
            .Items.Add("Introduction")
            .Items.Add("Cambodian System of Writing")
            .Items.Add("Consonants")
            .Items.Add("Vowels")
            .Items.Add("Numbers")
            .Items.Add("Words with no written vowel")
            .Items.Add("Consonant clusters and subscript")
            .Items.Add("Consonant clusters and vowels")
            .Items.Add("Zero Consonant")
            .Items.Add("Independent vowel symbols")
            .Items.Add("The Symbol ('\')")
            .Items.Add("The Symbol ('~')")
        End With

        ' The list starts with no selection, so setting index 0 is a change and raises
        ' SelectedIndexChanged, which loads the Introduction text. The combo's Text, now
        ' "Introduction", is also what PrintPage uses as the header.
        cboKhmer.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Each click creates a new frmNumbers, so repeated clicks open several copies. Assigning this
    ''' form's MdiParent places the new form as a sibling inside the same container.
    ''' </summary>
    Private Sub cmdNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNumber.Click
        Dim numbers As New frmNumbers
        numbers.MdiParent = Me.MdiParent
        numbers.Show()
    End Sub

    ''' <summary>
    ''' Same pattern as the numbers button: a new frmConsonants on every click, sharing this form's
    ''' MdiParent.
    ''' </summary>
    Private Sub cmdConsonant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConsonant.Click
        Dim consonant As New frmConsonants
        consonant.MdiParent = Me.MdiParent
        consonant.Show()
    End Sub

    ''' <summary>
    ''' Same pattern again, opening a new frmVowels under this form's MdiParent.
    ''' </summary>
    Private Sub cmdVowel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVowel.Click
        Dim vowels As New frmVowels
        vowels.MdiParent = Me.MdiParent
        vowels.Show()
    End Sub


    ''' <summary>
    ''' Closing only this form leaves any lesson forms it opened still open, because they belong to
    ''' the MDI parent rather than to this form.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Print raises PrintPage once per page until a handler call sets HasMorePages to False. Where
    ''' the next page starts is remembered in printPos inside that handler.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Builds the text as combo title, two line breaks, then txtIntro.Text. Each call draws from
    ''' printPos onward into the printable rectangle, measures how many characters fit, and advances
    ''' printPos by that count. Mid is 1-based, so printPos + 1 is the first character not yet
    ''' printed.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A Static local keeps its value between calls for this form instance. That is what lets
        ' page 2 continue where page 1 stopped.
        Static printPos As Int32
        Dim prFont As New Font("Verdana", 10)
        Dim prHeader As String = cboKhmer.Text

        prHeader = prHeader & vbCrLf & vbCrLf & txtIntro.Text


        Dim prFullText As String = prHeader
        Dim charactersFitted As Int32
        Dim linesFilled As Int32


        ' Paper size and margins are in hundredths of an inch. For example, Letter paper (1100
        ' high) with 100-unit margins gives 1100 - 100 - 100 = 900 of printable height, and 850 -
        ' 100 - 100 = 650 of width.
        Dim prArea As Int32 = PrintDocument1.DefaultPageSettings.PaperSize.Height - PrintDocument1.DefaultPageSettings.Margins.Top - PrintDocument1.DefaultPageSettings.Margins.Bottom

        Dim prWidth As Int32 = PrintDocument1.DefaultPageSettings.PaperSize.Width - PrintDocument1.DefaultPageSettings.Margins.Left - PrintDocument1.DefaultPageSettings.Margins.Right 'printing width

        Dim marginLeft As Single = PrintDocument1.DefaultPageSettings.Margins.Left
        Dim marginTop As Single = PrintDocument1.DefaultPageSettings.Margins.Top 'positioning top
        Dim pxTemp As Int32
        ' PaperSize reports portrait dimensions, so in landscape the height and width just
        ' computed are swapped to match the turned page.
        If PrintDocument1.DefaultPageSettings.Landscape Then 'flipping area and coord when landscape is on
            pxTemp = prArea
            prArea = prWidth
            prWidth = pxTemp
        End If
        Dim maxlines As Int32 = Math.Round(prArea / prFont.Height) 'calculating max number of lines per page
        ' The drawing rectangle starts at the left and top margins and has the printable width and
        ' height just computed.
        Dim rectPrint As New RectangleF(marginLeft, marginTop, prWidth, prArea) 'defning area to print

        ' LineLimit makes both MeasureString and DrawString lay out only whole lines that fit the
        ' box. A half-visible last line is left for the next page instead of being clipped, and
        ' charactersFitted counts only text that was really drawn.
        Dim strFmt As New StringFormat(StringFormatFlags.LineLimit)

        'now we print as many lines as possible into the area. 
        e.Graphics.MeasureString(Mid(prFullText, printPos + 1), prFont, New SizeF(prWidth, prArea), strFmt, charactersFitted, linesFilled) 'calculates number of lines best fitting into rectangle
        ' Uses the same substring, font, size and format as the measurement, so the drawn text
        ' ends exactly where charactersFitted says. If the text is 3000 characters and 1800 fit,
        ' printPos becomes 1800 and the next page starts at character 1801.
        e.Graphics.DrawString(Mid(prFullText, printPos + 1), prFont, Brushes.Black, rectPrint, strFmt) 'prints as many lines as possible
        ' The font and format are created fresh on each page and released here, after both the
        ' measurement and the drawing are done.
        prFont.Dispose() : strFmt.Dispose()
        printPos += charactersFitted

        'detecting whether there are more lines that did not fit into first page that need to be printed
        If printPos < prFullText.Length Then
            ' Printing continues to another PrintPage call, which resumes from the updated
            ' printPos.
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Resetting the offset lets a later click on Print start again from the beginning of
            ' the current topic.
            printPos = 0
        End If

    End Sub

    ''' <summary>
    ''' The title label is stretched to the form's outer width on every resize, including the resize
    ''' that happens when the form is first laid out.
    ''' </summary>
    Private Sub frmKhmerLanguage_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        lblTitle.Width = Me.Width
    End Sub

    ''' <summary>
    ''' Each index sets the font first and then the text. Topics whose text contains Khmer script
    ''' use "Khmer OS System"; the rest use Verdana. An index of -1, when nothing is selected,
    ''' matches no Case and leaves txtIntro unchanged.
    ''' </summary>
    Private Sub cboKhmer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKhmer.SelectedIndexChanged

        Select Case cboKhmer.SelectedIndex
            Case 0
                txtIntro.Font = New Font("verdana", 10)
                txtIntro.Text = "Khmer Language:" & vbCrLf & vbCrLf & "Cambodian or Khmer is the native language of people living in Cambodia, South Vietnam, Thailand and Laos. Khmer is a member of the Mon-Khmer family of languages which extends from India to the South China Sea." & vbCrLf & vbCrLf & "Since at least the first century of the Christian era the Khmer people in what is today Cambodia have been subjected to the influence of Indian culture. This influence can be seen very clearly in Khmer art, religion, philosophy, and especially in Khmer Language. Two distinct Indo-European linguistic influences have modified and augmented the Khmer lexicon. The first of these, associated with the spread of the Brahman and Mahayana Buddhist religions, was Sanskrit. The second, associated with Hinayana Buddhism, was Pali, from which extensive borrowing was made starting in about the 15th century. To a much lesser extent Khmer has borrowed from Thai, Chinese, Vietnamese, Lao, and French. The Thai borrowings were often in the courtly or administrative spheres, and the Chinese were mainly terms associated with cooking or business. Most of the words borrowed from French relate to modern industrial technology and science."
            Case 1
                txtIntro.Font = New Font("verdana", 10)
                txtIntro.Text = "Cambodian is written across the page from left to right. The Cambodian alphabet, although unique to Cambodia, bears some close similarities to the Thai and Lao alphabets. All have developed from an alphabet that originated in south India." & vbCrLf & vbCrLf & "In Camboda there are two distinct styles of script –uk-sor ch’ree-ung or ‘slanted script’ and uk-sor mool or ‘rounded script’. The former is the most common and that used in this book. Newspapers, books and all typewritten material use this form of script. The more ornate rounded script is used for headings in public notices, names of buildings, titles of books and so on." & vbCrLf & vbCrLf & "There are no spaces between words in Cambodian; when spaces do occur in Cambodian writing, they serve as punctuation marks, rather like commas. Certain vowels symbols appear above the consonant, rather than after it, while others are written beneath, in front of, or even surrounding the consonant on three sides. A further unusual feature for the westerner is that when two consonants occur at the beginning of a word – for example in the word srok – the second consonant is written using a special subscript from beneath the first consonant."
            Case 2
                txtIntro.Font = New Font("verdana", 10)
                txtIntro.Text = "Cambodian consonants are classified as belonging to either the first series (sometimes called first register) or second series (or second register). Since the series or register of the initial consonant in a word will determine how that word is pronounced, it is essential to remember which series each consonant belongs to." & vbCrLf & vbCrLf & "There are 33 consonants in Cambodian script."

            Case 3

                txtIntro.Font = New Font("verdana", 10)
                txtIntro.Text = "Nearly every vowel symbol or configuration has two possible pronunciations in Cambodian – a ‘first series pronunciation’ used when the preceding consonant belongs to the first series, and a ‘second series pronunciation’ used when the preceding consonant belongs to the second series. There are three vowel symbols that are pronounced the same regardless of the series of the initial consonant." & vbCrLf & vbCrLf & "There are 24 vowels and 11 independent vowels."

            Case 4

                txtIntro.Font = New Font("Khmer OS System", 10)
                ' ChrW(8203) is the zero-width space U+200B. It is invisible in the text box but
                ' is part of the text, so it is counted in the characters measured when printing.
                txtIntro.Text = "In our software, we provide you a reading system of number. You can see the number from 0 to 9 and you can put the amount of number from 0 to million to read in Khmer." & vbCrLf & vbCrLf & "Notice that the words for six, seven, eight etc. are literally ‘five-one’, ‘five-two’, ‘five-tree’ etc." & vbCrLf & vbCrLf & "The number scripts are (0-9): ០, ១, ២, ៣," & ChrW(8203) & "៤, ៥, ៦, ៧, ៨, ៩"

            Case 5

                txtIntro.Font = New Font("Khmer OS System", 10)
                txtIntro.Text = "Many Khmer words consist of simply two consonants, with no vowel symbol appearing, eg. ដង, មក. These words are usually pronounced with an inherent –or sound. Some common words with an initial second series consonant are, however, pronounced with an inherent –oa sound."

            Case 6

                txtIntro.Font = New Font("verdana", 10)
                txtIntro.Text = "When two consonant sounds occur together at the beginning of a word –e.g: t’wer, s’ray, kroo, etc. –the second consonant symbol is written underneath the initial consonant. Each consonant symbol in Cambodian has in addition to its normal form a subscript form. Thus, for every consonant symbol, it is also necessary to learn a subscript form. In some cases the subscript consonant are very similar to their ‘parent’ consonants; in other instances there is virtually no resemblance whatsoever."

            Case 7

                txtIntro.Font = New Font("Khmer OS System", 10)
                txtIntro.Text = "If the initial consonant and subscript consonant both belong to the same series then the vowel will take that series. But if an initial consonant belonging to the first series is followed by one of the subscript consonants above, then the vowel takes the first series pronunciation." & vbCrLf & vbCrLf & "Note: Khmer words never end with an –s sound, although the letter ស occurs at the end of many words. In such cases the preceding vowel is pronounced with marked aspiration at the end, which is represented in the transcription by –h."

            Case 8
                txtIntro.Font = New Font("Khmer OS System", 10)
                txtIntro.Text = "When we have learned vowel symbols, a dash has been used to represent the position of the consonant in relation to the vowel symbol. When a word begins with a vowel sound, a consonant symbol still has to be substituted in the appropriate position. Thus a word that begins with an –aa sound cannot simply start with the letter ា because, as we have already seen, this letter must always follow a consonant. The ‘zero consonant’ serves this function, producing no sound of its own when it occurs with a written vowel symbol."

            Case 9

                txtIntro.Font = New Font("verdana", 10)
                txtIntro.Text = "There some words in Cambodian which begin with a vowel sound, but instead of being written with ‘zero consonant’ they are written with special ‘independent’ (because they do not appear on top of or underneath a consonant) vowel symbols. Some appear in very common words –others you may never come across."

            Case 10

                txtIntro.Font = New Font("Khmer OS System", 10)
                txtIntro.Text = "This symbol is called bon-dtok. It occurs on the final consonant of a word. It can influence the pronunciation of a word in a number of different ways. If the word begins with a first series consonant and is written with the vowel ា , then the symbol has the effect of shortening the vowel sound. If the word begins with a second series consonant and is written with the vowel ា, then the symbol has the effect of changing the pronunciation a follows:" & vbCrLf & vbCrLf & "If the final consonant is ក, ខ, គ, ឃ, ង then the vowel is pronounced –ay-uk: នាក់  ពាក់" & vbCrLf & vbCrLf & "With any other final consonant, the vowel is pronounced –oa-u: មាន់   ទាន់" & vbCrLf & vbCrLf & "If the word begins with a first series consonant, then the symbol simply shortens the inherent vowel –or to –o: ដប  ដប់" & vbCrLf & vbCrLf & "If the word begins with a second series consonant and ends with ប, ផ, ព, ភ, ម then the vowel is pronounced –OO:  លប់" & vbCrLf & vbCrLf & "If the word begins with a second series consonant and ends with any consonant other than those in the last example, then the vowel is pronounced –oo-u: លក់"

            Case 11

                txtIntro.Font = New Font("Khmer OS System", 10)
                txtIntro.Text = "This symbol (called t’meun gon-dao – ‘rat’s teeth’) serves two distinct functions:" & vbCrLf & vbCrLf & "It changes the pronunciation of the consonants ប and បា from b to bp: ប៉ុន្មាន  ប៉ុន្តែ  ប៉ា" & vbCrLf & vbCrLf & "It converts the following second series consonants into first series consoants: ង, ញ, ម, យ, រ៖ យ៉ាង, ម៉ែត្រ, ម៉ោង, រ៉ៃ"

        End Select
    End Sub

    ''' <summary>
    ''' Same pattern as the other lesson buttons: a new frmIndependence on each click, parented to
    ''' this form's MdiParent.
    ''' </summary>
    Private Sub cmdIndependence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndependence.Click
        Dim independence As New frmIndependence
        independence.MdiParent = Me.MdiParent
        independence.Show()
    End Sub
End Class
