' Stand-in for the Bunifu UI WinForms text box (Bunifu.UI.WinForms.BunifuTextbox), which no registry
' here serves: every member that the program sets, doing its work with a plain Windows Forms TextBox.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Bunifu.UI.WinForms.BunifuTextbox

    ''' <summary>
    ''' A text box the user types into. Text is only what was typed: the placeholder is a label shown
    ''' over the empty box, never part of Text.
    ''' </summary>
    Public Class BunifuTextBox
        Inherits TextBox

        Private ReadOnly placeholder As New Label With {.Dock = DockStyle.Fill, .BackColor = Color.Transparent}

        Public Enum _Style
            Bunifu
        End Enum

        Public Class StateProperties
            Public Property BorderColor As Color
            Public Property FillColor As Color
            Public Property ForeColor As Color
            Public Property PlaceholderForeColor As Color
        End Class

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Controls.Add(placeholder)
            AddHandler placeholder.Click, Sub() Focus()
        End Sub

        Public Property PlaceholderText As String
            Get
                Return placeholder.Text
            End Get
            Set(value As String)
                placeholder.Text = value
            End Set
        End Property

        Public Property TextPlaceholder As String
            Get
                Return PlaceholderText
            End Get
            Set(value As String)
                PlaceholderText = value
            End Set
        End Property

        Public Property PlaceholderForeColor As Color
            Get
                Return placeholder.ForeColor
            End Get
            Set(value As Color)
                placeholder.ForeColor = value
            End Set
        End Property

        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Shadows Property DefaultFont As Font
            Get
                Return Font
            End Get
            Set(value As Font)
                Font = value
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        ' Kept as set: the plain text box draws its own border and has no icons or animation.
        Public Property AnimationSpeed As Integer
        Public Property BorderColorActive As Color
        Public Property BorderColorDisabled As Color
        Public Property BorderColorHover As Color
        Public Property BorderColorIdle As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property IconLeft As Image
        Public Property IconLeftCursor As Cursor
        Public Property IconPadding As Integer
        Public Property IconRight As Image
        Public Property IconRightCursor As Cursor
        Public Property OnActiveState As StateProperties
        Public Property OnDisabledState As StateProperties
        Public Property OnHoverState As StateProperties
        Public Property OnIdleState As StateProperties
        Public Property TextMarginBottom As Integer
        Public Property TextMarginLeft As Integer
        Public Property TextMarginTop As Integer

        ' Written out: an auto-property's hidden field would take the name of the enum _Style.
        Private textBoxStyle As _Style

        Public Property Style As _Style
            Get
                Return textBoxStyle
            End Get
            Set(value As _Style)
                textBoxStyle = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            placeholder.Visible = TextLength = 0
            MyBase.OnTextChanged(e)
        End Sub
    End Class

End Namespace
