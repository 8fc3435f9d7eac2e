''' <summary>
''' Routes one button click by the saved activation setting: unactivated users get a full-panel
''' purchase control, activated users get the scan form.
''' </summary>
Public Class ctlScanCenter

    Private Sub BunifuFlatButton11_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton11.Click
        If My.Settings.activationStatus = False Then
            Dim shopControl As New ctlBuyPremium
            With shopControl
                .Dock = DockStyle.Fill
            End With
            Form1.mainPanel.Controls.Add(shopControl)
            ' Without this, the new control could sit behind controls already in the main panel.
            shopControl.BringToFront()
        Else
            frmScan.Show()
        End If
    End Sub
End Class
