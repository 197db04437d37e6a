''' <summary>
''' Checks the records a meet file holds through the Meet class: details that survive closing and
''' reopening, and rows for divisions, athletes, chips, groups, waves, events and entries. MeetTests
''' reopens the file by name to show that what was set is stored in it. MeetRowTests works on one
''' open meet and reads results back through Meet methods or direct SQL.
''' </summary>
Public Class MeetTests
    <Fact>
    Public Sub NewFileGetsTheSchemaAndKeepsItsDetailsWhenOpenedAgain()
        Dim m As Meet = NewMeet()
        ' The details are set inside an open transaction, and the reopened meet still sees them,
        ' so closing keeps what was set in it.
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
        ' The meet key survives the reopen unchanged and is 32 characters long.
        Assert.Equal(32, Key.Length)
    End Sub
End Class

Public Class MeetRowTests
    Private Function AddAthlete(ByVal m As Meet, ByVal Bib As String, ByVal Age As Integer) As Integer
        ' not_a_column names no column of athletes, and Athlete_Add still accepts the dictionary,
        ' which every test using this helper relies on.
        Return m.Athlete_Add(New Dictionary(Of String, Object) From {{"bib_no", Bib}, {"fname", "A" & Bib}, {"age", Age}, {"not_a_column", "x"}})
    End Function

    <Fact>
    Public Sub ADivisionIsAddedThenUpdatedAndComesBack()
        Dim m As Meet = NewMeet()
        Dim Div As New Division With {.Name = "Varsity", .AgeMin = 14, .AgeMax = 18, .IsMetric = True}
        m.Division_Save(Div)
        Div.Name = "JV"
        ' The first save gave Div its Id, so the second save updates that row instead of adding
        ' one, and the table ends with one division.
        m.Division_Save(Div)
        Dim Again As Division = m.Division_Get(Div.Id)
        Assert.Equal("JV", Again.Name)
        Assert.Equal(18, Again.AgeMax)
        Assert.True(Again.IsMetric)
        Assert.Equal(1, m.Table_GetAll("divisions").Rows.Count)
    End Sub

    <Fact>
    Public Sub BibsAndChipsFindTheirAthlete()
        Dim m As Meet = NewMeet()
        Dim Id As Integer = AddAthlete(m, "123", 20)
        m.Chip_Add(Id, "E200-77")
        Assert.Equal(Id, m.Athlete_GetIDByBib("123"))
        ' Leading zeros don't matter: 00123 finds bib 123. An unknown bib gives 0, as an unknown
        ' chip does below.
        Assert.Equal(Id, m.Athlete_GetIDByBib("00123"))
        Assert.Equal(0, m.Athlete_GetIDByBib("124"))
        Assert.Equal(Id, m.Athlete_GetIDByChipRfid("E200-77"))
        Assert.Equal(0, m.Athlete_GetIDByChipRfid("E200-78"))
    End Sub

    <Fact>
    Public Sub AGroupsAthletesGetTheWave()
        Dim m As Meet = NewMeet()
        Dim Young As Integer = AddAthlete(m, "1", 12)
        Dim Old As Integer = AddAthlete(m, "2", 40)
        Dim g As New Group With {.Name = "Masters", .AgeMin = 35, .AgeMax = 49}
        m.Group_Save(g)
        ' Id 0 makes a new wave, Save returns its id, and 60000 is its offset.
        Dim Wave As Integer = m.Waves.Save(0, "Wave 2", 60000)
        ' The group spans ages 35 to 49, so the athlete aged 40 gets the wave and the one aged 12
        ' keeps a NULL wave.
        m.Athlete_SetWaveByGroup(Wave, g.Id)
        Assert.Equal(CLng(Wave), m.Database.GetValue("SELECT wave_id FROM athletes WHERE id = @p0", Old))
        Assert.Null(m.Database.GetValue("SELECT wave_id FROM athletes WHERE id = @p0", Young))
    End Sub

    <Fact>
    Public Sub ADivisionsFieldEventsTakeItsMetricSetting()
        Dim m As Meet = NewMeet()
        Dim Div As New Division With {.Name = "Open", .IsMetric = True}
        m.Division_Save(Div)
        ' Shot is a field event of Div, 100m a track event of Div, and Other Shot a field event of
        ' another division id, and all three start as not metric.
        m.Database.Execute("INSERT INTO events (name, division_id, type, is_metric) VALUES ('Shot', @p0, 'F', 0), ('100m', @p0, 'T', 0), ('Other Shot', @p1, 'F', 0)", Div.Id, Div.Id + 1)
        m.Division_ChangeFieldEventMeasurement(Div)
        ' The sum over all events is 1, so neither the track event nor the other division's field
        ' event changed.
        Assert.Equal(CLng(1), m.Database.GetValue("SELECT SUM(is_metric) FROM events"))
        Assert.Equal(CLng(1), m.Database.GetValue("SELECT is_metric FROM events WHERE name = 'Shot'"))
    End Sub

    <Fact>
    Public Sub EntriesOfAHeatComeBackInPlaceOrderAndAnAthletesEntryIsUpdated()
        Dim m As Meet = NewMeet()
        Dim ev As MeetEvent = m.Event_Add("5K")
        Dim Ids As New List(Of Integer)
        For Each Place As Integer In New Integer() {3, 0, 1}
            ' Places 3, 0 and 1 get bibs 13, 10 and 11 and times 3000, 0 and 1000.
            Dim ent As New Entry(ev.Id, 1, 1) With {.AthleteID = AddAthlete(m, CStr(10 + Place), 30), .Place = Place, .FinishTime = 1000 * Place}
            m.Entry_Save(ent, Nothing)
            Ids.Add(ent.AthleteID)
        Next
        ' The athlete with place 0 (bib 10) is saved again with place 2 and 2500. The heat still
        ' has three rows, so Entry_Save updates that athlete's entry instead of adding one.
        m.Entry_Save(New Entry(ev.Id, 1, 1) With {.AthleteID = Ids(1), .Place = 2, .FinishTime = 2500}, Nothing)
        Dim Heat As DataTable = m.Entries_GetHeat(ev.Id, 1, 1)
        Assert.Equal(3, Heat.Rows.Count)
        For i As Integer = 0 To 2
            Assert.Equal(CLng(i + 1), Heat.Rows(i)("place"))
        Next
        Assert.Equal(CLng(2500), Heat.Rows(1)("finish_time"))
        ' Row 1 is that athlete, named A10 from its first name, and the places come back sorted as
        ' 1, 2, 3.
        Assert.Equal("A10", Heat.Rows(1)("name"))
    End Sub
End Class
