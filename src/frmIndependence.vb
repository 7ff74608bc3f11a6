''' <summary>
''' Plays the independent vowels Flash movie from the startup folder when loaded.
''' </summary>
Public Class frmIndependence

    Private Sub frmIndependence_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        aFlash.Movie = Application.StartupPath + "\flash\independentVowels.swf"

    End Sub
End Class
