' Stand-in for the Shockwave Flash ActiveX control, which has no player here: a renderer stand-in
' that shows the path of the movie it was given.
Namespace Global.AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Public OcxState As AxHost.State
        Public ContainingControl As ContainerControl

        Public Property Movie As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.DrawString("Flash: " & Text, Font, Brushes.Black, ClientRectangle)
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
