''' <summary>
''' On load, points aFlash's movie at flash\ReadNum.swf under the startup folder.
''' </summary>
Public Class frmNumbers

    Private Sub frmNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.aFlash.Movie = Application.StartupPath & "\flash\ReadNum.swf"
    End Sub
End Class
