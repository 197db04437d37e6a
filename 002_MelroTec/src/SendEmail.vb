Public Class SendEmail
    Public ToName As String = ""
    Public ToEmail As String = ""
    Public FromEmail As String = ""
    Public FromName As String = ""
    Public Subject As String = ""
    Public Body As String = ""
    Public IsHtml As Boolean = False

    Public Sub SendOldWay()
    End Sub
End Class
