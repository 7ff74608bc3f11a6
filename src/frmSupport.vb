''' <summary>
''' Shows introductory Khmer Unicode text and acts as a launcher for related support material. On
''' load it fills two read-only style text boxes with fixed descriptions. Two buttons start
''' executables shipped in the support folder beside the program, and two others open the help and
''' keyboard forms inside the same MDI container as this form. A new help or keyboard form is
''' created on every click, so repeated clicks give several open copies.
''' </summary>
Public Class frmSupport

    Private Sub frmSupport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.txtKhmerUnicode.Text = "Since the arrival of computers in Cambodia from the 80's, there was a need to be able to represent the Khmer script, or language, digitally. Since that time there have been many attempts to construct a system for writing the complex Khmer script. Khmer Unicode is the only globally standardised encoding, or recording, of the Khmer script."
        Me.txtTyping.Text = "Khmer Unicode typing is a software help you to learn Khmer Unicode Typing from the beginning. It is simple and easy to learn."
    End Sub

    Private Sub cmdInstallKhmer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInstallKhmer.Click
        Dim FullFileName As String
        FullFileName = Application.StartupPath & "\support\khmerUnicode\KhmerUnicode1.2.5.FindUsp.exe"
        ' Shell starts the installer and returns at once without waiting for it to finish.
        Shell(FullFileName, AppWinStyle.NormalFocus)
    End Sub

    Private Sub cmdInstallHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInstallHelp.Click
        Dim frmUsp As New frmInstallUnicodeHelp
        ' Borrowing this form's MdiParent makes the help form a sibling in the same container; if
        ' this form has no parent, it opens as a separate top-level window.
        frmUsp.MdiParent = Me.MdiParent
        frmUsp.Show()
    End Sub

    Private Sub cmdKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKeyboard.Click
        Dim frmKey As New frmKeyboard
        frmKey.MdiParent = Me.MdiParent
        frmKey.Show()
    End Sub

    Private Sub cmdTyping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTyping.Click
        Dim FullFileName As String
        ' Like the installer button, this depends on the support folder sitting under
        ' Application.StartupPath.
        FullFileName = Application.StartupPath & "\support\KhmerUnicodeTyping1.0.exe"
        Shell(FullFileName, AppWinStyle.NormalFocus)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
