' Stand-in for the Bunifu UI control library: a borderless text field with an icon on its left.
Namespace Bunifu.Framework.UI
    Public Class BunifuTextbox
        Inherits Control

        Private ReadOnly field As New TextBox With {.BorderStyle = BorderStyle.None}
        Private ReadOnly iconBox As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Controls.Add(iconBox)
            Controls.Add(field)
        End Sub

        Public Property Icon As Image
            Get
                Return iconBox.Image
            End Get
            Set(value As Image)
                iconBox.Image = value
            End Set
        End Property

        ''' <summary>What is typed into the field.</summary>
        Public Overrides Property Text As String
            Get
                Return If(field Is Nothing, "", field.Text)
            End Get
            Set(value As String)
                If field IsNot Nothing Then field.Text = value
            End Set
        End Property

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            iconBox.SetBounds(4, 4, Height - 8, Height - 8)
            field.SetBounds(Height + 2, (Height - field.Height) \ 2, Math.Max(Width - Height - 6, 0), field.Height)
        End Sub

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            field.ForeColor = ForeColor
            MyBase.OnForeColorChanged(e)
        End Sub
    End Class
End Namespace
