''' <summary>
''' Emails a meet's key as plain text. On load, the form fills in the subject, the last recipient
''' saved in settings, and the key added to the body. The finish tile sends only when an address has
''' been entered. Meet and Daddy must be assigned before the form loads.
''' </summary>
Public Class frmEmailKey

    Public Meet As Meet
    Public Daddy As frmMain

    Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtSubject.Text = "RaceTab App Key for " & Meet.MeetName
        txtToEmail.Text = Daddy.Settings.GetSetting("Email Key To", "")
        ' Uses &= so any text already in the body box stays ahead of the key.
        txtBody.Text &= Meet.TelnoTorApiHash

    End Sub

    Private Sub Send()

        Dim objSend As New SendEmail

        objSend.ToName = txtToEmail.Text.Trim
        objSend.ToEmail = txtToEmail.Text.Trim
        objSend.FromEmail = "noreply@racetiming.example"
        objSend.FromName = "RaceTab - Do No Reply"
        ' A blank subject or body falls back to the default subject or the bare key.
        If txtSubject.Text.Trim.Length > 0 Then
            objSend.Subject = txtSubject.Text.Trim
        Else
            objSend.Subject = "RaceTab App Key for " & Meet.MeetName
        End If

        If txtBody.Text.Trim.Length > 0 Then
            objSend.Body = txtBody.Text
        Else
            objSend.Body = Meet.TelnoTorApiHash
        End If
        objSend.IsHtml = False

        Try
            objSend.SendOldWay()
            MessageBox.Show("Email sent!")
            ' The address is saved only after a send succeeds, so an address that failed is not
            ' filled in next time.
            Daddy.Settings.EditSetting("Email Key To", txtToEmail.Text)
        Catch ex As Exception
            MessageBox.Show("Error sending email: " & ex.ToString)
        End Try

    End Sub

    Private Sub tileFinish_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileFinish.ClickTile
        If txtToEmail.Text.Trim.Length > 0 Then
            Call Send()
        Else
            MessageBox.Show("Email address required.")
        End If
    End Sub

    Private Sub tileBack_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileBack.ClickTile
        Me.Close()
    End Sub
End Class
