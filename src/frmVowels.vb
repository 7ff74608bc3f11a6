Public Class frmVowels

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmVowels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The movie must sit in a flash folder beside the executable.
        aFlash.Movie = Application.StartupPath & "\flash\vowels.swf"
    End Sub
End Class
