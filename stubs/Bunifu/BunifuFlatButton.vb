' Stand-in for the Bunifu UI control library: a flat button with an icon and text that changes colour under the mouse.
Namespace Bunifu.Framework.UI
    Public Class BunifuFlatButton
        Inherits Control

        Public Property Normalcolor As Color = Color.SeaGreen
        Public Property OnHovercolor As Color = Color.MediumSeaGreen
        Public Property Textcolor As Color = Color.White
        Public Property OnHoverTextColor As Color = Color.White
        Public Property TextFont As Font = SystemFonts.DefaultFont
        Public Property Iconimage As Image
        Public Property IconVisible As Boolean = True
        ' Kept as set by the designer; they do not change how this stand-in draws.
        Public Property Activecolor As Color
        Public Property BorderRadius As Integer
        Public Property DisabledColor As Color
        Public Property Iconcolor As Color
        Public Property Iconimage_right As Image
        Public Property Iconimage_right_Selected As Image
        Public Property Iconimage_Selected As Image
        Public Property IconMarginLeft As Integer
        Public Property IconMarginRight As Integer
        Public Property IconRightVisible As Boolean
        Public Property IconRightZoom As Double
        Public Property IconZoom As Double
        Public Property IsTab As Boolean
        Public Property selected As Boolean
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
            e.Graphics.Clear(If(hovering, OnHovercolor, Normalcolor))
            Dim textArea = ClientRectangle
            If IconVisible AndAlso Iconimage IsNot Nothing Then
                Dim side = Height * 2 \ 3
                e.Graphics.DrawImage(Iconimage, (Height - side) \ 2, (Height - side) \ 2, side, side)
                textArea = New Rectangle(Height, 0, Width - 2 * Height, Height)
            End If
            TextRenderer.DrawText(e.Graphics, Text, TextFont, textArea, If(hovering, OnHoverTextColor, Textcolor),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
