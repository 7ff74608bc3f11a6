''' <summary>
''' Shows grammar lessons chosen from a combo box and prints the one currently selected. Load fills
''' the combo with thirteen topic titles and selects the first. That selection raises
''' SelectedIndexChanged, which puts the matching lesson text into the text box. The Print button
''' starts a print job, and PrintPage then draws as much of the title plus lesson as fits on each
''' page. Between page events it keeps the offset of the next unprinted character in intPos, and it
''' resets that offset when the job ends. Resize only stretches the title label to the form's width.
''' </summary>
Public Class frmGrammar

    ''' <summary>
    ''' InitializeComponent creates the combo box, text box, label and print document, so it has to
    ''' run before Load or any other handler uses them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Zero-based offset into the printed string of the first character not yet printed. It
    ''' survives from one PrintPage call to the next within a job and goes back to 0 after the last
    ''' page, so the next job starts from the top.
    ''' </summary>
    Private intPos As Integer
    Private Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        ' Print raises PrintPage once per page for as long as the handler sets HasMorePages to
        ' True, and each call carries on from intPos.
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim intPrintAreaHeight, intPrintAreaWidth, intLeftMargin, intTemp, intTopMargin As Integer
        Dim rectPrintingArea As RectangleF
        Dim fmt As StringFormat
        Dim numLines, numChars As Integer
        Dim strContent As String
        Dim fntPrint As New Font("Verdana", 10)
        ' The printed text is the selected topic title, a blank line, then the lesson. It is
        ' rebuilt on every page, so the title and lesson must not change during a job, or intPos
        ' would index into different text.
        strContent = cboGrammar.Text & vbCrLf & vbCrLf & txtGrammar.Text
        ' The printable area is the paper size minus the margins, in hundredths of an inch. For
        ' example, 850 by 1100 paper with 100 on every side leaves 650 wide and 900 high.
        With PrintDocument1.DefaultPageSettings
            intPrintAreaHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            intPrintAreaWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
        End With
        intLeftMargin = PrintDocument1.DefaultPageSettings.Margins.Left
        intTopMargin = PrintDocument1.DefaultPageSettings.Margins.Top
        ' PaperSize reports portrait dimensions even in landscape, so width and height are swapped
        ' to describe the page as it is actually printed.
        If PrintDocument1.DefaultPageSettings.Landscape Then
            intTemp = intPrintAreaHeight
            intPrintAreaHeight = intPrintAreaWidth
            intPrintAreaWidth = intTemp
        End If
        ' This is a first estimate of lines per page; MeasureString overwrites numLines as an
        ' output below. The Double result of the division is converted to Integer by rounding.
        numLines = intPrintAreaHeight / fntPrint.Height
        rectPrintingArea = New RectangleF(intLeftMargin, intTopMargin, intPrintAreaWidth, intPrintAreaHeight)
        ' LineLimit lays out only whole lines. The character count MeasureString returns then
        ' matches what DrawString really shows, so no half-clipped line at the bottom is counted
        ' as printed and skipped.
        fmt = New StringFormat(StringFormatFlags.LineLimit)
        ' Mid is 1-based, so intPos + 1 starts at the first unprinted character. MeasureString
        ' reports in numChars how many of the remaining characters fit in the printable area, and
        ' in numLines how many lines they take.
        e.Graphics.MeasureString(Mid(strContent, intPos + 1), fntPrint, New SizeF(intPrintAreaWidth, intPrintAreaHeight), fmt, numChars, numLines)
        ' The same substring, font, area and format are used as in the measurement, so the text
        ' drawn on this page is exactly the numChars characters that were counted.
        e.Graphics.DrawString(Mid(strContent, intPos + 1), fntPrint, Brushes.Black, rectPrintingArea, fmt)
        ' The font and format are created anew for every page, so they are disposed at the end of
        ' each page.
        fntPrint.Dispose() : fmt.Dispose()
        ' Worked example: with 3000 characters in total and 1800 fitting on page one, intPos
        ' becomes 1800, which is less than 3000, so another page follows. Page two starts at
        ' character 1801; if the remaining 1200 fit, intPos reaches 3000, the job ends and intPos
        ' is reset.
        intPos += numChars
        If intPos < strContent.Length Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            intPos = 0
        End If
    End Sub

    ''' <summary>
    ''' The case numbers are the positions at which Load adds the titles, 0 to 12. Any other index,
    ''' such as -1 when nothing is selected, matches no case and leaves the text unchanged.
    ''' </summary>
    Private Sub cboGrammar_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGrammar.SelectedIndexChanged
        Select Case cboGrammar.SelectedIndex
            Case 0
                txtGrammar.Text = "ល្បះ is a group of words which have enough meanings and are ended by mark: (។), (?) or (!)." & vbCrLf & vbCrLf & _
                    "Ex: កូនចូលរៀននៅម៉ោង ១២ និង ៣០ នាទី។" & vbCrLf & "តើកូនទៅរៀនម៉ោងប៉ុន្មាន?" & vbCrLf & "ជិតដល់ម៉ោងហើយ! ប្រយ័ត្នទៅសាលាមិនទាន់ពេលណា៎!" & vbCrLf & vbCrLf & _
                    "ល្បះ has 4 kinds:" & vbCrLf & "ល្បះបញ្ជាក់ (Certified sentence): is a sentence for showing and is ended by a mark (។)." & vbCrLf & _
                    vbTab & "Ex: សៅមានពោត និងចេកទុំ។ " & vbCrLf & "ល្បះសំនួរ (Interrogative sentence): is a sentence for asking and is ended by a mark (?)." & vbCrLf & _
                    vbTab & "Ex: តើអ្នកណាធ្វើចំនីសំរាប់ឯង?" & vbCrLf & "ល្បះឧទាន (Exclamation sentence): is a sentence for showing excited expression and are ended by a mark (!)." & vbCrLf & _
                    vbTab & "Ex: អៃយ៉ា! អ្នកទាំងអស់គ្នាឆ្លាតណាស់!" & vbCrLf & _
                    "ល្បះបញ្ជា (Imperative sentence): is a sentence to order or suggest someone to do something and is ended by a mark (។)." & vbCrLf & _
                    vbTab & "Ex: កុំដើររហេតរហូតនៅពេលកំពុងរៀន។"
            Case 1
                txtGrammar.Text = "A sentence has 2 parts of a group of words." & vbCrLf & "កន្សោមប្រធាន  tell about people (animals, objects) are mentioned in a sentence." & _
                    vbCrLf & vbCrLf & "Ex: ផ្ទះយើងស្អាតណាស់។" & vbTab & "Word: ផ្ទះយើង ជាកន្សោមប្រធាន។" & vbCrLf & vbCrLf & _
                    "កន្សោមកិរិយា tell about action or state of predicate subjects and predicate verbs are started by verbs." & vbCrLf & _
                    "Ex: អាវនេះថ្មីជានិច្ច។" & vbTab & "Word: ថ្មីជានិច្ច ជាកន្សោមកិរិយា។"
            Case 2
                txtGrammar.Text = "នាម is a word identifying people, animal, plant, object, time and place." & vbCrLf & _
                    "Ex: ធីតាស្រលាញ់ឆ្កែ។" & vbTab & "Words: ធីតា and ឆ្កែ ជានាម។"
            Case 3
                txtGrammar.Text = "កិរិយាស័ព្ទ is a word showing about physical and mental actions and movement of  objects or nature." & vbCrLf & _
                    "Ex: សំស្រលាញ់សៅ។" & vbTab & "Word: ស្រលាញ់ ជាកិរិយាស័ព្ទ។"
            Case 4
                txtGrammar.Text = "គុណនាម is a word identifying a state of noun which is left of it." & vbCrLf & _
                    "Ex: តុលាជាក្មេងឆ្លាត។" & vbCrLf & "សៅមានរូបរាងអាក្រក់។" & vbCrLf & _
                    "Words: ឆ្លាត and អាក្រក់ ជាគុណនាម។"
            Case 5
                txtGrammar.Text = "គុណកិរិយា is a word identifying a state of adjective or verb which is left of it." & vbCrLf & _
                    "Ex: គាត់ច្រៀងពិរោះ។" & vbCrLf & "នាងរត់យ៉ាងលឿន។" & vbCrLf & _
                    "Words: ពិរោះ and យ៉ាងលឿន ជាគុណកិរិយា។"
            Case 6
                txtGrammar.Text = "ពាក្យន័យដូច is a word which can be used to replace another word and has repeated meanings." & vbCrLf & _
                    "Ex: សុខាសប្បាយចិត្ត ព្រោះមនុស្សក្នុងផ្ទះរីករាយ។" & vbCrLf & _
                    "Words: សប្បាយចិត្ត and រីករាយ ជាពាក្យន័យដូច។"
            Case 7
                txtGrammar.Text = "ពាក្យន័យផ្ទុយ is a word which means the opposite of another word." & vbCrLf & _
                    "Ex: ចិន្តាស្រលាញ់មនុស្សល្អ តែនាងស្អប់មនុស្សអាក្រក់។" & vbCrLf & _
                    "Words: ស្រលាញ់ and ស្អប់ ជាពាក្យន័យផ្ទុយ។"
            Case 8
                txtGrammar.Text = "ឈ្នាប់ចង is a word which links different parts of a sentence." & vbCrLf & _
                    "Words: និង រឺ តែ ហើយនិង រឺក៏ ប៉ុន្តែ ជាឈ្នាប់ចង។" & vbCrLf & _
                    "Ex: អ្នកភូមិយើង ដាំកប្បាស និងថ្នាំជក់។" & vbCrLf & _
                    "តើអ្នករស់នៅតំបន់ភ្នំ រឺតំបន់ទំនាប។"
            Case 9
                txtGrammar.Text = "ធ្នាក់; is a word which is used with a noun/pronoun to show how it is linked to another word." & vbCrLf & _
                "Words: ក្បែរ ជិត លើ ក្រោយ... ជាធ្នាក់។" & vbCrLf & _
                "Ex: ម្តាយយើងដាំត្រកួន ក្បែរអណ្តូងទឹក។" & vbCrLf & _
                "ជនជាតិភាគតិច ច្រើនដាំដំនាំលើភ្នំ។"
            Case 10
                txtGrammar.Text = "Simple statements can be turned into questions by adding the question word dtay? (ទេ?) at the end of the sentence:" & vbCrLf & _
                    "Ex: ភាសាខ្មែរពិបាក។ pee-a-saa k’mai bpi-baak (Cambodian is difficult.)" & vbCrLf & _
                    "ភាសាខ្មែរពិបាកទេ? pee-a-saa k’mai bpi-baak dtay? (Is Cambodian difficult?)" & vbCrLf & vbCrLf & _
                    "Another common question form, similar to the English ‘…, isn’t it?’ , ‘…, aren’t they?’ is formed by adding mairn dtay? (មែនទេ?) at the end of the sentence:" & vbCrLf & _
                    "មកពីភ្នំពេញមែនទេ? moak bpee p’nOOm bpeun mairn dtay? ((You) come from Phnom Penh, don’t you?)" & vbCrLf & _
                    "៥០០រៀលមែនទេ? bprum roy ree-ul mairn dtay? (It’s 500 riels, isn’t it?)" & vbCrLf & vbCrLf & _
                    "Other useful question words are:" & vbCrLf & _
                    "ay/a-way? (អី/អ្វី? What)" & vbCrLf & vbTab & _
                    "លោកឈ្មោះអី? loak ch’moo-ah ay? (What is your name?)" & vbCrLf & vbTab & _
                    "លោកធ្វើការអី? loak t’wer gaa ay? (What (job) do you do?)" & vbCrLf & vbCrLf & _
                    "bpon-maan? (ប៉ុន្មាន? How much/how many?)" & vbCrLf & vbTab & _
                    "ថ្លៃប៉ុន្មាន? t’lai bpon-maan? (How much is the price?)" & vbCrLf & vbTab & _
                    "អាយុប៉ុន្មានឆ្នាំហើយ? aa-yOO bpon-maan ch’num hai-ee? (How old are you?)" & vbCrLf & vbCrLf & _
                    "(ai) naa/(ee)-naa? (ឯណា? (at) where?)" & vbCrLf & vbTab & _
                    "នៅឯណា? nou ai-naa? (Where is (it)?)" & vbCrLf & vbTab & _
                    "រៀននៅឯណា? ree-un nou ai-naa? (Where do (you) study?)" & vbCrLf & vbCrLf & _
                    "Notice that ai/ee is dropped in sentence like these:" & vbCrLf & vbTab & _
                    "មកពីណា? moak bpee naa? (Where do (you) come from?)" & vbCrLf & vbTab & _
                    "លោកទៅណា? loak dtou naa? (Where are you going?)" & vbCrLf & vbCrLf & _
                    "nay-uk naa? (នរណា? who?)" & vbCrLf & vbTab & _
                    "អ្នកណាប្រាប់គាត់? nay-uk naa bprup goa-ut? (Who told him?)" & vbCrLf & vbTab & _
                    "យើងទៅជួបអ្នកណា? yerng dtou joo-up nay-uk naa? (Who are we going to meet?)" & vbCrLf & vbCrLf & _
                    "maych baan jee-a/hait ay baan jee-a (ម៉េចបានជា/ហេតុអីបានជា…? Why?)" & vbCrLf & vbTab & _
                    "ម៉េចបានជាលោកមិនទៅ? maych baan jee-a loak meun dtou? (Why aren’t you going?)" & vbCrLf & vbTab & _
                    "ហេតុអីបានជាលោកចេះភាសាខ្មែរ? hait ay baan jee-a loak jeh pee-a-saa k’mai? (Why can you speak Cambodian?)" & vbCrLf & vbCrLf & _
                    "(bpee) ong-gul? ((ពី)អង្កាល់? When?)" & vbCrLf & vbTab & _
                    "If a question refers to the future, use ong-ul? (អង្កាល់?), and if it refers to the past use bpee ong-gul? (ពីអង្កាល់?)" & vbCrLf & vbTab & _
                    "លោកមកដល់ពីអង្កាល់? loak moak dol bpee ong-gul? (When did you arrive?)" & vbCrLf & vbTab & _
                    "យើងចេញអង្កាល់? yerng jeuñ ong-gul? (When are we leaving?)"
            Case 11
                txtGrammar.Text = "The negative is formed by placing meun (មិន) in front of the adjective or main verb and, optionally, dtay (ទេ) at the end of the phrase or sentence:" & vbCrLf & _
                    "មិនឆ្ងាយទេ meun ch’ngai dtay  (not far)" & vbCrLf & _
                    "មិនស្រួលទេ meun s’roo-ul dtay (not easy)" & vbCrLf & vbCrLf & _
                    "The negative of mee-un, ‘to have’ , is k’mee-un or meun mee-un:" & vbCrLf & _
                    "គ្មានលុយទេ k'mee-un loo-ee dtay. ((They) don’t have any money.)"
            Case 12
                txtGrammar.Text = "The order of words in a sentence tends to follow the pattern (subject + verb + object). Relative clauses are introduced by the word dail (ដែល= which, where, who, that etc.):" & vbCrLf & _
                    "សាលាដែលគេបង្រៀនថៃ saalaa dail gay bong-ree-un tai (The school where they teach Thai.)" & vbCrLf & _
                    "បងស្រីដែលជាគ្រូ borng s’ray dail jee-a kroo (My older sister who is a teacher.)" & vbCrLf & _
                    "ផ្ទះដែលយើងទិញ p’dtay-ah dail yerng dteuñ (The house which we bought.)"
        End Select

    End Sub

    ''' <summary>
    ''' The titles must be added in the same order as the cases in cboGrammar_SelectedIndexChanged.
    ''' Adding or reordering a topic means changing both places together.
    ''' </summary>
    Private Sub frmGrammar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me.cboGrammar.Items
            .Add("១- ល្បះ (Sentence)")
            .Add("២- កន្សោមប្រធាន និង កន្សោមកិរិយា (Predicate subjects and predicate verbs)")
            .Add("៣- នាម (Noun)")
            .Add("៤- កិរិយាស័ព្ទ (Verb)")
            .Add("៥- គុណនាម (Adjective)")
            .Add("៦- គុណកិរិយា (Adverb)")
            .Add("៧- ពាក្យន័យដូច (Synonym)")
            .Add("៨- ពាក្យន័យផ្ទុយ (Antonym)")
            .Add("៩- ឈ្នាប់ចង (Conjunction)")
            .Add("១០- ធ្នាក់ (Preposition)")
            .Add("១១- ប្រយោគសំនួរ (Question Sentence)")
            .Add("១២- ប្រយោគបដិសេធ (Negative sentences)")
            .Add("១៣- លំដាប់ពាក្យ (Word order)")
        End With
        ' Moving the selection from none to 0 raises SelectedIndexChanged, so the first lesson is
        ' already shown when the form opens.
        cboGrammar.SelectedIndex = 0
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' On each resize, the title label is set to the form's width; its position and height stay as
    ''' they are.
    ''' </summary>
    Private Sub frmGrammar_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        lblTitle.Width = Me.Width
    End Sub
End Class
