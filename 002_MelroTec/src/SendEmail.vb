Imports System.Net.Mail

''' <summary>
''' One mail, sent over SMTP to the server of the settings "SMTP Server" and "SMTP Port" (this
''' machine's port 25 when they are unset).
''' </summary>
Public Class SendEmail
    Public ToName As String = ""
    Public ToEmail As String = ""
    Public FromEmail As String = ""
    Public FromName As String = ""
    Public Subject As String = ""
    Public Body As String = ""
    Public IsHtml As Boolean = False

    ''' <summary>
    ''' Sends the mail; a failure is thrown to the caller.
    ''' </summary>
    Public Sub SendOldWay()
        Dim Settings As New RaceTabSettings
        Using Msg As New MailMessage(New MailAddress(FromEmail, FromName), New MailAddress(ToEmail, ToName))
            Msg.Subject = Subject
            Msg.Body = Body
            Msg.IsBodyHtml = IsHtml
            Using Client As New SmtpClient(Settings.GetSetting("SMTP Server", "127.0.0.1"), CInt(Settings.GetSetting("SMTP Port", "25")))
                Client.Send(Msg)
            End Using
        End Using
    End Sub
End Class
