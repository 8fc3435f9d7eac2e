''' <summary>
''' Checks a typed serial key against four keys held in the application settings: monthly, yearly,
''' lifetime and 15-day. On a match it records the activation, the key, the email and a subscription
''' label, saves the settings and hides a button on Form1. Matching is an exact, case-sensitive
''' string comparison tried in that order, so if two settings held the same key the earlier label
''' would be stored. When nothing matches, the form shows error messages instead.
''' </summary>
Public Class frmSerialKey
    Private Sub chackValidation()
    End Sub

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            ' Starts from the base parameters so only the added style bits change the window.
            Dim cp As CreateParams = MyBase.CreateParams
            cp.Style = cp.Style Or &H20000 'WS_MINIMIZEBOX
            cp.ExStyle = cp.ExStyle Or &H2000000

            Return cp
        End Get
    End Property

    Private Sub BunifuFlatButton11_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton11.Click
        'activate app

        If txtSerialKey.Text = Nothing Then
            ' In VB, comparing a String to Nothing with = treats Nothing as an empty string, so an
            ' empty box stops here before any key is compared.
            DevExpress.XtraEditors.XtraMessageBox.Show("Serial key is Required!", 0)
        ElseIf txtSerialKey.Text = My.Settings.monthKey Then


            My.Settings.activationStatus = True 'to mark app as active
            My.Settings.serialKey = txtSerialKey.Text
            My.Settings.email = txtEmail.Text
            My.Settings.validation = "Monthly Subscription"
            ' Persists the values so the activation survives a restart; without Save the
            ' assignments above last only for this session.
            My.Settings.Save()
            ' Uses the default instance of Form1, so the change reaches the open main form only if
            ' it is that default instance.
            Form1.BunifuFlatButton9.Visible = False
            DevExpress.XtraEditors.XtraMessageBox.Show("Serial Key Applied Successfully!", 0)


        ElseIf txtSerialKey.Text = My.Settings.yearlyKey Then


            My.Settings.activationStatus = True 'to mark app as active
            My.Settings.serialKey = txtSerialKey.Text
            My.Settings.email = txtEmail.Text
            My.Settings.validation = "Yearly Subscription"
            My.Settings.Save()
            Form1.BunifuFlatButton9.Visible = False
            DevExpress.XtraEditors.XtraMessageBox.Show("Serial Key Applied Successfully!", 0)


        ElseIf txtSerialKey.Text = My.Settings.lifetimeKey Then

            My.Settings.activationStatus = True 'to mark app as active
            My.Settings.serialKey = txtSerialKey.Text
            My.Settings.email = txtEmail.Text
            ' The lifetime key is stored under this label.
            My.Settings.validation = "One Time Subscription"
            My.Settings.Save()
            Form1.BunifuFlatButton9.Visible = False
            DevExpress.XtraEditors.XtraMessageBox.Show("Serial Key Applied Successfully!", 0)


        ElseIf txtSerialKey.Text = My.Settings.MidDaysKey Then

            My.Settings.activationStatus = True 'to mark app as active
            My.Settings.serialKey = txtSerialKey.Text
            My.Settings.email = txtEmail.Text
            My.Settings.validation = "15 Days Activation"
            My.Settings.Save()
            Form1.BunifuFlatButton9.Visible = False
            DevExpress.XtraEditors.XtraMessageBox.Show("Serial Key Applied Successfully!", 0)

        ElseIf txtEmail.Text = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please Enter Serial Key to Continue!", 0)

        Else
            ' Reached only when the key matches none of the four settings, and a second message
            ' may follow this one.
            DevExpress.XtraEditors.XtraMessageBox.Show("Invalid Serial key!", 0)

            If txtEmail.Text = Nothing And txtSerialKey.Text = Nothing Then
                DevExpress.XtraEditors.XtraMessageBox.Show("All Fields are Required!", 0)
            ElseIf txtEmail.Text = Nothing Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Email is Required!", 0)
            End If
        End If


    End Sub

    Private Sub BunifuFlatButton1_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton1.Click
        System.Diagnostics.Process.Start("https://www.vendor.example")
    End Sub

    Private Sub frmSerialKey_ImeModeChanged(sender As Object, e As EventArgs) Handles MyBase.ImeModeChanged
        ShowDialog()
    End Sub
End Class
