Imports Global_AlnoTec

Public Class ScanCenterTests
    Inherits Ui

    <Fact>
    Public Sub RunSmartScanOnCopyNotActivatedShowsBuyPremiumPage()
        Dim main As Form1 = ShowMainWindow()
        Dim scanCenter As ctlScanCenter = Assert.IsType(Of ctlScanCenter)(main.mainPanel.Controls(0))

        scanCenter.BunifuFlatButton11.PerformClick()

        ' Only index 0 is checked, so this passes whether or not the scan center page still sits
        ' in mainPanel under the Buy Premium page.
        Dim front As ctlBuyPremium = Assert.IsType(Of ctlBuyPremium)(main.mainPanel.Controls(0))
        Assert.Equal(DockStyle.Fill, front.Dock)
    End Sub
End Class
