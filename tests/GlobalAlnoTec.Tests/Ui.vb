Imports Global_AlnoTec

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Opens the program's windows under the display as the program does, and closes them after each test.</summary>
Public MustInherit Class Ui
    Implements IDisposable

    ' The main window as the program's start makes it: the default instance of Form1, shown.
    Protected Shared Function ShowMainWindow() As Form1
        Dim main As Form1 = Global_AlnoTec.My.MyProject.Forms.Form1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ' Runs the click and answers the modal message that it opens with OK, as a user would; returns the message's text.
    Protected Shared Function MessageAfter(click As Action) As String
        Dim text As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    Dim box As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal)
                    If box Is Nothing Then Return
                    timer.Stop()
                    text = box.Controls.OfType(Of Label).Single().Text
                    box.Controls.OfType(Of Button).Single().PerformClick()
                End Sub
            timer.Start()
            click()
        End Using
        Return text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each window As Form In Application.OpenForms.Cast(Of Form).ToList()
            window.Dispose()
        Next
    End Sub
End Class
