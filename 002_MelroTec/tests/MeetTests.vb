Public Class MeetTests
    <Fact>
    Public Sub NewFileGetsTheSchemaAndKeepsItsDetailsWhenOpenedAgain()
        Dim m As Meet = NewMeet()
        m.Database.BeginTransaction()
        m.MeetName = "Spring Relays"
        m.Sport = "Outdoor"
        m.StartDate = New Date(2026, 4, 1)
        Dim Key As String = m.TelnoTorApiHash
        m.Close()
        Dim Again As New Meet(m.FileName)
        Assert.Equal("Spring Relays", Again.MeetName)
        Assert.Equal("Outdoor", Again.Sport)
        Assert.Equal(New Date(2026, 4, 1), Again.StartDate)
        Assert.Equal(Key, Again.TelnoTorApiHash)
        Assert.Equal(32, Key.Length)
    End Sub
End Class
