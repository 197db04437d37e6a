Imports System.Globalization

''' <summary>
''' An RTQL file: SQL text of INSERT OR REPLACE statements that put the rows of the chosen tables
''' into another meet file of the same schema (for example with the sqlite3 shell).
''' </summary>
Public Class RtqlExport
    Private Meet As Meet
    ''' <summary>
    ''' The tables to export, each added as (Name, True); empty exports every table. Names that the
    ''' meet file lacks are skipped.
    ''' </summary>
    Public OnlyTheseTables As New Hashtable

    Public Sub New(ByVal Meet As Meet)
        Me.Meet = Meet
    End Sub

    Public Function Export() As String
        Dim sb As New System.Text.StringBuilder
        For Each t As DataRow In Meet.Database.GetTable("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%' ORDER BY name").Rows
            If OnlyTheseTables.Count > 0 And Not OnlyTheseTables.ContainsKey(t("name")) Then Continue For
            Dim dt As DataTable = Meet.Database.GetTable("SELECT * FROM " & t("name"))
            Dim Columns As New List(Of String)
            For Each c As DataColumn In dt.Columns
                Columns.Add(c.ColumnName)
            Next
            For Each r As DataRow In dt.Rows
                Dim Values As New List(Of String)
                For Each v As Object In r.ItemArray
                    If IsDBNull(v) Then
                        Values.Add("NULL")
                    ElseIf TypeOf v Is String Then
                        Values.Add("'" & v.Replace("'", "''") & "'")
                    Else
                        Values.Add(Convert.ToString(v, CultureInfo.InvariantCulture))
                    End If
                Next
                sb.AppendLine("INSERT OR REPLACE INTO " & t("name") & " (" & String.Join(", ", Columns) & ") VALUES (" & String.Join(", ", Values) & ");")
            Next
        Next
        Return sb.ToString
    End Function
End Class
