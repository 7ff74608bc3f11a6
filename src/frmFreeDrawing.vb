''' <summary>
''' Lets the user draw freehand on the label lblDraw with a shared pen whose color and width the
''' buttons and combo box change. MouseDown stores the starting point and sets isDown. Each
''' MouseMove while isDown is set draws a line from the stored point to the cursor, then stores the
''' cursor as the new point. MouseUp ends the stroke.
''' </summary>
Public Class frmFreeDrawing
    Inherits System.Windows.Forms.Form

    Dim br As Brush = New SolidBrush(Color.Black)
    ''' <summary>
    ''' The pen starts black and 3 wide. The color and size handlers change this same pen, so their
    ''' changes apply from the next segment drawn.
    ''' </summary>
    Dim p As New Pen(br, 3)
    Dim x, y, ex, ey As Integer
    ''' <summary>
    ''' Set only between MouseDown and MouseUp, so moving without a pressed button draws nothing.
    ''' </summary>
    Dim isDown As Boolean

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub cmdColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColor.Click
        If cdlColor.ShowDialog() = DialogResult.OK Then
            ' The pen color changes only when the dialog returns OK. Cancelling keeps the current
            ' color.
            p.Color = cdlColor.Color
        End If
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        Using g As Graphics = lblDraw.CreateGraphics
            ' Strokes are not kept anywhere, so filling the surface with the label's own back
            ' color wipes them all.
            g.Clear(lblDraw.BackColor)
        End Using
    End Sub


    Private Sub frmFreeDrawing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Me.cboSize
            ' These values are the widths offered in cboSize.
            .Items.Add(2)
            .Items.Add(4)
            .Items.Add(6)
            .Items.Add(8)
            .Items.Add(10)
        End With
    End Sub

    Private Sub lblDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDraw.Click

    End Sub

    Private Sub lblDraw_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDraw.MouseDown
        x = e.X
        y = e.Y
        isDown = True
    End Sub

    Private Sub lblDraw_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDraw.MouseMove
        If isDown Then
            Using g As Graphics = lblDraw.CreateGraphics
                g.DrawLine(p, x, y, e.X, e.Y)
            End Using
            ' The end point becomes the next start point. For example, moves to (10,10), (12,11)
            ' and (15,13) draw two joined segments.
            x = e.X
            y = e.Y
        End If
    End Sub

    Private Sub lblDraw_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDraw.MouseUp
        isDown = False
    End Sub


    Private Sub cboSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSize.SelectedIndexChanged
        ' The width comes from the combo box text. For example, "6" becomes 6.0.
        p.Width = CSng(cboSize.Text)
    End Sub
End Class 'frmFreeDrawing
