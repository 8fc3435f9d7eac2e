Imports Global_AlnoTec

Public Class MainWindowTests
    Inherits Ui

    <Fact>
    Public Sub StartsOnScanCenterAndSettingsButtonShowsSettingsPage()
        Dim main As Form1 = ShowMainWindow()
        Assert.IsType(Of ctlScanCenter)(main.mainPanel.Controls(0))

        main.BunifuFlatButton2.PerformClick()

        ' Assert.Single also proves that ShowPage disposed the scan center page rather than
        ' leaving it under the settings page.
        Assert.IsType(Of crlSettings)(Assert.Single(main.mainPanel.Controls.Cast(Of Control)))
    End Sub
End Class
