Public Class frmConsonants

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmConsonants_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The movie path is built at load time, relative to the executable's folder.
        aFlash.Movie = Application.StartupPath & "\flash\consonants.swf"
    End Sub

End Class
