''' <summary>
''' Collects first-run profile details (location, computer alias, display name, organization, email
''' and TelnoTor user name), pre-filled from the owner's Settings, and reports the outcome through
''' the IsSuccessful or IsCancelled events. Finish first requires every mandatory field. When both
''' TelnoTor user name and password are given and a network is available, it calls
''' auth.getSessionKey and stores the returned session key before saving the profile. It allows one
''' retry after a failed call. Back just raises IsCancelled and leaves all settings untouched.
''' </summary>
Public Class frmFirstTime
    ''' <summary>
    ''' Must be assigned before the form loads, because Load, Finish and the login call all read or
    ''' write its Settings.
    ''' </summary>
    Public Daddy As Startup
    Public Event IsSuccessful()
    Public Event IsCancelled()
    Private Sub frmFirstTime_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        txtCity.Text = Daddy.Settings.GetSetting("City", "")
        txtState.Text = Daddy.Settings.GetSetting("State", "FL")
        txtCountry.Text = Daddy.Settings.GetSetting("Country", "USA")
        txtComputerAlias.Text = Daddy.Settings.GetSetting("Computer Alias", "")
        txtDisplayName.Text = Daddy.Settings.GetSetting("Display Name", "")
        txtOrg.Text = Daddy.Settings.GetSetting("Organization", "")
        txtEmail.Text = Daddy.Settings.GetSetting("Email Address", "")
        txtTelnoTorUser.Text = Daddy.Settings.GetSetting("TelnoTor User Name", "")
        ' An alias that is empty or only spaces falls back to the machine name, so this field
        ' normally passes the completeness check.
        If (txtComputerAlias.Text.Trim.Length = 0) Then txtComputerAlias.Text = My.Computer.Name
    End Sub

    Private Function AllFieldsComplete() As Boolean

        ' Starts false so each early Exit Function reports incomplete; Country and both TelnoTor
        ' fields are optional and not checked here.
        AllFieldsComplete = False
        If (txtCity.Text.Trim.Length = 0) Then Exit Function
        If (txtComputerAlias.Text.Trim.Length = 0) Then Exit Function
        If (txtDisplayName.Text.Trim.Length = 0) Then Exit Function
        If (txtOrg.Text.Trim.Length = 0) Then Exit Function
        If (txtEmail.Text.Trim.Length = 0) Then Exit Function
        If (txtState.Text.Trim.Length = 0) Then Exit Function

        Return True
    End Function

    Private Sub lnkSignUp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkSignUp.LinkClicked
        Process.Start("http://www.trackresults.example/register")
    End Sub

    Private Sub lnkForgot_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkForgot.LinkClicked
        Process.Start("http://www.trackresults.example/forgot")
    End Sub

    Private Sub btnFinish_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFinish.Click
        ' Nothing is saved and no event is raised unless the required fields are filled.
        If (AllFieldsComplete()) Then

            ' we need to validate by running the method...
            If (txtTelnoTorPassword.Text.Trim.Length > 0 And (txtTelnoTorUser.Text.Trim.Length > 0)) Then
                ' and logging in in order to prove that it works correctyl.
                If (My.Computer.Network.IsAvailable) Then
                    Dim c As TelnoTorRestClient = New TelnoTorRestClient
                    ' A stored "TelnoTor Url" setting overrides the client's own Url, which also
                    ' serves as the default.
                    c.Url = Daddy.Settings.GetSetting("TelnoTor Url", c.Url)
                    ' Upper bound 1 gives exactly two slots, user name and password.
                    Dim p(1) As TelnoTorRestClient.Param
                    p(0) = New TelnoTorRestClient.Param("user_name", txtTelnoTorUser.Text)
                    p(1) = New TelnoTorRestClient.Param("password", txtTelnoTorPassword.Text)
                    c.CallMethod("auth.getSessionKey", p)
                    If (Not c.IsOK) Then
                        If (MessageBox.Show("Login was blocked by Windows or couldn't connect to server.  Try again?", "Login Attempt", MessageBoxButtons.YesNo) = DialogResult.Yes) Then
                            ' Waits three seconds and makes a single second attempt; a second
                            ' failure ends the method without saving.
                            System.Threading.Thread.Sleep(3000)
                            c.CallMethod("auth.getSessionKey", p)
                            If (Not c.IsOK) Then
                                MessageBox.Show("Error logging in.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Sub
                            End If
                        Else
                            Exit Sub
                        End If
                    End If

                    ' Reaching this line means the call itself succeeded, so only a positive
                    ' Status is taken as accepted login, and Content is kept as the session key;
                    ' otherwise the profile is not saved.
                    If (c.Status > 0) Then
                        Daddy.Settings.EditSetting("TelnoTor Session Key", c.Content)
                    Else
                        MessageBox.Show("In correct user/email and password. Login rejected.")
                        Exit Sub
                    End If

                Else
                    ' Offline, the credentials go unchecked but the profile, including the user
                    ' name, is still saved below, and no session key is written.
                    MessageBox.Show("No internet connection is available right now, so we are not able to verify your TelnoTor credentials and will have to ask again later.")
                End If
            End If

            Daddy.Settings.EditSetting("City", txtCity.Text)
            Daddy.Settings.EditSetting("State", txtState.Text)
            Daddy.Settings.EditSetting("Country", txtCountry.Text)
            Daddy.Settings.EditSetting("Computer Alias", txtComputerAlias.Text)
            Daddy.Settings.EditSetting("Display Name", txtDisplayName.Text)
            Daddy.Settings.EditSetting("Organization", txtOrg.Text)
            Daddy.Settings.EditSetting("Email Address", txtEmail.Text)
            ' Only the user name is persisted; this method never writes the password to Settings.
            Daddy.Settings.EditSetting("TelnoTor User Name", txtTelnoTorUser.Text)
            ' The "First Time" flag is written as the string "0", after the other profile values
            ' are stored.
            Daddy.Settings.EditSetting("First Time", "0")

            RaiseEvent IsSuccessful()
        Else
            MessageBox.Show("All required fields must be filled out.", "Incomplete", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBack.Click
        RaiseEvent IsCancelled()
    End Sub
    '*****************************************************************************************
    ' Custom button effects
    Private Sub btnOpen_MouseEnter(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnFinish.MouseEnter
        ' The sender arrives typed as Button, so the handler swaps that button's own image while
        ' the pointer hovers; MouseLeave restores it.
        btn.BackgroundImage = My.Resources.button_big_glow
    End Sub
    Private Sub btnOpen_MouseLeave(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnFinish.MouseLeave
        btn.BackgroundImage = My.Resources.button_big
    End Sub
    Private Sub btnBack_MouseEnter(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnBack.MouseEnter
        ' Back uses its own glow image, and MouseLeave puts back the plain one.
        btn.BackgroundImage = My.Resources.button2_big_glow
    End Sub
    Private Sub btnBack_MouseLeave(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnBack.MouseLeave
        btn.BackgroundImage = My.Resources.button2_big
    End Sub
    '*****************************************************************************************

End Class
