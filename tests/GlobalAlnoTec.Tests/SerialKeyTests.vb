Imports Global_AlnoTec

Public Class SerialKeyTests
    Inherits Ui

    ' Opens the Serial Key Activation window with the main window's Activate button.
    Private Shared Function OpenActivationWindow(main As Form1) As frmSerialKey
        main.BunifuFlatButton9.PerformClick()
        Return Application.OpenForms.OfType(Of frmSerialKey).Single()
    End Function

    ' Opens the Serial Key Activation window, types into it and presses Activate; returns the message shown.
    ' The main window stays open for the checks.
    Private Shared Function TryActivation(main As Form1, email As String, serialKey As String) As String
        Dim window As frmSerialKey = OpenActivationWindow(main)
        window.txtEmail.Text = email
        window.txtSerialKey.Text = serialKey
        Return MessageAfter(AddressOf window.BunifuFlatButton11.PerformClick)
    End Function

    Private Shared Sub AssertNotActivated(main As Form1)
        Assert.False(Global_AlnoTec.My.MySettings.Default.activationStatus)
        Assert.True(main.BunifuFlatButton9.Visible)
    End Sub

    <Fact>
    Public Sub WrongKeyWithEmailIsRefused()
        Dim main As Form1 = ShowMainWindow()

        Assert.Equal("Invalid Serial key!", TryActivation(main, "user@example.com", "WRONG-KEY"))

        AssertNotActivated(main)
    End Sub

    <Theory>
    <InlineData("user@example.com", "", "Serial key is Required!")>
    <InlineData("", "WRONG-KEY", "Please Enter Serial Key to Continue!")>
    Public Sub MissingFieldIsRefused(email As String, serialKey As String, message As String)
        Dim main As Form1 = ShowMainWindow()

        Assert.Equal(message, TryActivation(main, email, serialKey))

        AssertNotActivated(main)
    End Sub

    ' "Get your Serial Key here" opens the vendor's page in the browser (its stand-in, set up by the test command).
    <Fact>
    Public Sub GetSerialKeyLinkOpensTheVendorPage()
        Dim window As frmSerialKey = OpenActivationWindow(ShowMainWindow())
        IO.File.Delete("browser-history.txt")

        window.BunifuFlatButton1.PerformClick()

        Dim history As String = ""
        Dim deadline As Date = Date.Now.AddSeconds(5)
        Do Until history.Contains("https://www.vendor.example") OrElse Date.Now > deadline
            Threading.Thread.Sleep(100)
            If IO.File.Exists("browser-history.txt") Then history = IO.File.ReadAllText("browser-history.txt")
        Loop
        Assert.Equal("https://www.vendor.example" & vbLf, history)
        Assert.Contains(window, Application.OpenForms.Cast(Of Form))
    End Sub
End Class
