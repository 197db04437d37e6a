Imports System.IO

''' <summary>
''' One meet: a single SQLite file (.rtab). A new file gets the schema below; the meet's details are
''' rows of the table meta.
''' </summary>
Public Class Meet
    Public ReadOnly FileName As String
    Public Database As Database
    Public Waves As Waves

    Private Const Schema As String =
        "CREATE TABLE meta (name TEXT PRIMARY KEY, value TEXT);" &
        "CREATE TABLE teams (id INTEGER PRIMARY KEY, name TEXT);" &
        "CREATE TABLE athletes (id INTEGER PRIMARY KEY, bib_no TEXT, fname TEXT, lname TEXT, mname TEXT, team_id INTEGER, gender TEXT, address TEXT, city TEXT, state TEXT, zip TEXT, phone TEXT, fax TEXT, email TEXT, coach_name TEXT, association_name TEXT, association_no TEXT, age INTEGER, birthdate TEXT, grade TEXT, note TEXT, is_paid INTEGER, paid_note TEXT, tshirt_color TEXT, tshirt_size TEXT, wave_id INTEGER);" &
        "CREATE TABLE chips (id INTEGER PRIMARY KEY, athlete_id INTEGER, chip TEXT);" &
        "CREATE TABLE divisions (id INTEGER PRIMARY KEY, name TEXT, male_name TEXT, female_name TEXT, mixed_name TEXT, age_min INTEGER, age_max INTEGER, is_metric INTEGER);" &
        "CREATE TABLE groups (id INTEGER PRIMARY KEY, name TEXT, age_min INTEGER, age_max INTEGER);" &
        "CREATE TABLE classifications (id INTEGER PRIMARY KEY, name TEXT, description TEXT, type TEXT, age_min INTEGER, age_max INTEGER, precedence INTEGER, exclusive INTEGER);" &
        "CREATE TABLE waves (id INTEGER PRIMARY KEY, name TEXT, offset_ms INTEGER);" &
        "CREATE TABLE events (id INTEGER PRIMARY KEY, name TEXT, division_id INTEGER, type TEXT, is_metric INTEGER);" &
        "CREATE TABLE entries (id INTEGER PRIMARY KEY, event_id INTEGER, round INTEGER, heat INTEGER, athlete_id INTEGER, place INTEGER, finish_time INTEGER);"

    Public Sub New(ByVal FileName As String)
        Me.FileName = FileName
        Dim IsNew As Boolean = Not File.Exists(FileName) OrElse New FileInfo(FileName).Length = 0
        Database = New Database(FileName)
        If IsNew Then Database.Execute(Schema)
        Waves = New Waves(Database)
    End Sub

    ''' <summary>
    ''' Commits the transaction begun when the meet was made, so no change is lost.
    ''' </summary>
    Public Sub Save()
        Database.Commit()
    End Sub

    Public Sub Close()
        Database.Close()
    End Sub

#Region "Meet details"
    Public Function Meta_Get(ByVal Name As String) As String
        Dim Value As Object = Database.GetValue("SELECT value FROM meta WHERE name = @p0", Name)
        If Value Is Nothing Then Return ""
        Return Value.ToString
    End Function

    Public Sub Meta_Set(ByVal Name As String, ByVal Value As String)
        Database.Execute("INSERT OR REPLACE INTO meta (name, value) VALUES (@p0, @p1)", Name, Value)
    End Sub

    Public Property MeetName As String
        Get
            Return Meta_Get("meet_name")
        End Get
        Set(ByVal value As String)
            Meta_Set("meet_name", value)
        End Set
    End Property

    Public Property Venue As String
        Get
            Return Meta_Get("venue")
        End Get
        Set(ByVal value As String)
            Meta_Set("venue", value)
        End Set
    End Property

    Public Property City As String
        Get
            Return Meta_Get("city")
        End Get
        Set(ByVal value As String)
            Meta_Set("city", value)
        End Set
    End Property

    Public Property State As String
        Get
            Return Meta_Get("state")
        End Get
        Set(ByVal value As String)
            Meta_Set("state", value)
        End Set
    End Property

    Public Property Country As String
        Get
            Return Meta_Get("country")
        End Get
        Set(ByVal value As String)
            Meta_Set("country", value)
        End Set
    End Property

    Public Property StartDate As Date
        Get
            Return Date.ParseExact(Meta_Get("start_date"), "yyyy-MM-dd", Nothing)
        End Get
        Set(ByVal value As Date)
            Meta_Set("start_date", value.ToString("yyyy-MM-dd"))
        End Set
    End Property

    Public Property EndDate As Date
        Get
            Return Date.ParseExact(Meta_Get("end_date"), "yyyy-MM-dd", Nothing)
        End Get
        Set(ByVal value As Date)
            Meta_Set("end_date", value.ToString("yyyy-MM-dd"))
        End Set
    End Property

    Public Property Sport As String
        Get
            Return Meta_Get("sport")
        End Get
        Set(ByVal value As String)
            Meta_Set("sport", value)
        End Set
    End Property

    ''' <summary>
    ''' Empty when the meet is not locked.
    ''' </summary>
    Public Property Password As String
        Get
            Return Meta_Get("password")
        End Get
        Set(ByVal value As String)
            Meta_Set("password", value)
        End Set
    End Property

    ''' <summary>
    ''' The meet's app key: made the first time it is asked for, then kept.
    ''' </summary>
    Public ReadOnly Property TelnoTorApiHash As String
        Get
            If Meta_Get("telnotor_api_hash").Length = 0 Then Meta_Set("telnotor_api_hash", Guid.NewGuid.ToString("N"))
            Return Meta_Get("telnotor_api_hash")
        End Get
    End Property
#End Region

#Region "Rows"
    ''' <summary>
    ''' The id and name of every row of a table of this meet, for a list to pick from.
    ''' </summary>
    Public Function Table_GetAll(ByVal Table As String) As DataTable
        Return Database.GetTable("SELECT id, name FROM " & Table & " ORDER BY name")
    End Function

    Private Function Row_Get(ByVal Table As String, ByVal Id As Integer) As DataRow
        Dim dt As DataTable = Database.GetTable("SELECT * FROM " & Table & " WHERE id = @p0", Id)
        If dt.Rows.Count = 0 Then Return Nothing
        Return dt.Rows(0)
    End Function

    Public Function Division_Get(ByVal Id As Integer) As Division
        Dim Div As New Division
        Dim r As DataRow = Row_Get("divisions", Id)
        If r IsNot Nothing Then
            Div.Id = Id
            Div.Name = r("name").ToString
            Div.MaleName = r("male_name").ToString
            Div.FemaleName = r("female_name").ToString
            Div.MixedName = r("mixed_name").ToString
            Div.AgeMin = r("age_min")
            Div.AgeMax = r("age_max")
            Div.IsMetric = r("is_metric")
        End If
        Return Div
    End Function

    Public Sub Division_Save(ByVal Div As Division)
        Div.Id = Database.Row_Save("divisions", Div.Id, "name, male_name, female_name, mixed_name, age_min, age_max, is_metric", Div.Name, Div.MaleName, Div.FemaleName, Div.MixedName, Div.AgeMin, Div.AgeMax, Div.IsMetric)
    End Sub

    ''' <summary>
    ''' The division's field events take its IsMetric.
    ''' </summary>
    Public Sub Division_ChangeFieldEventMeasurement(ByVal Div As Division)
        Database.Execute("UPDATE events SET is_metric = @p0 WHERE division_id = @p1 AND type = 'F'", Div.IsMetric, Div.Id)
    End Sub

    Public Function Group_Get(ByVal Id As Integer) As Group
        Dim g As New Group
        Dim r As DataRow = Row_Get("groups", Id)
        If r IsNot Nothing Then
            g.Id = Id
            g.Name = r("name").ToString
            g.AgeMin = r("age_min")
            g.AgeMax = r("age_max")
        End If
        Return g
    End Function

    Public Sub Group_Save(ByVal g As Group)
        g.Id = Database.Row_Save("groups", g.Id, "name, age_min, age_max", g.Name, g.AgeMin, g.AgeMax)
    End Sub

    Public Function Classification_Get(ByVal Id As Integer) As Classification
        Dim c As New Classification
        Dim r As DataRow = Row_Get("classifications", Id)
        If r IsNot Nothing Then
            c.Id = Id
            c.Name = r("name").ToString
            c.Description = r("description").ToString
            c.Type = r("type").ToString
            c.AgeMin = r("age_min")
            c.AgeMax = r("age_max")
            c.Precedence = r("precedence")
            c.Exclusive = r("exclusive")
        End If
        Return c
    End Function

    Public Sub Classification_Save(ByVal c As Classification)
        c.Id = Database.Row_Save("classifications", c.Id, "name, description, type, age_min, age_max, precedence, exclusive", c.Name, c.Description, c.Type, c.AgeMin, c.AgeMax, c.Precedence, c.Exclusive)
    End Sub
#End Region

#Region "Events and entries"
    Public Function Event_Add(ByVal Name As String) As MeetEvent
        Dim ev As New MeetEvent
        ev.Name = Name
        ev.Id = Database.Row_Save("events", 0, "name, division_id, type, is_metric", Name, 0, "", False)
        Return ev
    End Function

    ''' <summary>
    ''' The id of the event of that name, made when it is new.
    ''' </summary>
    Public Function Event_GetIDByName(ByVal Name As String) As Integer
        Dim Id As Object = Database.GetValue("SELECT id FROM events WHERE name = @p0", Name)
        If Id Is Nothing Then Return Event_Add(Name).Id
        Return CInt(Id)
    End Function

    ''' <summary>
    ''' The entries of a heat in place order, those without a place last: id, athlete_id, place, bib,
    ''' name, team, finish_time (ms).
    ''' </summary>
    Public Function Entries_GetHeat(ByVal EventId As Integer, ByVal Round As Integer, ByVal Heat As Integer) As DataTable
        Return Database.GetTable("SELECT e.id, IFNULL(e.athlete_id, 0) AS athlete_id, e.place, a.bib_no AS bib, TRIM(IFNULL(a.fname, '') || ' ' || IFNULL(a.lname, '')) AS name, t.name AS team, e.finish_time " &
            "FROM entries e LEFT JOIN athletes a ON a.id = e.athlete_id LEFT JOIN teams t ON t.id = a.team_id " &
            "WHERE e.event_id = @p0 AND e.round = @p1 AND e.heat = @p2 ORDER BY IFNULL(e.place, 0) = 0, e.place, e.id", EventId, Round, Heat)
    End Function

    ''' <summary>
    ''' Updates the entry with the entry's Id, else the athlete's entry in that event, round and heat,
    ''' else adds a new one. A time of 0 is saved as no time.
    ''' </summary>
    Public Sub Entry_Save(ByVal E As Entry, ByVal Transaction As SqliteTransaction)
        If Transaction IsNot Nothing Then Database.Transaction = Transaction
        If E.Id = 0 And E.AthleteID > 0 Then
            Dim Id As Object = Database.GetValue("SELECT id FROM entries WHERE event_id = @p0 AND round = @p1 AND heat = @p2 AND athlete_id = @p3", E.EventId, E.Round, E.Heat, E.AthleteID)
            If Id IsNot Nothing Then E.Id = CInt(Id)
        End If
        E.Id = Database.Row_Save("entries", E.Id, "event_id, round, heat, athlete_id, place, finish_time", E.EventId, E.Round, E.Heat, E.AthleteID, E.Place, IIf(E.FinishTime = 0, DBNull.Value, E.FinishTime))
    End Sub

    Public Sub Heat_Clear(ByVal EventId As Integer, ByVal Round As Integer, ByVal Heat As Integer, ByVal Choice As frmClearHeat.ClearOption)
        Dim Where As String = " WHERE event_id = @p0 AND round = @p1 AND heat = @p2"
        Select Case Choice
            Case frmClearHeat.ClearOption.DeleteAllEntries
                Database.Execute("DELETE FROM entries" & Where, EventId, Round, Heat)
            Case frmClearHeat.ClearOption.UnseedRound
                ' Every entry of the round goes back to heat 0, without place or time.
                Database.Execute("UPDATE entries SET heat = 0, place = 0, finish_time = NULL WHERE event_id = @p0 AND round = @p1", EventId, Round)
            Case frmClearHeat.ClearOption.ClearTimes
                Database.Execute("UPDATE entries SET place = 0, finish_time = NULL" & Where, EventId, Round, Heat)
            Case frmClearHeat.ClearOption.ClearBibs
                Database.Execute("UPDATE entries SET athlete_id = 0" & Where, EventId, Round, Heat)
        End Select
    End Sub
