' Stand-in for the Bunifu UI control library: a picture button that grows its image under the mouse.
Namespace Bunifu.Framework.UI
    Public Class BunifuImageButton
        Inherits PictureBox

        ''' <summary>Shown instead of Image while the mouse is over the button, when set.</summary>
        Public Property ImageActive As Image
        ''' <summary>Pixels by which the image grows while the mouse is over the button.</summary>
        Public Property Zoom As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            AddHandler MouseEnter, Sub() Invalidate()
            AddHandler MouseLeave, Sub() Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(pe As PaintEventArgs)
            Dim hovering = ClientRectangle.Contains(PointToClient(MousePosition))
            Dim shown = If(hovering AndAlso ImageActive IsNot Nothing, ImageActive, Image)
            If shown Is Nothing Then Return
            Dim inset = If(hovering, 0, Zoom \ 2)
            pe.Graphics.DrawImage(shown, Rectangle.Inflate(ClientRectangle, -inset, -inset))
        End Sub
    End Class
End Namespace
