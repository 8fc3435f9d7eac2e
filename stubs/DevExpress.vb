' Stand-in for the DevExpress WinForms library (DevExpress.XtraEditors), which no registry here
' serves: only the members that the program calls or sets, doing their work with plain Windows Forms.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.XtraEditors

    ''' <summary>A Form whose IconOptions.Image gives the window its icon.</summary>
    Public Class XtraForm
        Inherits Form

        Public ReadOnly Property IconOptions As New FormIconOptions(Me)
    End Class

    Public Class FormIconOptions
        Private ReadOnly owner As Form
        Private iconImage As Image

        Public Sub New(owner As Form)
            Me.owner = owner
        End Sub

        Public Property Image As Image
            Get
                Return iconImage
            End Get
            Set(value As Image)
                iconImage = value
                owner.Icon = If(value Is Nothing, Nothing, Icon.FromHandle(New Bitmap(value).GetHicon()))
            End Set
        End Property
    End Class

    ''' <summary>A UserControl that takes Appearance.BackColor when Appearance.Options.UseBackColor is set.</summary>
    Public Class XtraUserControl
        Inherits UserControl

        Public ReadOnly Property Appearance As New AppearanceObject

        Protected Overrides Sub OnLoad(e As EventArgs)
            If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
    End Class

    ''' <summary>A modal message: the text, the caption in the title bar and an OK button.</summary>
    Public NotInheritable Class XtraMessageBox
        Public Shared Function Show(text As String, caption As String) As DialogResult
            Using box As New Form With {.Text = caption, .ClientSize = New Size(360, 110), .FormBorderStyle = FormBorderStyle.FixedDialog,
                                        .MaximizeBox = False, .MinimizeBox = False, .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterParent}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
                box.Controls.Add(New Label With {.Text = text, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
                box.Controls.Add(ok)
                box.AcceptButton = ok
                Return box.ShowDialog()
            End Using
        End Function
    End Class

End Namespace
