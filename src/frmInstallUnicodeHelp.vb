''' <summary>
''' Walks the user through installing Khmer Unicode in five illustrated steps. Choosing a step in
''' cboStep fills picPath and desc with that step's picture and instructions. The change handler
''' then shows both in picUnicode and txtDesc. One button launches the bundled installer, and
''' another closes the form.
''' </summary>
Public Class frmInstallUnicodeHelp
    ''' <summary>
    ''' Picture file for the current step, set inside the Select Case and loaded right after it.
    ''' </summary>
    Dim picPath As String
    ''' <summary>
    ''' Instructions for the current step, copied into txtDesc once the step is chosen.
    ''' </summary>
    Dim desc As String
    Private Sub frmInstallUnicodeHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With cboStep.Items
            .Add(1)
            .Add(2)
            .Add(3)
            .Add(4)
            .Add(5)
        End With

        ' Moving the index from none to 0 raises SelectedIndexChanged, which is what first shows
        ' step 1's picture and text.
        cboStep.SelectedIndex = 0
        ' Same values the handler has just set for step 1.
        picPath = Application.StartupPath + "/support/installHelp/1.jpg"
        desc = "Khmer Unicode version 1.2.5:: Click Install button to start." & vbNewLine & _
               "After click install you will see the screen like the picture on your left." & vbNewLine & _
               "Click Next >>"
    End Sub
    Private Sub frmInstallUnicodeHelp_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Keeps the title label as wide as the form after every resize.
        lblTitle.Width = Me.Width
    End Sub
    Private Sub cboStep_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStep.SelectedIndexChanged
        ' Only indexes 0 to 4 exist, one for each item added in Load.
        Select Case cboStep.SelectedIndex
            Case 0
                ' The item text is the step number, so the file name is index plus one: index 2
                ' has text "3" and loads installHelp/3.jpg.
                picPath = Application.StartupPath + "/support/installHelp/" + cboStep.Text + ".jpg"
                desc = "Khmer Unicode version 1.2.5:: Click Install button to start." & vbNewLine & _
                       "After click install you will see the screen like the picture on your left." & vbNewLine & _
                       "Click Next >>"
            Case 1
                picPath = Application.StartupPath + "/support/installHelp/" + cboStep.Text + ".jpg"
                desc = "When this box pops-up click the (Complex & kbd) button (this can take a few moments to install, so please be patient). It is possible that you will need your Windows XP cd at this time - so if you are asked for it, please insert it into your cd-rom."
            Case 2
                picPath = Application.StartupPath + "/support/installHelp/" + cboStep.Text + ".jpg"
                desc = "When the text (Complex script enabled/Keyboard layout added.) appears click the (Close) button."
            Case 3
                picPath = Application.StartupPath + "/support/installHelp/" + cboStep.Text + ".jpg"
                desc = "To finish off the installation, click the (Exit) button"

            Case 4
                picPath = Application.StartupPath + "/support/installHelp/" + cboStep.Text + ".jpg"
                desc = "Now you should see a new button in the lower right corner of your screen saying either, (EN) or (CA). When you want to type in English, make sure (EN) is showing, and when you want to type in Khmer Unicode, make sure the (CA) is showing. To switch between the two langauges, you can click on the button and select (like the picture above shows), or you can press the (Alt) key and the (shift) key which is on the right hand side of your keyboard (if you press the shift key that is on the left hand side of your keyboard it will not switch)" & vbNewLine & vbNewLine & _
                       "(Ref: www.sbbic.org; For: ReanKhmer Software by: info@learning.example)"
        End Select
        ' Throws if the picture is missing, and keeps the file open while the image is in use, so
        ' the last step's image is released first.
        If picUnicode.Image IsNot Nothing Then picUnicode.Image.Dispose()
        picUnicode.Image = Image.FromFile(picPath)
        txtDesc.Text = desc
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdInstallKhmer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInstallKhmer.Click
        Dim strFile As String

        ' Any valid file can go here, just ensure the pathname is
        ' correct.
        strFile = Application.StartupPath + "\support\khmerUnicode\KhmerUnicode1.2.5.FindUsp.exe"

        ' Starts the installer as a separate process with normal focus and does not wait for it,
        ' so this form stays usable while it runs.
        Shell(strFile, AppWinStyle.NormalFocus)
    End Sub
End Class
