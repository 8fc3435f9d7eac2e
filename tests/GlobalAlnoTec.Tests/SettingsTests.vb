Imports Global_AlnoTec

Public Class SettingsTests
    Inherits Ui

    ''' <summary>
    ''' Stored is the program's shared default settings instance, so the values written here are
    ''' what the page reads and stay for later tests in the run unless put back.
    ''' </summary>
    Private Shared ReadOnly Stored As Global_AlnoTec.My.MySettings = Global_AlnoTec.My.MySettings.Default

    ' The System Settings page as a user opens it from the main window's side menu.
    Private Shared Function OpenSettingsPage() As crlSettings
        Dim main As Form1 = ShowMainWindow()
        main.BunifuFlatButton2.PerformClick()
        ' Index 0 is the page just shown, because ShowPage disposes everything mainPanel held
        ' before adding it.
        Return Assert.IsType(Of crlSettings)(main.mainPanel.Controls(0))
    End Function

    <Fact>
    Public Sub PageShowsStoredDetailsAndDemoKeyWhileNotActivated()
        ' The stored values are kept so that the Finally block restores them even when an
        ' assertion fails; otherwise later tests would see this test's email and validation.
        Dim email As String = Stored.email
        Dim validation As String = Stored.validation
        Try
            Stored.email = "user@example.com"
            Stored.validation = "Monthly Subscription"

            Dim page As crlSettings = OpenSettingsPage()

            Assert.Equal("user@example.com", page.txtEmail.Text)
            Assert.Equal("Monthly Subscription", page.txtValidation.Text)
            ' The serial key box is expected to show the stored demo key, which relies on this
            ' copy not being activated.
            Assert.Equal(Stored.demoKey, page.txtSerialKey.Text)
        Finally
            Stored.email = email
            Stored.validation = validation
        End Try
    End Sub

    <Fact>
    Public Sub RealTimeProtectionStopsAndStartsWatcherAndSaysSo()
        Dim page As crlSettings = OpenSettingsPage()
        ' The watcher must already be raising events when the page opens, before any switch is
        ' touched.
        Assert.True(page.FileSystemWatcher1.EnableRaisingEvents)

        ' The stub switch raises OnValueChange only when Value actually changes, so each
        ' assignment here must flip the switch to reach the page's handler.
        page.BunifuiOSSwitch1.Value = False
        Assert.False(page.FileSystemWatcher1.EnableRaisingEvents)
        Assert.Equal("Your computer NOT protected!", page.BunifuCustomLabel4.Text)

        page.BunifuiOSSwitch1.Value = True
        Assert.True(page.FileSystemWatcher1.EnableRaisingEvents)
        Assert.Equal("Your computer is protected!", page.BunifuCustomLabel4.Text)
    End Sub

    <Fact>
    Public Sub AutoPilotStopsAndStartsWatcherAndSaysSoWhileRealTimeStaysOn()
        Dim page As crlSettings = OpenSettingsPage()

        ' Switching Auto Pilot off must stop the watcher even though Real Time stays on, so the
        ' watcher is not driven by switch 1 alone.
        page.BunifuiOSSwitch3.Value = False
        Assert.True(page.BunifuiOSSwitch1.Value)
        Assert.False(page.FileSystemWatcher1.EnableRaisingEvents)
        Assert.Equal("Your computer NOT protected!", page.BunifuCustomLabel4.Text)

        page.BunifuiOSSwitch3.Value = True
        Assert.True(page.FileSystemWatcher1.EnableRaisingEvents)
        Assert.Equal("Your computer is protected!", page.BunifuCustomLabel4.Text)
    End Sub
End Class
