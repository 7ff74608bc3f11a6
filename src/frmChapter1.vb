' Shows chapter one of a lesson database next to a freehand drawing pad. On load it opens a Jet
' connection and fills the chapter title, the intro text and the lesson-number list. Picking a
' lesson reruns a query into the shared recordset rst, and valueTobox plays the current row's
' Flash file. The Next and Previous buttons step rst but stop at its ends. The mouse handlers draw
' on lblDraw with the shared pen p, whose color and width come from the color dialog and the size
' list.
Option Strict Off
Option Explicit On
Public Class frmChapter1
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
    
    Private meW As Integer
    Private meH As Integer
    Private tvW As Integer
    Private tvH As Integer

    Dim br As Brush = New SolidBrush(Color.Black)
    ''' <summary>
    ''' The pen is 3 wide until a size is picked.
    ''' </summary>
    Dim p As Pen = New Pen(br, 3)
    ''' <summary>
    ''' Holds the last point of the current stroke; the mouse handlers update it.
    ''' </summary>
    Dim x, y As Integer
    Dim ex, ey As Integer
    Dim isDown As Boolean
    Dim con As New OleDb.OleDbConnection
    Dim ds As New DataSet

    Dim cnn As New ADODB.Connection
    ''' <summary>
    ''' Shared by queryLes, valueTobox and the navigation buttons; it is only open once a lesson has
    ''' been selected.
    ''' </summary>
    Dim rst As New ADODB.Recordset
    Private Sub frmChapter1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        lblTitle.Width = Me.Width
    End Sub

   
    Private Sub lblDraw_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDraw.MouseDown
        x = e.X
        y = e.Y
        isDown = True
    End Sub

    ''' <summary>
    ''' Each move draws one segment from the previous point and then advances it, so a stroke is a
    ''' chain of short connected lines.
    ''' </summary>
    Private Sub lblDraw_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDraw.MouseMove
        If (isDown = True) Then
            Using g As Graphics = lblDraw.CreateGraphics()
                g.DrawLine(p, x, y, e.X, e.Y)
            End Using
            x = e.X : y = e.Y
        End If
    End Sub

    Private Sub lblDraw_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDraw.MouseUp
        isDown = False
    End Sub

    Private Sub btnDClear_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using g As Graphics = lblDraw.CreateGraphics()
            g.Clear(lblDraw.BackColor)
        End Using
    End Sub

    Private Sub btnColor_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cdlColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            p.Color = cdlColor.Color
        End If
    End Sub

    Private Sub cboSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSize.SelectedIndexChanged
        ' Option Strict Off lets the selected text, such as "6", convert implicitly to the pen
        ' width.
        p.Width = cboSize.Text
    End Sub

    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Moving past the last row sets EOF, so step back. With three rows, Next on row 3 lands on
        ' EOF and returns to row 3, which leaves valueTobox a valid row to read.
        rst.MoveNext()
        If (rst.EOF = True) Then
            rst.MovePrevious()
        End If
        valueTobox()
    End Sub

    Private Sub cmdPre_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPre.Click
        ' Mirrors cmdNext: past the first row BOF is set, so move forward again.
        rst.MovePrevious()
        If (rst.BOF = True) Then
            rst.MoveNext()
        End If
        valueTobox()
    End Sub

    Private Sub frmChapter1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strCon As String
        Dim rstSub As New ADODB.Recordset

        strCon = "Provider=Microsoft.Jet.OleDb.4.0; Data Source=" & _
         System.Windows.Forms.Application.StartupPath & "\reankhmer.mdb"
        cnn.ConnectionString = strCon
        cnn.Open()

        Dim strSelect As String

        ' The join repeats the chapter title and description on every lesson row, so they are read
        ' from the first row only.
        strSelect = "Select ch_title, ch_desc,les_num From tblChapter ch, tblLesson les Where ch.ch_id=les.ch_id and ch.ch_num=1"
        rstSub.Open(strSelect, cnn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        rstSub.MoveFirst()

        lblChap_hide.Text = rstSub.Fields.Item("ch_title").Value
        txtIntro.Text = rstSub.Fields.Item("ch_desc").Value
        lblChapter.Text = "Chapter 1: "
        lblChapter.Text = lblChapter.Text & lblChap_hide.Text

        ' Each row adds one lesson number, in the order the query returns them.
        While rstSub.EOF <> True
            cboLesson.Items.Add(CType(rstSub.Fields.Item("les_num").Value, Integer))
            rstSub.MoveNext()
        End While
        rstSub.Close()

        ' Selecting index 0 raises cboLesson_SelectedIndexChanged, which queries and shows the
        ' first lesson, so cnn must already be open here.
        cboLesson.SelectedIndex = 0

        With cboSize
            .Items.Add(2)
            .Items.Add(4)
            .Items.Add(6)
            .Items.Add(8)
            .Items.Add(10)
        End With

    End Sub
    Private Sub frmChapter1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Closing the connection also closes the recordsets still open on it.
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Copies the current row's file name and lesson title into the hidden labels, then shows the
    ''' title and points the Flash control at that file under the flash folder beside the
    ''' executable.
    ''' </summary>
    Sub valueTobox()
        lblFlash_hide.Text = rst.Fields.Item("filename").Value
        lblLes_hide.Text = rst.Fields.Item("les_title").Value

        lblLesson.Text = ""
        lblLesson.Text = lblLes_hide.Text

        exFlash.Movie = System.Windows.Forms.Application.StartupPath & "\flash\" & lblFlash_hide.Text

    End Sub

    Private Sub cboLesson_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLesson.SelectedIndexChanged

        ' State 1 is adStateOpen; the recordset is closed first because ADO rejects opening a
        ' recordset that is already open.
        If (rst.State = 1) Then
            rst.Close()
        End If

        queryLes()
        ' Starts at the first sub-lesson of the newly selected lesson.
        rst.MoveFirst()
        valueTobox()

    End Sub

    Sub queryLes()
        Dim strSQL As String

        ' The lesson number passes through CInt before concatenation, so only an integer reaches
        ' the SQL text.
        strSQL = "Select les_title,filename From tblLesson les, tblSubLesson sub, tblChapter ch Where les.les_id=sub.les_id and ch.ch_id=les.ch_id and ch_num=1 and les.les_num=" & CInt(cboLesson.Text)
        rst.Open(strSQL, cnn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
    End Sub

    Private Sub cmdColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColor.Click
        If cdlColor.ShowDialog = Windows.Forms.DialogResult.OK Then
            p.Color = cdlColor.Color
        End If
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Using g As Graphics = lblDraw.CreateGraphics()
            g.Clear(lblDraw.BackColor)
        End Using
    End Sub

    ''' <summary>
    ''' Each click creates and shows a new instance, placed in the same MDI parent as this form.
    ''' </summary>
    Private Sub cmdVowel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVowel.Click
        Dim vowel As New frmVowels

        vowel.MdiParent = Me.MdiParent

        vowel.Show()
    End Sub

    Private Sub cmdNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNumber.Click
        Dim number As New frmNumbers

        number.MdiParent = Me.MdiParent

        number.Show()
    End Sub


    Private Sub cmdConsonant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConsonant.Click
        Dim consonant As New frmConsonants

        consonant.MdiParent = Me.MdiParent

        consonant.Show()
    End Sub

    Private Sub cmdIndependence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIndependence.Click
        Dim independence As New frmIndependence

        independence.MdiParent = Me.MdiParent

        independence.Show()
    End Sub
End Class
