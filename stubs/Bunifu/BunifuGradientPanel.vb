' Stand-in for the Bunifu UI control library: a panel that paints a gradient of four corner colours.
Namespace Bunifu.Framework.UI
    Public Class BunifuGradientPanel
        Inherits Panel

        Public Property GradientTopLeft As Color = Color.White
        Public Property GradientTopRight As Color = Color.White
        Public Property GradientBottomLeft As Color = Color.White
        Public Property GradientBottomRight As Color = Color.White
        ''' <summary>The number of horizontal bands the vertical blend is drawn in.</summary>
        Public Property Quality As Integer = 10

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            If Width = 0 OrElse Height = 0 Then Return
            Dim bands = Math.Max(Quality, 1)
            For i = 0 To bands - 1
                Dim top = Height * i \ bands
                Dim t = (i + 0.5) / bands
                Using brush As New LinearGradientBrush(New Rectangle(0, 0, Width, 1), Blend(GradientTopLeft, GradientBottomLeft, t),
                                                       Blend(GradientTopRight, GradientBottomRight, t), LinearGradientMode.Horizontal)
                    e.Graphics.FillRectangle(brush, 0, top, Width, Height * (i + 1) \ bands - top)
                End Using
            Next
        End Sub

        Private Shared Function Blend(a As Color, b As Color, t As Double) As Color
            Return Color.FromArgb(CInt(a.A + (CInt(b.A) - a.A) * t), CInt(a.R + (CInt(b.R) - a.R) * t),
                                  CInt(a.G + (CInt(b.G) - a.G) * t), CInt(a.B + (CInt(b.B) - a.B) * t))
        End Function
    End Class
End Namespace
