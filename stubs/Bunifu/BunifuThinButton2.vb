' Stand-in for the Bunifu UI control library: an outlined button that fills in its active colours under the mouse.
Namespace Bunifu.Framework.UI
    Public Class BunifuThinButton2
        Inherits Control

        Public Property IdleFillColor As Color = Color.White
        Public Property IdleForecolor As Color = Color.SeaGreen
        Public Property IdleLineColor As Color = Color.SeaGreen
        Public Property ActiveFillColor As Color = Color.SeaGreen
        Public Property ActiveForecolor As Color = Color.White
        Public Property ActiveLineColor As Color = Color.SeaGreen
        ' Kept as set by the designer; this stand-in draws a square one-pixel outline with centred text.
        Public Property IdleBorderThickness As Integer
        Public Property IdleCornerRadius As Integer
        Public Property ActiveBorderThickness As Integer
        Public Property ActiveCornerRadius As Integer
        Public Property TextAlign As ContentAlignment

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            AddHandler MouseEnter, Sub() Invalidate()
            AddHandler MouseLeave, Sub() Invalidate()
        End Sub

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim hovering = ClientRectangle.Contains(PointToClient(MousePosition))
            e.Graphics.Clear(If(hovering, ActiveFillColor, IdleFillColor))
            Using pen As New Pen(If(hovering, ActiveLineColor, IdleLineColor))
                e.Graphics.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(hovering, ActiveForecolor, IdleForecolor),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
