Imports System.Reflection

''' <summary>Helpers that drive the program's forms through their own events.</summary>
Public Module Forms
    ''' <summary>Raises a timer's Tick event, as the message loop does when its interval is up.</summary>
    Public Sub Tick(ByVal timer As Timer, ByVal count As Integer)
        For i As Integer = 1 To count
            GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>The main window, shown once and kept open: its Disposed handler ends the process.</summary>
    Public ReadOnly Property Main As reankhmer.frmMain
        Get
            Dim open = Application.OpenForms.OfType(Of reankhmer.frmMain)().FirstOrDefault()
            If open Is Nothing Then
                open = New reankhmer.frmMain
                open.Show()
            End If
            Return open
        End Get
    End Property
End Module
