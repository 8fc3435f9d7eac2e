''' <summary>
''' Settings page that turns file monitoring on and off and shows the stored account values. Two
''' switches each enable or disable FileSystemWatcher1 and set the status icon and label to match.
''' On load, the email, validation and key boxes are filled from My.Settings.
''' </summary>
Public Class crlSettings
    Private Sub BunifuiOSSwitch1_OnValueChange(sender As Object, e As EventArgs) Handles BunifuiOSSwitch1.OnValueChange
        ' The watcher raises Changed only while EnableRaisingEvents is True, so turning the switch
        ' off stops those events until a switch turns it back on.
        If BunifuiOSSwitch1.Value = True Then
            FileSystemWatcher1.EnableRaisingEvents = True
            PictureBox1.Image = My.Resources.pngaaa_com_5408938
            BunifuCustomLabel4.Text = "Your computer is protected!"
        Else
            FileSystemWatcher1.EnableRaisingEvents = False
            PictureBox1.Image = My.Resources.icons8_close_window_96px_1
            BunifuCustomLabel4.Text = "Your computer NOT protected!"
        End If
    End Sub

    ''' <summary>
    ''' Drives the same watcher as BunifuiOSSwitch1 and sets the icon and label as it does, so the
    ''' switch changed last decides monitoring and what the page says of it.
    ''' </summary>
    Private Sub BunifuiOSSwitch3_OnValueChange(sender As Object, e As EventArgs) Handles BunifuiOSSwitch3.OnValueChange
        If BunifuiOSSwitch3.Value = True Then
            FileSystemWatcher1.EnableRaisingEvents = True
            PictureBox1.Image = My.Resources.pngaaa_com_5408938
            BunifuCustomLabel4.Text = "Your computer is protected!"
        Else
            FileSystemWatcher1.EnableRaisingEvents = False
            PictureBox1.Image = My.Resources.icons8_close_window_96px_1
            BunifuCustomLabel4.Text = "Your computer NOT protected!"
        End If
    End Sub

    Private Sub crlSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtEmail.Text = My.Settings.email
        txtValidation.Text = My.Settings.validation
        ' An activated install shows its serial key; otherwise the demo key fills the same box.
        If My.Settings.activationStatus = True Then
            txtSerialKey.Text = My.Settings.serialKey
        Else
            txtSerialKey.Text = My.Settings.demoKey
        End If
    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    ''' <summary>
    ''' Raised only while either switch has left EnableRaisingEvents set to True.
    ''' </summary>
    Private Sub FileSystemWatcher1_Changed(sender As Object, e As System.IO.FileSystemEventArgs) Handles FileSystemWatcher1.Changed

    End Sub
End Class
