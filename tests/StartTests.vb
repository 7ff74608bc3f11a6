Imports reankhmer

''' <summary>
''' Shows the splash form on its own and runs its timer: it stays up for nine ticks, hides on the
''' tenth and leaves a visible MDI main window open.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub SplashTicksOpenMainWindow()
        Dim splash As New frmFirst
        splash.Show()
        Assert.Contains("Mr. Alan Brown", splash.lbl1.Text)
        Assert.NotNull(splash.pJaltato.Image)
        Forms.Tick(splash.Timer1, 9)
        Assert.True(splash.Visible)
        Forms.Tick(splash.Timer1, 1)
        Assert.False(splash.Visible)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is frmMain And f.Visible)
        Assert.True(Forms.Main.IsMdiContainer)
        splash.Dispose()
    End Sub
End Class
