''' <summary>
''' Hytek-style text: one line an entry, fields separated by semicolons:
''' event name; round; heat; place; bib; last name; first name; team; time (m:ss.hh, h:mm:ss.hh from
''' an hour on, empty without a time). Lines go by event, round, heat and place.
''' </summary>
Public Class HytekExport
    Private Meet As Meet
    ''' <summary>
    ''' ExportEntries keeps places 1 to NumberOfPlaces (places count within a heat); 0 keeps every place.
    ''' </summary>
    Public NumberOfPlaces As Integer = 0

    Public Sub New(ByVal Meet As Meet)
        Me.Meet = Meet
    End Sub

    ''' <summary>
    ''' The results: every entry that has a place.
    ''' </summary>
    Public Function Export() As String
        Return Lines(0)
    End Function

    ''' <summary>
    ''' The advancers: the top NumberOfPlaces places of each event, round and heat.
    ''' </summary>
    Public Function ExportEntries() As String
        Return Lines(NumberOfPlaces)
    End Function

    Private Function Lines(ByVal Places As Integer) As String
        Dim sb As New System.Text.StringBuilder
        For Each r As DataRow In Meet.Database.GetTable("SELECT v.name, e.round, e.heat, e.place, a.bib_no, a.lname, a.fname, t.name, e.finish_time " &
                "FROM entries e JOIN events v ON v.id = e.event_id LEFT JOIN athletes a ON a.id = e.athlete_id LEFT JOIN teams t ON t.id = a.team_id " &
                "WHERE e.place > 0 AND (@p0 = 0 OR e.place <= @p0) ORDER BY v.id, e.round, e.heat, e.place", Places).Rows
            Dim Fields As New List(Of String)
            For i As Integer = 0 To 7
                Fields.Add(r(i).ToString)
            Next
            Fields.Add(TimeText(r(8)))
            sb.AppendLine(String.Join(";", Fields))
        Next
        Return sb.ToString
    End Function

    Private Function TimeText(ByVal Milliseconds As Object) As String
        If IsDBNull(Milliseconds) Then Return ""
        Dim t As TimeSpan = TimeSpan.FromMilliseconds(Milliseconds)
        Dim Seconds As String = t.Seconds.ToString("00") & "." & (t.Milliseconds \ 10).ToString("00")
        If t.TotalHours >= 1 Then Return Math.Floor(t.TotalHours) & ":" & t.Minutes.ToString("00") & ":" & Seconds
        Return t.Minutes & ":" & Seconds
    End Function
End Class
