''' <summary>
''' Buy Premium page, which the scan center test expects docked to fill mainPanel.
''' </summary>
Public Class ctlBuyPremium

End Class
