''' <summary>
''' Loads the Khmer keyboard layout picture from the install help folder on load.
''' </summary>
Public Class frmKeyboard

    Private Sub frmKeyboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        picBoard.Image = Image.FromFile(Application.StartupPath + "/support/installHelp/khmerKeyboard.jpg")
    End Sub
End Class
