' Stand-in for the Bunifu UI control library: a coloured drop-down list of strings.
Namespace Bunifu.Framework.UI
    Public Class BunifuDropdown
        Inherits Control

        Private ReadOnly list As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .FlatStyle = FlatStyle.Flat, .Dock = DockStyle.Fill}
        Private normal As Color
        Public Property onHoverColor As Color
        ' Kept as set by the designer; the list draws square and is never disabled here.
        Public Property BorderRadius As Integer
        Public Property DisabledColor As Color

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Controls.Add(list)
            AddHandler list.MouseEnter, Sub() list.BackColor = onHoverColor
            AddHandler list.MouseLeave, Sub() list.BackColor = normal
            AddHandler list.DropDownClosed, Sub() list.BackColor = normal
        End Sub

        Public Property NomalColor As Color
            Get
                Return normal
            End Get
            Set(value As Color)
                normal = value
                list.BackColor = value
            End Set
        End Property

        Public Property Items As String()
            Get
                Return list.Items.Cast(Of String)().ToArray()
            End Get
            Set(value As String())
                list.Items.Clear()
                list.Items.AddRange(value)
            End Set
        End Property

        ''' <summary>The index of the picked item, -1 for none.</summary>
        Public Property selectedIndex As Integer
            Get
                Return list.SelectedIndex
            End Get
            Set(value As Integer)
                list.SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnForeColorChanged(e As EventArgs)
            list.ForeColor = ForeColor
            MyBase.OnForeColorChanged(e)
        End Sub
    End Class
End Namespace