#End Region

#Region "Athletes and teams"
    ''' <summary>
    ''' 0 when no athlete wears that bib. Leading zeros do not count, so "0123" finds bib 123.
    ''' </summary>
    Public Function Athlete_GetIDByBib(ByVal Bib As String) As Integer
        Dim Id As Object = Database.GetValue("SELECT id FROM athletes WHERE LTRIM(bib_no, '0') = LTRIM(@p0, '0')", Bib)
        If Id Is Nothing Then Return 0
        Return CInt(Id)
    End Function

    ''' <summary>
    ''' 0 when no athlete has that chip.
    ''' </summary>
    Public Function Athlete_GetIDByChipRfid(ByVal Chip As String) As Integer
        Dim Id As Object = Database.GetValue("SELECT athlete_id FROM chips WHERE chip = @p0", Chip)
        If Id Is Nothing Then Return 0
        Return CInt(Id)
    End Function

    ''' <summary>
    ''' Puts every athlete whose age lies in the group's range into the wave.
    ''' </summary>
    Public Sub Athlete_SetWaveByGroup(ByVal WaveId As Integer, ByVal GroupId As Integer)
        Database.Execute("UPDATE athletes SET wave_id = @p0 WHERE age BETWEEN (SELECT age_min FROM groups WHERE id = @p1) AND (SELECT age_max FROM groups WHERE id = @p1)", WaveId, GroupId)
    End Sub

    ''' <summary>
    ''' Adds an athlete from column names and values; names that are not columns of athletes are
    ''' left out. Returns the new id.
    ''' </summary>
    Public Function Athlete_Add(ByVal Values As Dictionary(Of String, Object)) As Integer
        Dim Columns As New List(Of String)
        Dim Kept As New List(Of Object)
        For Each Col As DataRow In Database.GetTable("PRAGMA table_info(athletes)").Rows
            If Values.ContainsKey(Col("name")) And Col("name") <> "id" Then
                Columns.Add(Col("name"))
                Kept.Add(Values(Col("name")))
            End If
        Next
        If Columns.Count = 0 Then Return Database.Insert("INSERT INTO athletes DEFAULT VALUES")
        Return Database.Row_Save("athletes", 0, String.Join(", ", Columns), Kept.ToArray)
    End Function

    Public Sub Chip_Add(ByVal AthleteId As Integer, ByVal Chip As String)
        Database.Row_Save("chips", 0, "athlete_id, chip", AthleteId, Chip)
    End Sub

    ''' <summary>
    ''' The athletes with the columns that frmAthleteExport reads: full_name and team_name are made
    ''' here.
    ''' </summary>
    Public Function Athletes_GetView() As DataView
        Return Database.GetTable("SELECT a.*, TRIM(IFNULL(a.fname, '') || ' ' || IFNULL(a.lname, '')) AS full_name, t.name AS team_name " &
            "FROM athletes a LEFT JOIN teams t ON t.id = a.team_id ORDER BY a.lname, a.fname").DefaultView
    End Function

    ''' <summary>
    ''' The id of the team of that name, made when it is new; 0 for no name.
    ''' </summary>
    Public Function Team_GetIDByName(ByVal Name As String) As Integer
        If Name.Trim.Length = 0 Then Return 0
        Dim Id As Object = Database.GetValue("SELECT id FROM teams WHERE name = @p0", Name.Trim)
        If Id Is Nothing Then Return Database.Row_Save("teams", 0, "name", Name.Trim)
        Return CInt(Id)
    End Function

    ''' <summary>
    ''' Deletes a team. Its athletes become unattached, or are deleted with their chips and entries.
    ''' </summary>
    Public Sub Team_Delete(ByVal TeamId As Integer, ByVal DeleteAthletes As Boolean)
        If DeleteAthletes Then
            Database.Execute("DELETE FROM chips WHERE athlete_id IN (SELECT id FROM athletes WHERE team_id = @p0)", TeamId)
            Database.Execute("DELETE FROM entries WHERE athlete_id IN (SELECT id FROM athletes WHERE team_id = @p0)", TeamId)
            Database.Execute("DELETE FROM athletes WHERE team_id = @p0", TeamId)
        Else
            Database.Execute("UPDATE athletes SET team_id = 0 WHERE team_id = @p0", TeamId)
        End If
        Database.Execute("DELETE FROM teams WHERE id = @p0", TeamId)
    End Sub
#End Region
End Class
