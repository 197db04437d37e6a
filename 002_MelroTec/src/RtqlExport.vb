Public Class RtqlExport
    Private Meet As Meet
    Public OnlyTheseTables As New Hashtable

    Public Sub New(ByVal Meet As Meet)
        Me.Meet = Meet
    End Sub

    Public Function Export() As String
        Return ""
    End Function
End Class
