' Stand-in for the Bunifu UI WinForms library (Bunifu.Framework.UI), which no registry here serves:
' only the members that the program calls or sets, doing their work with plain Windows Forms.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Bunifu.Framework.UI

    Public Class BunifuCustomLabel
        Inherits Label
    End Class

    ''' <summary>A flat button that shows ButtonText in Textcolor on Normalcolor, and takes its hover colours under the mouse.</summary>
    Public Class BunifuFlatButton
        Inherits Button

        Private normalTextColor As Color

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
        End Sub

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property Normalcolor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public Property OnHovercolor As Color
            Get
                Return FlatAppearance.MouseOverBackColor
            End Get
            Set(value As Color)
                FlatAppearance.MouseOverBackColor = value
            End Set
        End Property

        Public Property Textcolor As Color
            Get
                Return normalTextColor
            End Get
            Set(value As Color)
                normalTextColor = value
                ForeColor = value
            End Set
        End Property

        Public Property OnHoverTextColor As Color

        Public Property TextFont As Font
            Get
                Return Font
            End Get
            Set(value As Font)
                Font = value
            End Set
        End Property

        ' Kept as set: the program shows no icon (IconVisible False) and uses no tab buttons.
        Public Property Active As Boolean
        Public Property Activecolor As Color
        Public Property selected As Boolean
        Public Property IsTab As Boolean
        Public Property DisabledColor As Color
        ''' <summary>
        ''' BorderRadius and Iconimage are only stored in this stub, so the button stays square with
        ''' no icon, whereas the Bunifu button rounds its corners by BorderRadius and draws
        ''' Iconimage beside its text.
        ''' </summary>
        Public Property BorderRadius As Integer
        Public Property Iconcolor As Color
        Public Property Iconimage As Image
        Public Property Iconimage_right As Image
        Public Property Iconimage_right_Selected As Image
        Public Property Iconimage_Selected As Image
        Public Property IconMarginLeft As Integer
        Public Property IconMarginRight As Integer
        Public Property IconRightVisible As Boolean
        Public Property IconRightZoom As Double
        Public Property IconVisible As Boolean
        Public Property IconZoom As Double

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            ForeColor = OnHoverTextColor
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            ForeColor = normalTextColor
            MyBase.OnMouseLeave(e)
        End Sub
    End Class

    ''' <summary>An on/off switch: a click flips Value, and OnValueChange is raised whenever Value changes.</summary>
    Public Class BunifuiOSSwitch
        Inherits Control

        Private switchValue As Boolean

        Public Event OnValueChange As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property OnColor As Color
        Public Property OffColor As Color

        Public Property Value As Boolean
            Get
                Return switchValue
            End Get
            Set(value As Boolean)
                If switchValue = value Then Return
                switchValue = value
                Invalidate()
                RaiseEvent OnValueChange(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Value = Not Value
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim knob As Integer = Height - 1
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using track As New SolidBrush(If(switchValue, OnColor, OffColor))
                e.Graphics.FillEllipse(track, 0, 0, knob, knob)
                e.Graphics.FillEllipse(track, Width - knob - 1, 0, knob, knob)
                e.Graphics.FillRectangle(track, knob \ 2, 0, Width - knob, knob)
            End Using
            e.Graphics.FillEllipse(Brushes.White, If(switchValue, Width - knob + 1, 2), 2, knob - 4, knob - 4)
        End Sub
    End Class

    ''' <summary>Dragging TargetControl with the left mouse button moves its window, along Horizontal and Vertical.</summary>
    Public Class BunifuDragControl
        Inherits Component

        Private WithEvents target As Control
        Private grip As Point

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property Fixed As Boolean
        Public Property Horizontal As Boolean
        Public Property Vertical As Boolean

        Public Property TargetControl As Control
            Get
                Return target
            End Get
            Set(value As Control)
                target = value
            End Set
        End Property

        Private Sub target_MouseDown(sender As Object, e As MouseEventArgs) Handles target.MouseDown
            grip = e.Location
        End Sub

        Private Sub target_MouseMove(sender As Object, e As MouseEventArgs) Handles target.MouseMove
            If e.Button <> MouseButtons.Left Then Return
            Dim window As Form = target.FindForm()
            window.Location = New Point(window.Left + If(Horizontal, e.X - grip.X, 0), window.Top + If(Vertical, e.Y - grip.Y, 0))
        End Sub
    End Class

End Namespace
