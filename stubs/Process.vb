' Stand-in for Process.Start(url) of System.Diagnostics, which Mono 6.8 here does not hand on to the
' desktop's opener (it throws Win32Exception even with xdg-open on PATH): it runs the xdg-open found
' on PATH with the link. Compiled into the program so that it takes the place of Mono's Process.
Namespace Global.System.Diagnostics
    Public Class Process
        Public Shared Function Start(ByVal fileName As String) As Integer
            Return Shell("xdg-open """ & fileName & """", AppWinStyle.NormalFocus)
        End Function
    End Class
End Namespace
