' Stand-in for the Bunifu UI control library: a text box framed in BorderColor.
Namespace WindowsFormsControlLibrary1
    Public Class BunifuCustomTextbox
        Inherits TextBox

        Public Property BorderColor As Color = Color.SeaGreen

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>The frame is drawn on the parent, just outside the box.</summary>
        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf PaintFrame
        End Sub

        Private Sub PaintFrame(sender As Object, e As PaintEventArgs)
            Using pen As New Pen(BorderColor)
                e.Graphics.DrawRectangle(pen, Left - 1, Top - 1, Width + 1, Height + 1)
            End Using
        End Sub
    End Class
End Namespace
