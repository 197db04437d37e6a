Public Class frmCsvEdit
    Inherits Form

    Friend txtSource As New TextBox

    Public Event SourceEdited(ByVal Text As String)
End Class
