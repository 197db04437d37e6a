Public Class frmSelect
    Inherits Form

    Public OK As Boolean = False
    Public SelectedValue As Object
    Public HideDoNotClose As Boolean = False

    Public Sub New(ByVal Title As String, ByVal Caption As String, ByVal Table As DataTable, ByVal DisplayMember As String, ByVal ValueMember As String, ByVal SelectedValue As Object)
    End Sub

    Public Sub ReallyClose()
    End Sub
End Class
