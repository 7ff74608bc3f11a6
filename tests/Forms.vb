Imports System.Reflection

''' <summary>Helpers that drive the program's forms through their own events.</summary>
Public Module Forms
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Raises an event through its On method, as the message loop does for a user's action.</summary>
    Public Sub Raise(ByVal target As Object, ByVal onEvent As String, ByVal args As EventArgs)
        target.GetType().GetMethod(onEvent, Hidden, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>Raises a timer's Tick event, as the message loop does when its interval is up.</summary>
    Public Sub Tick(ByVal timer As Timer, ByVal count As Integer)
        For i As Integer = 1 To count
            Raise(timer, "OnTick", EventArgs.Empty)
        Next
    End Sub

    ''' <summary>Raises a control's Click event, as a mouse click does.</summary>
    Public Sub Click(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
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

    ''' <summary>Runs an action that opens a form and gives back the newest open form of that type.</summary>
    Public Function Opened(Of T As Form)(ByVal action As Action) As T
        action()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>The icon of the last message box that Answer answered (Nothing when it had none).</summary>
    Public ShownIcon As Icon

    ''' <summary>
    ''' Runs an action that shows a message box, answers it with the given button once it shows and
    ''' gives back its text (Nothing when none showed).
    ''' </summary>
    Public Function Answer(ByVal result As DialogResult, ByVal action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None)
                                   If box IsNot Nothing Then
                                       timer.Stop()
                                       text = CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box))
                                       ShownIcon = box.GetType().GetField("icon_image", Hidden).GetValue(box)
                                       box.DialogResult = result
                                   End If
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return text
    End Function
End Module
