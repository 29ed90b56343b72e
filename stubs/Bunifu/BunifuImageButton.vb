' Stand-in for the Bunifu UI control library: a picture button that grows its image under the mouse.
Namespace Bunifu.Framework.UI
    Public Class BunifuImageButton
        Inherits PictureBox

        Private hovering As Boolean
        ''' <summary>Shown instead of Image while the mouse is over the button, when set.</summary>
        Public Property ImageActive As Image
        ''' <summary>Pixels by which the image grows while the mouse is over the button.</summary>
        Public Property Zoom As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hovering = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hovering = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnPaint(pe As PaintEventArgs)
            Dim shown = If(hovering AndAlso ImageActive IsNot Nothing, ImageActive, Image)
            If shown Is Nothing Then Return
            Dim inset = If(hovering, 0, Zoom \ 2)
            pe.Graphics.DrawImage(shown, Rectangle.Inflate(ClientRectangle, -inset, -inset))
        End Sub
    End Class
End Namespace
