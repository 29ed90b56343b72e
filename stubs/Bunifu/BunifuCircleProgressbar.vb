' Stand-in for the Bunifu UI control library: a ring filled clockwise to Value of MaxValue, with the value in its middle.
Namespace Bunifu.Framework.UI
    Public Class BunifuCircleProgressbar
        Inherits Control

        Private current As Integer
        Public Property MaxValue As Integer = 100
        Public Property ProgressColor As Color = Color.SeaGreen
        Public Property ProgressBackColor As Color = Color.Gainsboro
        Public Property LineThickness As Integer = 2
        Public Property LineProgressThickness As Integer = 2
        Public Property LabelVisible As Boolean = True
        ' Kept as set by the designer; this stand-in draws each value at once.
        Public Property animated As Boolean
        Public Property animationIterval As Integer
        Public Property animationSpeed As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property Value As Integer
            Get
                Return current
            End Get
            Set(value As Integer)
                current = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim inset = Math.Max(LineThickness, LineProgressThickness) \ 2 + 1
            Dim ring = Rectangle.Inflate(New Rectangle(0, 0, Width - 1, Height - 1), -inset, -inset)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using back As New Pen(ProgressBackColor, LineThickness), fore As New Pen(ProgressColor, LineProgressThickness)
                e.Graphics.DrawEllipse(back, ring)
                If MaxValue > 0 AndAlso current > 0 Then e.Graphics.DrawArc(fore, ring, -90, 360.0F * Math.Min(current, MaxValue) / MaxValue)
            End Using
            If LabelVisible Then
                TextRenderer.DrawText(e.Graphics, current.ToString(), Font, ClientRectangle, ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
        End Sub
    End Class
End Namespace
