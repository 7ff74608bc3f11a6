''' <summary>
''' Runs a timed drill in which the player sorts 33 randomly chosen picture tiles into seven groups
''' by dragging them into five slots. On load it opens a Jet database through ADO, draws 33 distinct
''' rows of tblTestLevel, shows each row's picture on a tile and stores the row's group number in
''' that tile's Tag. Hovering a tile copies its Tag into the shared field gCh, and a drop into a
''' slot stores both the picture and gCh there, so the group travels beside the image rather than
''' inside the drag data. The check button scores the five slots against the first slot's group and
''' fills that group's result box. The start button and Timer1 count mn down from 300 and report the
''' score when all seven boxes are filled, when time runs out or when the player stops.
''' </summary>
Public Class frmTest

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Connect to Databass "

    ''' <summary>
    ''' Form-wide ADO connection to the Jet database. frmTest_Load must open it before rst, because
    ''' the recordset is opened on this connection and can't be opened without it.
    ''' </summary>
    Private cnn As New ADODB.Connection
    ''' <summary>
    ''' Holds the tblTestLevel rows that getRandPic reads. It is opened with a static cursor so
    ''' RecordCount gives the real row count that sets the random range; ADO reports -1 for a
    ''' forward-only cursor, which would leave no valid range.
    ''' </summary>
    Private rst As New ADODB.Recordset

#End Region

    ''' <summary>
    ''' Closing the form raises Closed, so frmTest_Closed then releases the database connection.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    Private Sub frmTest_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Closing the connection also closes the recordsets still open on it.
        cnn.Close()
    End Sub

    ''' <summary>
    ''' The order of steps matters: getImg must exist before put33con fills it, the connection must
    ''' be open before rst, rst must be open before getRandPic reads RecordCount, and getRandPic
    ''' must have filled getPic and getCheck before put33con reads them.
    ''' </summary>
    Private Sub frmTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' New Image(32) gives indexes 0 to 32, one per tile. Tile pN always uses index N - 1, here
        ' and in getPic and getCheck.
        getImg = New Image(32) {}
        Dim s As String
        ' Jet 4.0 OLE DB provider, with the database file expected in the application's startup
        ' folder; cnn.Open raises an error if the file isn't there.
        s = "Provider=Microsoft.Jet.OleDb.4.0; Data Source=" & Application.StartupPath & "\reankhmer.mdb"
        cnn.ConnectionString = s
        cnn.Open()
        ' Only rows with type = 1 form the pool the 33 tiles are drawn from.
        s = "Select * From tblTestLevel Where type=1"
        rst.Open(s, cnn, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        getRandPic()

        put33con()
        ' Controls raise DragEnter and DragDrop only when AllowDrop is True, so this has to run
        ' before the first drag.
        AllowDropPic()

        ' Calling the Clear handler empties the five slots and sets their Tag to 0, so cmdCheck
        ' reads a number from every slot even before anything has been dropped.
        cmdClear_Click(sender, e)
        ' The group box stays disabled until Start is pressed; cmdStart_Click switches it on and
        ' off together with Timer1.
        GroupBox1.Enabled = False
        txtTime.Text = "300"
        ' mn = 300 marks a fresh round. cmdStart_Click clears the score and the result boxes only
        ' when it sees this value.
        mn = 300
    End Sub

    ''' <summary>
    ''' Returns False when num already occurs in getR and True otherwise, including when getR is
    ''' still Nothing before the first pick. Example: num 4 against {7, 4} returns False at i = 1,
    ''' while num 9 returns True after the loop ends.
    ''' </summary>
    Private Function checkRand(ByVal num As Integer, ByVal getR() As Integer) As Boolean
        If IsNothing(getR) = False Then
            Dim i As Integer
            For i = 0 To UBound(getR)
                If num = getR(i) Then
                    Return False
                End If
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Draws 33 distinct row indexes into getRand. It then copies every row's t_name and check into
    ''' gP and gC in recordset order, and finally looks up each drawn index in those arrays to fill
    ''' getPic and getCheck, so getPic(i) and getCheck(i) describe the same row.
    ''' </summary>
    Private Sub getRandPic()
        ' getPic and getRand start empty, so the draw loop and the lookup loop append from index
        ' 0; every array here grows one element at a time through ReDim Preserve.
        getPic = Nothing
        getRand = Nothing
        Dim x, i As Integer
        Dim upNum As Integer
        Dim downNum As Integer = 0
        ' Indexes run from 0 to RecordCount - 1, the same order MoveFirst and MoveNext walk below.
        ' The loop needs at least 33 rows: with fewer, 33 distinct indexes don't exist and the
        ' exit is never reached.
        upNum = rst.RecordCount - 1
        ' Randomize without an argument seeds Rnd from the system timer, so each load draws a
        ' different set of rows.
        Randomize()
        While 1
            ' Rnd returns a value in [0, 1), so Int((upNum + 1) * Rnd()) covers 0 to upNum evenly.
            ' With 40 rows, upNum is 39, the product stays below 40 and Int yields 0 to 39.
            x = Int((upNum - downNum + 1) * Rnd() + downNum)
            ' A repeated index is dropped and drawn again, so getRand never holds duplicates.
            ' Repeats grow more frequent as the set fills, which is why the loop has no fixed
            ' number of passes.
            If checkRand(x, getRand) = True Then
                If IsNothing(getRand) Then
                    ReDim getRand(0)
                Else
                    ReDim Preserve getRand(UBound(getRand) + 1)
                End If
                getRand(UBound(getRand)) = x
                ' UBound 32 means 33 elements, one for each tile p1 to p33.
                If UBound(getRand) = 32 Then
                    Exit While
                End If
            End If
        End While
        ' Rewinds the recordset so the copy starts at the row that index 0 refers to.
        rst.MoveFirst()
        ' Copies the whole recordset, not just the 33 picks, so each random index can be resolved
        ' by an array lookup instead of moving the cursor.
        For i = 0 To rst.RecordCount - 1
            If IsNothing(gP) Then
                ReDim gP(0)
            Else
                ReDim Preserve gP(UBound(gP) + 1)
            End If
            If IsNothing(gC) Then
                ReDim gC(0)
            Else
                ReDim Preserve gC(UBound(gC) + 1)
            End If
            ' t_name becomes the file name, without .jpg, that put33con loads; check becomes the
            ' group number stored in the tile's Tag.
            gP(UBound(gP)) = rst.Fields("t_name").Value
            gC(UBound(gC)) = rst.Fields("check").Value
            rst.MoveNext()
        Next
        ' getRand(i) selects the row for tile p(i + 1). For example, getRand(0) = 12 gives p1 the
        ' name and group of the thirteenth row.
        For i = 0 To UBound(getRand)
            If IsNothing(getPic) Then
                ReDim getPic(0)
            Else
                ReDim Preserve getPic(UBound(getPic) + 1)
            End If
            If IsNothing(getCheck) Then
                ReDim getCheck(0)
            Else
                ReDim Preserve getCheck(UBound(getCheck) + 1)
            End If
            getPic(UBound(getPic)) = gP(getRand(i))
            getCheck(UBound(getCheck)) = gC(getRand(i))
        Next
    End Sub

    ''' <summary>
    ''' Loads the 33 chosen pictures into getImg, shows getImg(i) on tile p(i + 1) and stores
    ''' getCheck(i) as that tile's Tag. Image.FromFile raises an exception if a file is missing or
    ''' isn't a valid image, and nothing in this method catches it.
    ''' </summary>
    Private Sub put33con()
        Dim i As Integer
        For i = 0 To 32
            ' The path is the startup folder, then images/test/, then the row's t_name with .jpg
            ' appended; a name abc gives StartupPath & "/images/test/abc.jpg".
            getImg(i) = System.Drawing.Image.FromFile(Application.StartupPath & "/images/test/" & getPic(i) & ".jpg")
        Next
        ' getImg keeps its own reference to every picture, so a MouseDown handler can put a tile's
        ' picture back after a failed drag.
        p1.Image = getImg(0)
        p2.Image = getImg(1)
        p3.Image = getImg(2)
        p4.Image = getImg(3)
        p5.Image = getImg(4)
        p6.Image = getImg(5)
        p7.Image = getImg(6)
        p8.Image = getImg(7)
        p9.Image = getImg(8)
        p10.Image = getImg(9)
        p11.Image = getImg(10)
        p12.Image = getImg(11)
        p13.Image = getImg(12)
        p14.Image = getImg(13)
        p15.Image = getImg(14)
        p16.Image = getImg(15)
        p17.Image = getImg(16)
        p18.Image = getImg(17)
        p19.Image = getImg(18)
        p20.Image = getImg(19)
        p21.Image = getImg(20)
        p22.Image = getImg(21)
        p23.Image = getImg(22)
        p24.Image = getImg(23)
        p25.Image = getImg(24)
        p26.Image = getImg(25)
        p27.Image = getImg(26)
        p28.Image = getImg(27)
        p29.Image = getImg(28)
        p30.Image = getImg(29)
        p31.Image = getImg(30)
        p32.Image = getImg(31)
        p33.Image = getImg(32)
        ' Each Tag holds the group number from the check column. MouseEnter copies it into gCh,
        ' and a drop carries it into the slot that cmdCheck reads.
        p1.Tag = getCheck(0)
        p2.Tag = getCheck(1)
        p3.Tag = getCheck(2)
        p4.Tag = getCheck(3)
        p5.Tag = getCheck(4)
        p6.Tag = getCheck(5)
        p7.Tag = getCheck(6)
        p8.Tag = getCheck(7)
        p9.Tag = getCheck(8)
        p10.Tag = getCheck(9)
        p11.Tag = getCheck(10)
        p12.Tag = getCheck(11)
        p13.Tag = getCheck(12)
        p14.Tag = getCheck(13)
        p15.Tag = getCheck(14)
        p16.Tag = getCheck(15)
        p17.Tag = getCheck(16)
        p18.Tag = getCheck(17)
        p19.Tag = getCheck(18)
        p20.Tag = getCheck(19)
        p21.Tag = getCheck(20)
        p22.Tag = getCheck(21)
        p23.Tag = getCheck(22)
        p24.Tag = getCheck(23)
        p25.Tag = getCheck(24)
        p26.Tag = getCheck(25)
        p27.Tag = getCheck(26)
        p28.Tag = getCheck(27)
        p29.Tag = getCheck(28)
        p30.Tag = getCheck(29)
        p31.Tag = getCheck(30)
        p32.Tag = getCheck(31)
        p33.Tag = getCheck(32)
    End Sub

    ''' <summary>
    ''' Makes every tile and slot a drop target. The slots pic1 to pic5 have DragDrop handlers that
    ''' take the picture, and the tiles p1 to p33 have DragEnter handlers that set the cursor
    ''' effect.
    ''' </summary>
    Private Sub AllowDropPic()
        p1.AllowDrop = True
        p2.AllowDrop = True
        p3.AllowDrop = True
        p4.AllowDrop = True
        p5.AllowDrop = True
        p6.AllowDrop = True
        p7.AllowDrop = True
        p8.AllowDrop = True
        p9.AllowDrop = True
        p10.AllowDrop = True
        p11.AllowDrop = True
        p12.AllowDrop = True
        p13.AllowDrop = True
        p14.AllowDrop = True
        p15.AllowDrop = True
        p16.AllowDrop = True
        p17.AllowDrop = True
        p18.AllowDrop = True
        p19.AllowDrop = True
        p20.AllowDrop = True
        p21.AllowDrop = True
        p22.AllowDrop = True
        p23.AllowDrop = True
        p24.AllowDrop = True
        p25.AllowDrop = True
        p26.AllowDrop = True
        p27.AllowDrop = True
        p28.AllowDrop = True
        p29.AllowDrop = True
        p30.AllowDrop = True
        p31.AllowDrop = True
        p32.AllowDrop = True
        p33.AllowDrop = True
        pic1.AllowDrop = True
        pic2.AllowDrop = True
        pic3.AllowDrop = True
        pic4.AllowDrop = True
        pic5.AllowDrop = True
    End Sub

#Region " Drag and Drop "

    ''' <summary>
    ''' Pressing on a tile starts a drag that carries its picture with the Copy effect. DoDragDrop
    ''' doesn't return until the drop or the cancel. The group isn't part of the drag data; the slot
    ''' takes it from gCh, which p1_MouseEnter set when the pointer entered the tile.
    ''' </summary>
    Private Sub p1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p1.MouseDown
        Try
            p1.DoDragDrop(p1.Image, DragDropEffects.Copy)
        Catch ex As Exception
            ' Any exception from the drag shows the message and puts the tile's loaded picture
            ' back, getImg(0) for p1. Every tile handler follows the same rule: pN restores
            ' getImg(N - 1).
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p1.Image = getImg(0)

        End Try

    End Sub

    Private Sub p2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p2.MouseDown
        Try
            p2.DoDragDrop(p2.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p2.Image = getImg(1)

        End Try

    End Sub

    Private Sub p3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p3.MouseDown
        Try
            p3.DoDragDrop(p3.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p3.Image = getImg(2)
        End Try

    End Sub

    Private Sub p4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p4.MouseDown
        Try
            p4.DoDragDrop(p4.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p4.Image = getImg(3)
        End Try

    End Sub

    Private Sub p5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p5.MouseDown
        Try
            p5.DoDragDrop(p5.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p5.Image = getImg(4)
        End Try

    End Sub

    Private Sub p6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p6.MouseDown
        Try
            p6.DoDragDrop(p6.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p6.Image = getImg(5)

        End Try

    End Sub

    Private Sub p7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p7.MouseDown
        Try
            p7.DoDragDrop(p7.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p7.Image = getImg(6)

        End Try

    End Sub

    Private Sub p8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p8.MouseDown
        Try
            p8.DoDragDrop(p8.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p8.Image = getImg(7)

        End Try

    End Sub

    Private Sub p9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p9.MouseDown
        Try
            p9.DoDragDrop(p9.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p9.Image = getImg(8)

        End Try

    End Sub

    Private Sub p10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p10.MouseDown
        Try
            p10.DoDragDrop(p10.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p10.Image = getImg(9)

        End Try

    End Sub

    Private Sub p11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p11.MouseDown
        Try
            p11.DoDragDrop(p11.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p11.Image = getImg(10)

        End Try

    End Sub

    Private Sub p12_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p12.MouseDown
        Try
            p12.DoDragDrop(p12.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p12.Image = getImg(11)

        End Try

    End Sub

    Private Sub p13_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p13.MouseDown
        Try
            p13.DoDragDrop(p13.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p13.Image = getImg(12)

        End Try

    End Sub

    Private Sub p14_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p14.MouseDown
        Try
            p14.DoDragDrop(p14.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p14.Image = getImg(13)

        End Try

    End Sub

    Private Sub p15_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p15.MouseDown
        Try
            p15.DoDragDrop(p15.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p15.Image = getImg(14)

        End Try

    End Sub

    Private Sub p16_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p16.MouseDown
        Try
            p16.DoDragDrop(p16.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p16.Image = getImg(15)

        End Try

    End Sub

    Private Sub p17_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p17.MouseDown
        Try
            p17.DoDragDrop(p17.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p17.Image = getImg(16)

        End Try

    End Sub

    Private Sub p18_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p18.MouseDown
        Try
            p18.DoDragDrop(p18.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p18.Image = getImg(17)

        End Try

    End Sub

    Private Sub p19_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p19.MouseDown
        Try
            p19.DoDragDrop(p19.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p19.Image = getImg(18)

        End Try

    End Sub

    Private Sub p20_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p20.MouseDown
        Try
            p20.DoDragDrop(p20.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p20.Image = getImg(19)

        End Try

    End Sub

    Private Sub p21_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p21.MouseDown
        Try
            p21.DoDragDrop(p21.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p21.Image = getImg(20)

        End Try

    End Sub

    Private Sub p22_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p22.MouseDown
        Try
            p22.DoDragDrop(p22.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p22.Image = getImg(21)

        End Try

    End Sub

    Private Sub p23_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p23.MouseDown
        Try
            p23.DoDragDrop(p23.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p23.Image = getImg(22)

        End Try

    End Sub

    Private Sub p24_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p24.MouseDown
        Try
            p24.DoDragDrop(p24.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p24.Image = getImg(23)
        End Try

    End Sub

    Private Sub p25_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p25.MouseDown
        Try
            p25.DoDragDrop(p25.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p25.Image = getImg(24)

        End Try

    End Sub

    Private Sub p26_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p26.MouseDown
        Try
            p26.DoDragDrop(p26.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p26.Image = getImg(25)

        End Try

    End Sub

    Private Sub p27_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p27.MouseDown
        Try
            p27.DoDragDrop(p27.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p27.Image = getImg(26)

        End Try

    End Sub

    Private Sub p28_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p28.MouseDown
        Try
            p28.DoDragDrop(p28.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p28.Image = getImg(27)

        End Try

    End Sub

    Private Sub p29_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p29.MouseDown
        Try
            p29.DoDragDrop(p29.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p29.Image = getImg(28)

        End Try

    End Sub

    Private Sub p30_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p30.MouseDown
        Try
            p30.DoDragDrop(p30.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p30.Image = getImg(29)

        End Try

    End Sub

    Private Sub p31_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p31.MouseDown
        Try
            p31.DoDragDrop(p31.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p31.Image = getImg(30)

        End Try

    End Sub

    Private Sub p32_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p32.MouseDown
        Try
            p32.DoDragDrop(p32.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p32.Image = getImg(31)

        End Try

    End Sub

    ''' <summary>
    ''' Last of the 33 tile MouseDown handlers; it differs from the others only in its tile and in
    ''' the getImg index, 32.
    ''' </summary>
    Private Sub p33_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles p33.MouseDown
        Try
            p33.DoDragDrop(p33.Image, DragDropEffects.Copy)
        Catch ex As Exception
            MessageBox.Show("It looks like no the consonant... Try again :-)", "Hey!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            p33.Image = getImg(32)
        End Try

    End Sub

    ''' <summary>
    ''' Takes the dragged picture and stores gCh as this slot's group. cmdCheck measures the other
    ''' four slots against pic1's Tag, so whichever tile lands here last sets the group being
    ''' tested.
    ''' </summary>
    Private Sub pic1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic1.DragDrop
        ' GetData asks for the same Bitmap type that pic1_DragEnter tests for, and a drop reaches
        ' this handler only after DragEnter has allowed it.
        pic1.Image = e.Data.GetData(GetType(Bitmap))
        ' Image and Tag are both overwritten, so a second drop onto a filled slot replaces the old
        ' tile completely. gCh holds whatever the last MouseEnter stored; the pointer must enter a
        ' tile before pressing on it, so this is the dragged tile's group.
        pic1.Tag = gCh
    End Sub

    ''' <summary>
    ''' pic2 to pic5 store their picture and group the same way. Their Tags add to cmdCheck's total
    ''' only when they equal pic1's Tag.
    ''' </summary>
    Private Sub pic2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic2.DragDrop
        pic2.Image = e.Data.GetData(GetType(Bitmap))
        pic2.Tag = gCh
    End Sub

    Private Sub pic3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic3.DragDrop
        pic3.Image = e.Data.GetData(GetType(Bitmap))
        pic3.Tag = gCh
    End Sub

    Private Sub pic4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic4.DragDrop
        pic4.Image = e.Data.GetData(GetType(Bitmap))
        pic4.Tag = gCh
    End Sub

    Private Sub pic5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic5.DragDrop
        pic5.Image = e.Data.GetData(GetType(Bitmap))
        pic5.Tag = gCh
    End Sub

#End Region

#Region " DragEnter Pic "

    ''' <summary>
    ''' Copy allows the drop and shows the copy cursor only when the drag data offers the Bitmap
    ''' clipboard format; otherwise None refuses it.
    ''' </summary>
    Private Sub p1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p1.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    ''' <summary>
    ''' The Handles clause, not the order in the file, ties each DragEnter handler to its tile, so
    ''' the order p1, p10 to p19, p2 and so on has no effect.
    ''' </summary>
    Private Sub p10_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p10.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p11_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p11.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p12_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p12.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p13_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p13.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p14_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p14.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p15_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p15.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p16_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p16.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p17_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p17.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p18_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p18.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p19_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p19.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p2.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p20_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p20.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p21_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p21.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p22_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p22.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p23_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p23.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p24_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p24.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p25_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p25.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p26_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p26.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p27_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p27.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p28_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p28.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p29_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p29.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p3.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p30_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p30.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p31_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p31.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p32_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p32.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub p33_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles p33.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    ''' <summary>
    ''' The slots test for the Bitmap type, the same type their DragDrop handlers ask GetData for,
    ''' so an accepted drop has a picture to read.
    ''' </summary>
    Private Sub pic1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic1.DragEnter
        If e.Data.GetDataPresent(GetType(Bitmap)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub pic2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic2.DragEnter
        If e.Data.GetDataPresent(GetType(Bitmap)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub pic3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic3.DragEnter
        If e.Data.GetDataPresent(GetType(Bitmap)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub pic4_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic4.DragEnter
        If e.Data.GetDataPresent(GetType(Bitmap)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

    Private Sub pic5_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles pic5.DragEnter
        If e.Data.GetDataPresent(GetType(Bitmap)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub

#End Region

#Region " MouseEnter "
    ''' <summary>
    ''' Stores the hovered tile's group in gCh, the one shared value every slot's DragDrop copies
    ''' into its Tag. Because the pointer enters a tile before pressing on it, a drag starts with
    ''' gCh holding that tile's group.
    ''' </summary>
    Private Sub p1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1.MouseEnter
        gCh = (p1.Tag)
    End Sub

    Private Sub p2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2.MouseEnter
        gCh = (p2.Tag)
    End Sub

    Private Sub p3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p3.MouseEnter
        gCh = (p3.Tag)

    End Sub

    Private Sub p10_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p10.MouseEnter
        gCh = (p10.Tag)

    End Sub


    Private Sub p11_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p11.MouseEnter
        gCh = (p11.Tag)

    End Sub


    Private Sub p12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p12.MouseEnter
        gCh = (p12.Tag)

    End Sub

    Private Sub p13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p13.MouseEnter
        gCh = (p13.Tag)

    End Sub


    Private Sub p14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p14.MouseEnter
        gCh = (p14.Tag)

    End Sub


    Private Sub p15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p15.MouseEnter
        gCh = (p15.Tag)

    End Sub

    Private Sub p16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p16.MouseEnter
        gCh = (p16.Tag)

    End Sub


    Private Sub p17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p17.MouseEnter
        gCh = (p17.Tag)

    End Sub


    Private Sub p18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p18.MouseEnter
        gCh = (p18.Tag)

    End Sub

    Private Sub p19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p19.MouseEnter
        gCh = (p19.Tag)

    End Sub

    Private Sub p20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p20.MouseEnter
        gCh = (p20.Tag)

    End Sub


    Private Sub p21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p21.MouseEnter
        gCh = (p21.Tag)

    End Sub

    Private Sub p22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p22.MouseEnter
        gCh = (p22.Tag)

    End Sub


    Private Sub p23_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p23.MouseEnter
        gCh = (p23.Tag)

    End Sub


    Private Sub p24_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p24.MouseEnter
        gCh = (p24.Tag)

    End Sub


    Private Sub p25_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p25.MouseEnter
        gCh = (p25.Tag)

    End Sub

    Private Sub p26_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p26.MouseEnter
        gCh = (p26.Tag)

    End Sub

    Private Sub p27_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p27.MouseEnter
        gCh = (p27.Tag)

    End Sub


    Private Sub p28_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p28.MouseEnter
        gCh = (p28.Tag)

    End Sub

    Private Sub p29_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p29.MouseEnter
        gCh = (p29.Tag)

    End Sub


    Private Sub p30_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p30.MouseEnter
        gCh = (p30.Tag)

    End Sub

    Private Sub p31_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p31.MouseEnter
        gCh = (p31.Tag)

    End Sub

    Private Sub p32_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p32.MouseEnter
        gCh = (p32.Tag)

    End Sub

    Private Sub p33_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p33.MouseEnter
        gCh = (p33.Tag)

    End Sub


    ''' <summary>
    ''' Hovering a slot also overwrites gCh, here with the slot's own Tag, which is 0 after
    ''' cmdClear_Click. The next drag from a tile is unaffected, because the pointer must enter that
    ''' tile first, and that resets gCh.
    ''' </summary>
    Private Sub pic1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic1.MouseEnter
        gCh = (pic1.Tag)

    End Sub

    Private Sub pic2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic2.MouseEnter
        gCh = (pic2.Tag)

    End Sub


    Private Sub pic3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic3.MouseEnter
        gCh = (pic3.Tag)

    End Sub


    Private Sub pic4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic4.MouseEnter
        gCh = (pic4.Tag)

    End Sub


    Private Sub pic5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic5.MouseEnter
        gCh = (pic5.Tag)

    End Sub
#End Region

    ''' <summary>
    ''' Scores the five slots as one attempt at a group. Only the If block whose number equals
    ''' pic1.Tag runs, and it builds total as that number times the count of slots sharing it, pic1
    ''' included. Example: tags 3, 3, 1, 3, 3 give 3 × 4 = 12, which matches no case and is judged
    ''' wrong.
    ''' </summary>
    Private Sub cmdCheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCheck.Click

        Dim grp1, grp2, grp3, grp4, grp5, grp6, grp7 As Integer
        grp1 = grp2 = grp3 = grp4 = grp5 = grp6 = grp7 = 0
        ' total stays 0 when pic1.Tag lies outside 1 to 7, such as the 0 of an empty slot, because
        ' then no block below runs.
        Dim total As Integer = 0

        ' The first slot alone decides which group is being checked. Slots 2 to 5 add to the total
        ' only when their Tag equals pic1's. A tile from another group in a later slot adds
        ' nothing, so the total falls short of the full multiple: group 2 with one wrong tile
        ' gives 2 × 4 = 8, short of 5 × 2.
        If pic1.Tag = 7 Then
            ' Group 7 adds 7 per matching slot. Three matches give the 21 the test below accepts,
            ' while four or five give 28 or 35 and are rejected.
            total = total + 7
            If pic2.Tag = 7 Then total = total + 7

            If pic3.Tag = 7 Then total = total + 7

            If pic4.Tag = 7 Then total = total + 7

            If pic5.Tag = 7 Then total = total + 7

            grp7 = grp7 + 1

        End If
        ' Group 1 adds 1 per match, so all five slots in group 1 give 5.
        If pic1.Tag = 1 Then
            total = total + 1
            If pic2.Tag = 1 Then total = total + 1

            If pic3.Tag = 1 Then total = total + 1

            If pic4.Tag = 1 Then total = total + 1

            If pic5.Tag = 1 Then total = total + 1

            grp1 = grp1 + 1

        End If
        If pic1.Tag = 2 Then
            total = total + 2
            If pic2.Tag = 2 Then total = total + 2

            If pic3.Tag = 2 Then total = total + 2

            If pic4.Tag = 2 Then total = total + 2

            If pic5.Tag = 2 Then total = total + 2

            grp2 = grp2 + 1

        End If
        If pic1.Tag = 3 Then
            total = total + 3
            If pic2.Tag = 3 Then total = total + 3

            If pic3.Tag = 3 Then total = total + 3

            If pic4.Tag = 3 Then total = total + 3

            If pic5.Tag = 3 Then total = total + 3

            grp3 = grp3 + 1

        End If
        If pic1.Tag = 4 Then
            total = total + 4
            If pic2.Tag = 4 Then total = total + 4

            If pic3.Tag = 4 Then total = total + 4

            If pic4.Tag = 4 Then total = total + 4

            If pic5.Tag = 4 Then total = total + 4

            grp4 = grp4 + 1

        End If
        If pic1.Tag = 5 Then
            total = total + 5
            If pic2.Tag = 5 Then total = total + 5

            If pic3.Tag = 5 Then total = total + 5

            If pic4.Tag = 5 Then total = total + 5

            If pic5.Tag = 5 Then total = total + 5

            grp5 = grp5 + 1

        End If
        ' Group 6 with five matches gives 30, the largest total the Select Case below handles.
        If pic1.Tag = 6 Then
            total = total + 6
            If pic2.Tag = 6 Then total = total + 6

            If pic3.Tag = 6 Then total = total + 6

            If pic4.Tag = 6 Then total = total + 6

            If pic5.Tag = 6 Then total = total + 6

            grp6 = grp6 + 1

        End If

        ' And binds tighter than Or, so this reads (total <> 0 And pic1.Tag < 7 And total = 5 ×
        ' pic1.Tag) Or total = 21. Groups 1 to 6 have five consonants, so five matching tiles give
        ' 5 times the group number; group 4, for example, gives 20. Group 7 has three consonants,
        ' so three matching tiles give 3 × 7 = 21. Fewer tiles of a group, such as two of group 5
        ' (10), fall short. An empty first slot has Tag 0, leaves total at 0 and goes to the Wrong
        ' branch.
        If total <> 0 And pic1.Tag < 7 And total = 5 * pic1.Tag Or total = 21 Then

            MsgBox("You are right! you can see the group in Result part.", MsgBoxStyle.Information, "Right group")

            ' The case values follow the totals above: 5 × N for groups 1 to 6 and 21 for group 7.
            ' Each case writes its group's range into its own result box. Score is added only
            ' while that box is still empty, so checking the same group again adds nothing.
            Select Case total

                Case 5
                    ' grpN is 1 only when pic1 came from group N.
                    If grp1 = 1 And txt1.Text = "" Then
                        score = score + total
                    End If
                    ' The result box is written even when it already holds text, so a repeat check
                    ' leaves it unchanged. Timer1_Tick treats the round as finished once all seven
                    ' boxes hold text.
                    txt1.Text = "Group 1: " & "ក" & " to " & "ង"
                Case 10
                    If grp2 = 1 And txt2.Text = "" Then
                        score = score + total
                    End If
                    txt2.Text = "Group 2: " & "ច" & " to " & "ញ"
                Case 15
                    If grp3 = 1 And txt3.Text = "" Then
                        score = score + total
                    End If
                    txt3.Text = "Group 3: " & "ដ" & " to " & "ណ"
                Case 20
                    If grp4 = 1 And txt4.Text = "" Then
                        score = score + total
                    End If
                    txt4.Text = "Group 4: " & "ត" & " to " & "ន"
                Case 25
                    If grp5 = 1 And txt5.Text = "" Then
                        score = score + total
                    End If
                    txt5.Text = "Group 5: " & "ប" & " to " & "ម"
                Case 30
                    If grp6 = 1 And txt6.Text = "" Then
                        score = score + total
                    End If
                    txt6.Text = "Group 6: " & "យ" & " to " & "ស"
                ' Across all seven groups the score can reach at most 5 + 10 + 15 + 20 + 25 + 30 +
                ' 21 = 126.
                Case 21
                    If grp7 = 1 And txt7.Text = "" Then
                        score = score + total
                    End If
                    txt7.Text = "Group 7: " & "ហ" & " to " & "អ"
            End Select
        Else

            ' A wrong check changes neither the score nor the result boxes, and it leaves the
            ' slots filled until Clear empties them.
            MsgBox("Wrong! Please try again!", MsgBoxStyle.Exclamation, "Wrong group")

        End If
    End Sub

    ''' <summary>
    ''' Resets the five slots to no picture and Tag 0. Tag 0 matches no group in cmdCheck, so a
    ''' check with an empty first slot always goes to the Wrong branch.
    ''' </summary>
    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        pic1.Image = Nothing
        pic2.Image = Nothing
        pic3.Image = Nothing
        pic4.Image = Nothing
        pic5.Image = Nothing
        pic1.Tag = 0
        pic2.Tag = 0
        pic3.Tag = 0
        pic4.Tag = 0
        pic5.Tag = 0

    End Sub

    ''' <summary>
    ''' Keeps lblTest as wide as the form each time the form is resized.
    ''' </summary>
    Private Sub frmTest_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        lblTest.Width = Me.Width
    End Sub

#Region " Variables and Procedure "

    ''' <summary>
    ''' Group number of the last tile or slot the pointer entered; each slot's DragDrop copies it
    ''' into that slot's Tag.
    ''' </summary>
    Dim gCh As Integer
    ''' <summary>
    ''' mn is the countdown, lowered by one on every Timer1 tick from 300. score sums the totals of
    ''' groups solved for the first time in the current round.
    ''' </summary>
    Dim mn, score As Integer
    ''' <summary>
    ''' t_name of each of the 33 chosen rows; index i belongs to tile p(i + 1).
    ''' </summary>
    Dim getPic() As String
    ''' <summary>
    ''' The 33 distinct row indexes drawn by getRandPic, each between 0 and RecordCount - 1.
    ''' </summary>
    Dim getRand() As Integer
    ''' <summary>
    ''' Group number of each chosen row, indexed the same way as getPic.
    ''' </summary>
    Dim getCheck() As Integer
    ''' <summary>
    ''' gP and gC hold t_name and check for every row of rst in recordset order, so a value from
    ''' getRand can index them directly.
    ''' </summary>
    Dim gP() As String
    Dim gC() As Integer
    ''' <summary>
    ''' The 33 loaded pictures, kept so the MouseDown handlers can restore a tile.
    ''' </summary>
    Dim getImg() As Image ' Image
#End Region

    ''' <summary>
    ''' The toggle keys on the button caption, so the caption must read exactly "&amp;Start" or
    ''' "&amp;Stop". Stopping does not reset mn, so a later Start carries on from the remaining
    ''' seconds. A round that has ended has set mn back to 300, so Start then clears its groups and
    ''' score.
    ''' </summary>
    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        ' The caption test picks the branch. Timer1_Tick reaches the stop branch by calling this
        ' handler while the caption reads Stop.
        If cmdStart.Text = "&Start" Then
            If mn = 300 Then
                score = 0
                txt1.Text = "" : txt2.Text = "" : txt3.Text = "" : txt4.Text = "" : txt5.Text = "" : txt6.Text = "" : txt7.Text = ""
            End If
            ' Timer1 drives the countdown, and the group box is enabled only while it runs.
            Timer1.Start()
            cmdStart.Text = "&Stop"
            GroupBox1.Enabled = True
        Else
            Timer1.Stop()
            cmdStart.Text = "&Start"
            GroupBox1.Enabled = False
            ' The rating comes from getMention; for example, a score of 75 falls in its over-65
            ' band.
            MsgBox(getMention(score), vbInformation, "Result :: Time still has")
        End If


    End Sub

    ''' <summary>
    ''' Each tick lowers mn by one and shows it. The round ends in one of three ways: all seven
    ''' result boxes filled with time left, boxes filled as mn reaches 0, or mn reaching 0 with
    ''' boxes still empty.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        mn = mn - 1
        txtTime.Text = mn


        ' The completion test looks only at the boxes cmdCheck fills, and it runs after the
        ' decrement. A round completed during the last second is therefore reported by the mn = 0
        ' branch.
        If txt1.Text <> "" And txt2.Text <> "" And txt3.Text <> "" And txt4.Text <> "" And txt5.Text <> "" And txt6.Text <> "" And txt7.Text <> "" Then
            Timer1.Stop()
            If mn > 0 Then
                ' Elapsed time is 300 - mn, and the final total adds the remaining mn to score.
                ' Example: all seven groups give 126, so finishing with mn = 120 reports 180
                ' seconds used and a total of 246.
                MsgBox("Excellent! You have finished grouping the consonant in " & (300 - mn) & " seconds." & vbCrLf & _
                "You still have time " & mn & " seconds. " & vbCrLf & _
                "Your complete score is " & score & "." & vbCrLf & _
                "Your total score is " & (score + mn) & ".", vbInformation, "Result :: Excellent")
                ' mn returns to 300 before the call so the next Start clears this round. The call
                ' runs cmdStart_Click's stop branch, which restores the caption, disables the
                ' group box and also shows the getMention message.
                mn = 300
                cmdStart_Click(sender, e)
            ElseIf mn = 0 Then
                MsgBox("Very Good! You have finished grouping the consonant in 300 seconds." & vbCrLf & _
                "Your complete score is " & score & ".", vbInformation, "Result :: Very Good")
                mn = 300
                cmdStart_Click(sender, e)
            End If

        Else
            ' Time ran out with groups left, so the same stop, reset and call sequence follows the
            ' rating message.
            If mn = 0 Then
                Timer1.Stop()
                MsgBox(getMention(score), vbInformation, "Result :: On Time")
                mn = 300
                cmdStart_Click(sender, e)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Maps a score to a rating message. Select Case takes the first band that matches, from the
    ''' top, so 95 lands in Is &gt; 90 rather than Is &gt; 80. The bands over 50 and at most 50
    ''' together cover every integer.
    ''' </summary>
    Function getMention(ByVal sc As Integer) As String
        Select Case sc
            ' Only a nearly complete round reaches this band; the six groups without group 7
            ' already give 105.
            Case Is > 100
                Return "Excellent! even you haven't finish all groups but well done. Try more to." & vbCrLf & _
                "Your score is " & sc
            Case Is > 90
                Return "Very Good! Great! Take another time to try so can be the best." & vbCrLf & _
                "Your score is " & sc
            Case Is > 80
                Return "Good! Be patient to study Khmer Language hard, ok?." & vbCrLf & _
                "Your score is " & sc
            Case Is > 65
                Return "Fair Good! You need more practise should go to Chapter 1." & vbCrLf & _
                "Your score is " & sc
            Case Is > 50
                Return "Passed! But you must try one by one with Chapter 1." & vbCrLf & _
                "Your score is " & sc
            ' A score of exactly 50 lands here, because Passed needs more than 50.
            Case Is <= 50
                Return "Failed! Try and don't be shy about that because Khmer Language is also difficult." & vbCrLf & _
                "Your score is " & sc
            Case Else
        End Select
    End Function


    ''' <summary>
    ''' The Handles clause, not the position in the class, ties these handlers to tiles p4 to p9;
    ''' they store the tile's group in gCh like the other MouseEnter handlers.
    ''' </summary>
    Private Sub p4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles p4.MouseEnter
        gCh = (p4.Tag)
    End Sub

    Private Sub p5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles p5.MouseEnter
        gCh = p5.Tag
    End Sub

    Private Sub p6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles p6.MouseEnter
        gCh = p6.Tag
    End Sub

    Private Sub p7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles p7.MouseEnter
        gCh = p7.Tag
    End Sub

    Private Sub p8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles p8.MouseEnter
        gCh = (p8.Tag)
    End Sub

    Private Sub p9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles p9.MouseEnter
        gCh = (p9.Tag)
    End Sub

    Private Sub pic1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic1.Click

    End Sub
End Class
