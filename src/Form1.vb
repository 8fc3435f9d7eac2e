Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An activated copy has no use for the Activate button.
        If My.Settings.activationStatus = True Then
            BunifuFlatButton9.Visible = False
        End If
        ShowPage(New ctlScanCenter)
    End Sub

    Private Sub BunifuFlatButton1_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton1.Click
        ShowPage(New ctlScanCenter)
    End Sub

    Private Sub BunifuFlatButton2_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton2.Click
        ShowPage(New crlSettings)
    End Sub

    Private Sub BunifuFlatButton9_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton9.Click
        frmSerialKey.Show()
    End Sub

    ' Replaces whatever mainPanel shows (a page, or the Buy Premium page over it) with the given page.
    Private Sub ShowPage(page As UserControl)
        While mainPanel.Controls.Count > 0
            mainPanel.Controls(0).Dispose()
        End While
        page.Dock = DockStyle.Fill
        mainPanel.Controls.Add(page)
    End Sub
End Class
