''' <summary>
''' Splash form started by Main: its Load handler plays a start-up MP3 through an MCI command
''' string, loads the pictures and label, and starts Timer1, whose tenth tick either hides this form
''' and opens frmMain or closes it, depending on lblFirst's text.
''' </summary>
Public Class frmFirst

    Public Shared Sub Main()
        Application.Run(New frmFirst)

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private mn As Integer
    Private walk As Integer
    Private Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" _
    (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer
    Private Const SND_LOOP = &H8
    Private Const SND_ASYNC = &H1

    Private Declare Function mciSendString Lib "winmm.dll" Alias _
    "mciSendStringA" (ByVal lpstrCommand As String, _
    ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, _
    ByVal hwndCallback As IntPtr) As Integer

    Private Sub playSound(ByVal filename As String)
        Dim flags As Long
        Dim ret As Long
        ' SND_ASYNC makes the call return while the sound plays.
        flags = SND_ASYNC
        ret = sndPlaySound(filename, flags)
    End Sub

    Private Sub frmFirst_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim audioClip, aliascmd, retstr As String
        Dim ret As Long

        audioClip = Application.StartupPath + "\flash\reankhmer_start_1.mp3"
        ' The path is wrapped in quotes so MCI reads a path containing spaces as one argument.
        aliascmd = "PLAY """ + audioClip + """"
        retstr = 0
        ret = mciSendString(aliascmd, retstr, 0, 0)
        pJaltato.Image = Image.FromFile(Application.StartupPath + "/images/jaltato_logo.JPG")
        pH.Image = Image.FromFile(Application.StartupPath + "/images/dalveto.JPG")
        lbl1.Text = "Students: " + ControlChars.NewLine + "Mr. Alan Brown" + ControlChars.NewLine + "Mrs. Carol White" + ControlChars.NewLine + "Mr. David Green"
        mn = 10
        walk = 0
        Timer1.Start()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' With mn set to 10 in Load, the branch below runs once, on the tenth tick.
        walk += 1
        If walk = mn Then
            If lblFirst.Text = "0" Then
                ' Hiding rather than closing keeps the application alive, since this is the form
                ' passed to Application.Run.
                Me.Hide()
                Timer1.Stop()
                Dim objmain As New frmMain
                objmain.Show()

            Else
                Me.Close()
            End If

        End If

    End Sub
End Class
