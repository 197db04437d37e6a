Imports System.Net
Imports RaceTab2.MetaFrame

Public Class ExportTests
    ''' <summary>
    ''' A meet with one event: places 1 to 3 in heat 1 (O'Brien's team has a quote), and an entry
    ''' without a place or time.
    ''' </summary>
    Private Function MeetWithResults() As Meet
        Dim m As Meet = NewMeet()
        Dim ev As MeetEvent = m.Event_Add("Boys 1600")
        ' Finish times are in milliseconds: 62500 is 62.5 s and 3725010 is 1 h 2 min 5.010 s,
        ' while the last two entries get 0.
        Dim Times() As Long = {62500, 3725010, 0, 0}
        For i As Integer = 0 To 3
            Dim Values As New Dictionary(Of String, Object)
            Values("bib_no") = CStr(101 + i)
            Values("lname") = "O'Brien " & i
            Values("fname") = "Sam"
            ' Team_GetIDByName adds a team that is missing (ACancelledChoiceChangesNothing counts
            ' one team after a bare call), so every athlete here points at St. Mary's.
            Values("team_id") = m.Team_GetIDByName("St. Mary's")
            Dim e As New Entry(ev.Id, 1, 1)
            e.AthleteID = m.Athlete_Add(Values)
            ' The first three entries get places 1, 2 and 3, and the fourth keeps place 0 as the
            ' unplaced entry.
            e.Place = IIf(i < 3, i + 1, 0)
            e.FinishTime = Times(i)
            m.Entry_Save(e, Nothing)
        Next
        Return m
    End Function

    <Fact>
    Public Sub HytekResultsHoldEveryPlaceAndAdvancersTheTopPlaces()
        Dim h As New HytekExport(MeetWithResults())
        Dim All() As String = h.Export().Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        ' Each line is event;round;heat;place;bib;last name;first name;team;time, traced from the
        ' meet built above: 62500 ms prints as 1:02.50, 3725010 ms gains an hour field as
        ' 1:02:05.01, and place 3 with time 0 ends in an empty field. The fourth entry has no
        ' place and gives no line, and the apostrophes come through as they are.
        Assert.Equal(New String() {"Boys 1600;1;1;1;101;O'Brien 0;Sam;St. Mary's;1:02.50", "Boys 1600;1;1;2;102;O'Brien 1;Sam;St. Mary's;1:02:05.01", "Boys 1600;1;1;3;103;O'Brien 2;Sam;St. Mary's;"}, All)
        h.NumberOfPlaces = 2
        ' With NumberOfPlaces = 2, ExportEntries keeps only places 1 and 2, and each kept line
        ' still ends in a newline.
        Assert.Equal(String.Join(Environment.NewLine, All, 0, 2) & Environment.NewLine, h.ExportEntries())
        h.NumberOfPlaces = 0
        ' Zero places sets no limit, so ExportEntries gives the same text as the whole Export.
        Assert.Equal(h.Export(), h.ExportEntries())
    End Sub

    ''' <summary>
    ''' Runs an RTQL text through the sqlite3 shell into a new, empty meet file.
    ''' </summary>
    Private Function LoadIntoNewMeet(ByVal Sql As String) As Meet
        ' NewMeet makes the file, and closing it frees it for the sqlite3 process before the test
        ' opens it again.
        Dim Target As Meet = NewMeet()
        Target.Close()
        Dim SqlFile As String = Target.FileName & ".rtql"
        File.WriteAllText(SqlFile, Sql)
        ' -bail stops sqlite3 at the first failing statement, and .read runs the whole exported
        ' text as one script against the meet file.
        Dim p As Process = Process.Start(New ProcessStartInfo("/usr/bin/sqlite3", "-bail " & Target.FileName & " "".read " & SqlFile & """") With {.UseShellExecute = False, .RedirectStandardError = True})
        ' Standard error is read to its end before WaitForExit so a full pipe can't leave both
        ' processes waiting; any SQL error text makes the test fail on the next assert.
        Dim Errors As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        Assert.Equal("", Errors)
        Return New Meet(Target.FileName)
    End Function

    <Fact>
    Public Sub RtqlLoadsBackIntoAnEmptyMeetFile()
        Dim Source As Meet = MeetWithResults()
        ' The whole export goes into a fresh meet file, and the same join is then run on the
        ' source and on the copy.
        Dim Whole As Meet = LoadIntoNewMeet(New RtqlExport(Source).Export())
        Dim Sql As String = "SELECT a.lname, t.name, e.finish_time FROM entries e JOIN athletes a ON a.id = e.athlete_id JOIN teams t ON t.id = a.team_id ORDER BY e.id"
        Dim Expected As DataTable = Source.Database.GetTable(Sql)
        Dim Loaded As DataTable = Whole.Database.GetTable(Sql)
        ' All four entries come back in id order with the same last name, team name and finish
        ' time as the source.
        Assert.Equal(4, Loaded.Rows.Count)
        For i As Integer = 0 To 3
            Assert.Equal(Expected.Rows(i).ItemArray, Loaded.Rows(i).ItemArray)
        Next
        ' The fourth entry was saved with time 0 and comes back as NULL, and since its row equals
        ' the source row, the source holds NULL there too.
        Assert.True(IsDBNull(Loaded.Rows(3)("finish_time")))

        ' Chosen tables only; a chosen table that the file lacks is skipped.
        Dim Some As New RtqlExport(Source)
        Some.OnlyTheseTables.Add("teams", True)
        Some.OnlyTheseTables.Add("team_to_league", True)
        ' Teams is among the chosen tables, so the team name arrives, while athletes is not, so no
        ' athlete row does.
        Dim Part As Meet = LoadIntoNewMeet(Some.Export())
        Assert.Equal("St. Mary's", Part.Database.GetValue("SELECT name FROM teams"))
        Assert.Equal(0L, Part.Database.GetValue("SELECT COUNT(*) FROM athletes"))
    End Sub

    Private Function DagFile(ByVal ParamArray Lines() As String) As String
        ' The text file takes a new meet path with .txt added, so each call gets its own file.
        Dim FileName As String = NewMeetPath() & ".txt"
        File.WriteAllLines(FileName, Lines)
        Return FileName
    End Function

    <Fact>
    Public Sub DagImportPutsPmClockFinishesOnPlacesByBib()
        Dim m As Meet = NewMeet()
        Dim Values As New Dictionary(Of String, Object)
        Values("bib_no") = "123"
        Dim Athlete As Integer = m.Athlete_Add(Values)
        Dim f As New frmDagImport
        f.Meet = m
        f.ThisEvent = m.Event_Add("Mixed 5K")
        f.Round = 1
        f.Heat = 1
        ' The header line holds no time, 00123 has to find the athlete with bib 123, and 777
        ' matches no athlete added in this test.
        f.FileName = DagFile("Chip,Time", "00123,15:20:05.5", "777;15:21:00")
        f.Show()
        f.rdoHour.Checked = True
        f.cboTime.Text = "PM"
        ' PM with 03:00:00 puts the clock start at 15:00:00, and each finish is measured from it.
        f.mtxtHour.Text = "03:00:00"
        f.chkChipIsBib.Checked = True
        f.btnOK.PerformClick()
        Dim Heat As DataTable = m.Entries_GetHeat(f.ThisEvent.Id, 1, 1)
        Assert.Equal(2, Heat.Rows.Count)
        ' 15:20:05.5 less 15:00:00 is 20 min 5.5 s, which is 1205500 ms on place 1 under bib 123.
        Assert.Equal(New Object() {1L, "123", 1205500L}, New Object() {Heat.Rows(0)("place"), Heat.Rows(0)("bib"), Heat.Rows(0)("finish_time")})
        ' 15:21:00 less 15:00:00 is 21 min, which is 1260000 ms on place 2, and the header gave no
        ' row, so the heat has two.
        Assert.Equal(New Object() {2L, 1260000L}, New Object() {Heat.Rows(1)("place"), Heat.Rows(1)("finish_time")})
    End Sub

    <Fact>
    Public Sub DagReadsChronoTimesAndSkipsOtherLines()
        Dim d As New Dag
        ' The first three lines put a space, a tab, and a comma with a space between chip and
        ' time, and they come back as the first three rows.
        d.FileName = DagFile("A1 1:02:03.25", "B2" & vbTab & "05:30", "C3, 42.5", "", "# results", "D4;not a time", "E5")
        Dim dt As DataTable = d.GetResultsAsDataTable()
        Assert.Equal(New String() {"A1", "B2", "C3"}, New String() {dt.Rows(0)(0), dt.Rows(1)(0), dt.Rows(2)(0)})
        ' Times are read as seconds: 1:02:03.25 is 3600 + 120 + 3.25 = 3723.25, 05:30 is 330, and
        ' 42.5 stays 42.5.
        Assert.Equal(New Double() {3723.25, 330, 42.5}, New Double() {dt.Rows(0)(1), dt.Rows(1)(1), dt.Rows(2)(1)})
        ' A time of day needs hours, minutes and seconds.
        d.Mode = Dag.DagModes.HourOfDay
        d.ClockStart = "08:00:00"
        d.FileName = DagFile("A1 08:05:30", "B2 05:30")
        ' In HourOfDay mode, 08:05:30 less ClockStart 08:00:00 gives 330 s, while 05:30 has no
        ' hours field and is dropped, leaving one row.
        dt = d.GetResultsAsDataTable()
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(330.0, dt.Rows(0)("finish_seconds"))
    End Sub

    <Fact>
    Public Sub LynxSettingsAreKeptInTheMeetFile()
        Dim m As Meet = NewMeet()
        ' The form writes into the meet it is given, and the Lynx passed in is built on that same
        ' meet.
        Dim f As New frmLynxSettings(m, New Lynx(m), Lynx.FAT_Type.Lynx)
        f.Show()
        f.rdoEE.Checked = True
        f.txtFolder.Text = "C:\Lynx\Spring"
        f.chkAutoRace.Checked = True
        f.chkExportEvents.Checked = True
        f.btnOK.PerformClick()
        ' The meet is closed and a new Meet and Lynx are opened on its file, so the values checked
        ' can only come from the file.
        m.Close()
        Dim l As New Lynx(New Meet(m.FileName))
        ' rdoEE gives the EagleEye brand, the two ticked boxes come back as ImportLif and
        ' ExportEvt, and every other flag is False.
        Assert.Equal(New Object() {Lynx.FAT_Type.EagleEye, "C:\Lynx\Spring", True, False, True, False, False},
                     New Object() {l.Brand, l.FolderPath, l.ImportLif, l.ImportJpg, l.ExportEvt, l.ExportPpl, l.ShowField})
    End Sub

    Private Sub PointSmtpAt(ByVal Port As Integer)
        Dim s As New RaceTabSettings
        ' Mail is pointed at the loopback address and at the port the test server will take.
        s.EditSetting("SMTP Server", "127.0.0.1")
        s.EditSetting("SMTP Port", Port)
    End Sub

    Private Function FreePort() As Integer
        ' Port 0 lets the system pick a free loopback port, and the listener is stopped at once so
        ' aiosmtpd can bind that port.
        Dim l As New Sockets.TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    <Fact>
    Public Sub EmailKeyReachesTheSmtpServer()
        Dim Port As Integer = FreePort()
        PointSmtpAt(Port)
        ' -u keeps Python's output unbuffered, so what the SMTP server prints is already in the
        ' pipe when the process is killed.
        Dim Server As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:" & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The test connects up to 50 times, 100 ms apart, so the form doesn't send before the
        ' server is listening.
        For i As Integer = 1 To 50
            Try
                Using c As New Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Dim m As Meet = NewMeet()
        m.MeetName = "Spring Relays"
        Dim Main As New frmMain
        Main.Settings = New RaceTabSettings
        Dim f As New frmEmailKey
        f.Meet = m
        f.Daddy = Main
        f.Show()
        f.txtToEmail.Text = "coach@example.org"
        ' The reply is set up before the click because the message box appears while tileFinish
        ' runs, and the only text seen must be Email sent!.
        Dim Seen As List(Of String) = Answer(Reply("OK"))
        ClickOn(f.tileFinish)
        StopAnswering()
        Assert.Equal({"Email sent!"}, Seen)
        Server.Kill()
        ' The output is read only after Kill, when it holds everything the server printed for the
        ' message.
        Dim Output As String = Server.StandardOutput.ReadToEnd()
        Assert.Contains("Subject: RaceTab App Key for Spring Relays", Output)
        Assert.Contains("coach@example.org", Output)
        ' The mail body carries the meet's key.
        Assert.Contains(m.TelnoTorApiHash, Output)
        ' The address typed into the form is kept in the program settings for next time.
        Assert.Equal("coach@example.org", Main.Settings.GetSetting("Email Key To", ""))

        ' Nothing listens any more: the error reaches the caller.
        Dim Mail As New SendEmail With {.ToEmail = "coach@example.org", .FromEmail = "noreply@racetiming.example"}
        Assert.ThrowsAny(Of Exception)(Sub() Mail.SendOldWay())
    End Sub
End Class
