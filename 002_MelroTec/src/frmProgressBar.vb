Public Class frmProgressBar
    Inherits Form

    Public Sub Setup(ByVal Maximum As Integer, ByVal Caption As String)
    End Sub

    Public Sub Progress(ByVal Value As Integer, ByVal Text As String)
    End Sub
End Class
