Public Class HytekExport
    Private Meet As Meet
    Public NumberOfPlaces As Integer = 0

    Public Sub New(ByVal Meet As Meet)
        Me.Meet = Meet
    End Sub

    Public Function Export() As String
        Return ""
    End Function

    Public Function ExportEntries() As String
        Return ""
    End Function
End Class
