' Stand-in for the Bunifu UI control library: a bar filled to Value of MaximumValue.
Namespace Bunifu.Framework.UI
    Public Class BunifuProgressBar
        Inherits Control

        Private current As Integer
        Public Property MaximumValue As Integer = 100
        Public Property ProgressColor As Color = Color.SeaGreen
        Public Property BorderRadius As Integer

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
            If MaximumValue <= 0 OrElse current <= 0 Then Return
            Dim filled As New Rectangle(0, 0, CInt(Width * Math.Min(current, MaximumValue) / MaximumValue), Height)
            Dim d = Math.Min(BorderRadius * 2, Math.Min(filled.Width, filled.Height))
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using brush As New SolidBrush(ProgressColor), path As New GraphicsPath()
                If d > 0 Then
                    path.AddArc(filled.X, filled.Y, d, d, 180, 90)
                    path.AddArc(filled.Right - d, filled.Y, d, d, 270, 90)
                    path.AddArc(filled.Right - d, filled.Bottom - d, d, d, 0, 90)
                    path.AddArc(filled.X, filled.Bottom - d, d, d, 90, 90)
                Else
                    path.AddRectangle(filled)
                End If
                e.Graphics.FillPath(brush, path)
            End Using
        End Sub
    End Class
End Namespace
