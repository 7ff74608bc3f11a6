Public Class frmDragDrop

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Const CTL As Integer = 8
    Private Sub frmDragDrop_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PictureBox hides AllowDrop from the designer, so it is set here; without it the
        ' DragEnter and DragDrop handlers of both boxes never run. The form takes drops on its
        ' background too.
        Me.AllowDrop = True
        Me.PictureBox1.AllowDrop = True
        Me.PictureBox2.AllowDrop = True
        PictureBox1.Image = Image.FromFile(Application.StartupPath + "\images\3.jpg")

    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        Try
            ' If starting the drag throws, the box is refilled from the same file as on load, so
            ' the next press has a picture to drag.
            Me.PictureBox1.DoDragDrop(PictureBox1.Image, DragDropEffects.Copy)
        Catch
            MessageBox.Show("It looks like no the picture... Try again :-)", "Hmmmnnnn...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PictureBox1.Image = Image.FromFile(Application.StartupPath + "\images\3.jpg")

        End Try
    End Sub

    Private Sub PictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragEnter
        ' Only bitmap data gets the Copy effect, and the drop handlers read DataFormats.Bitmap, so
        ' they depend on this check.
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub PictureBox2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox2.DragDrop
        ' GetData returns Object, so this assignment needs Option Strict Off.
        PictureBox2.Image = e.Data.GetData(DataFormats.Bitmap)
    End Sub

    Private Sub frmDragDrop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' Pressing on the form itself also drags PictureBox1's picture, when it holds one, here
        ' allowing Move as well as Copy.
        If PictureBox1.Image IsNot Nothing Then
            Me.PictureBox1.DoDragDrop(PictureBox1.Image, DragDropEffects.Copy Or DragDropEffects.Move)
        End If

    End Sub

    Private Sub frmDragDrop_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop
        BackgroundImage = e.Data.GetData(DataFormats.Bitmap)
    End Sub

    Private Sub PictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragDrop
        PictureBox1.Image = e.Data.GetData(DataFormats.Bitmap)
    End Sub

    Private Sub PictureBox1_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.DragLeave
        ' Any drag leaving this box empties it, even one that started here, so a dragged-out
        ' picture looks moved.
        PictureBox1.Image = Nothing
    End Sub

    Private Sub PictureBox2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox2.DragEnter, MyBase.DragEnter
        If e.Data.GetDataPresent(DataFormats.Bitmap) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub PictureBox2_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.DragLeave
        PictureBox2.Image = Nothing
    End Sub

    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        Try
            PictureBox2.DoDragDrop(PictureBox2.Image, DragDropEffects.Copy)
        Catch
            MessageBox.Show("It looks like the dog ate my picture... Try again :-)", "Hmmmnnnn...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            'Open the jpg file containing the picture
            PictureBox2.Image = Image.FromFile(Application.StartupPath + "\images\3.jpg")
        End Try
    End Sub
End Class
