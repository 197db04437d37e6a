Imports System.IO.Ports

''' <summary>
''' The meet window: the meet's events, the entries of the chosen event, round and heat, and a
''' menu item for each meet form. Startup.OpenMeet sets Settings and Meet before Show.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' The same RaceTabSettings instance that the start window holds, so both read and write one
    ''' settings file.
    ''' </summary>
    Public Settings As RaceTabSettings
    ''' <summary>
    ''' Arrives open, with the transaction Startup began; frmMain_Load reads it at once, so it must
    ''' be set before Show.
    ''' </summary>
    Public Meet As Meet
    ''' <summary>
    ''' The serial port settings last saved in frmSerialPortSetup, handed in again next time.
    ''' </summary>
    Private Port As New SerialPort

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Meet.MeetName
        ' Passing 0 rebinds the list without asking for a particular event.
        LoadEvents(0)
    End Sub

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Commits the transaction that Startup began, then closes the file.
        Meet.Close()
    End Sub

#Region "Events and entries"
    ''' <summary>
    ''' The chosen event; Nothing while the meet has none.
    ''' </summary>
    Private ReadOnly Property CurrentEvent As MeetEvent
        Get
            If lstEvents.SelectedItem Is Nothing Then Return Nothing
            ' Each read builds a fresh MeetEvent from the list's current selection, so the lambdas
            ' below see the selection as it is when they run; SelectedValue (a Long id) is
            ' narrowed into the Integer Id.
            Return New MeetEvent With {.Id = lstEvents.SelectedValue, .Name = lstEvents.GetItemText(lstEvents.SelectedItem)}
        End Get
    End Property

    ''' <summary>
    ''' Refills the list of events and chooses the event SelectId, when not 0.
    ''' </summary>
    Private Sub LoadEvents(ByVal SelectId As Integer)
        ' Rebinding may already raise SelectedIndexChanged; the explicit RefreshEntries below
        ' still runs, so the grid is cleared or refilled even when the selection index does not
        ' change, for example when the table is empty.
        lstEvents.DataSource = Meet.Table_GetAll("events")
        If SelectId > 0 Then lstEvents.SelectedValue = CLng(SelectId) ' The id column holds Long values.
        RefreshEntries()
    End Sub

    ''' <summary>
    ''' One handler for the event list and both spinners, so changing event, round or heat reloads
    ''' the grid from the database.
    ''' </summary>
    Private Sub RefreshEntries() Handles lstEvents.SelectedIndexChanged, numRound.ValueChanged, numHeat.ValueChanged
        If CurrentEvent Is Nothing Then
            grdEntries.DataSource = Nothing
            Exit Sub
        End If
        Dim dt As DataTable = Meet.Entries_GetHeat(CurrentEvent.Id, numRound.Value, numHeat.Value)
        ' "time" is a display-only column added to the fetched table; it is not stored back.
        dt.Columns.Add("time")
        For Each r As DataRow In dt.Rows
            ' finish_time is in milliseconds: 3723456 is at least 3600000 and shows as
            ' 1:02:03.456, while 83456 shows as 1:23.456.
            If Not IsDBNull(r("finish_time")) Then r("time") = TimeSpan.FromMilliseconds(r("finish_time")).ToString(IIf(r("finish_time") >= 3600000, "h\:mm\:ss\.fff", "m\:ss\.fff"))
        Next
        grdEntries.DataSource = dt
    End Sub

    ''' <summary>
    ''' A time as h:mm:ss.fff, m:ss.fff or seconds, in milliseconds; -1 when the text is none of
    ''' these.
    ''' </summary>
    Private Function ParseTime(ByVal Text As String) As Long
        ' Trim also strips a trailing carriage return, so lines split from CRLF text parse. Trace:
        ' "1:02:03.5" gives ((1*60)+2)*60+3.5 = 3723.5 s, returned as 3723500; "63.25" gives
        ' 63250.
        Dim Parts() As String = Text.Trim.Split(":"c)
        Dim Seconds As Double = 0
        ' "1:2:3:4" is refused; a blank line gives one empty part, which fails TryParse below and
        ' also returns -1.
        If Parts.Length > 3 Then Return -1
        For i As Integer = 0 To Parts.Length - 1
            Dim Value As Double
            ' Only the seconds may have a fraction.
            If Not Double.TryParse(Parts(i), IIf(i = Parts.Length - 1, Globalization.NumberStyles.AllowDecimalPoint, Globalization.NumberStyles.None), Globalization.CultureInfo.InvariantCulture, Value) Then Return -1
            ' Minutes and seconds are not range-checked: "1:75" reads as 135 seconds.
            Seconds = Seconds * 60 + Value
        Next
        ' CLng rounds to the nearest millisecond.
        Return CLng(Seconds * 1000)
    End Function

    ''' <summary>
    ''' frmImportTimes: the times, one a line, go in order on places 1, 2, 3... of the current heat.
    ''' The heat's entries keep their order; entries without an athlete are added for the extra
    ''' times.
    ''' </summary>
    Private Sub ImportTimes(ByVal Times As String)
        ' The heat is read once, before any save, so entries added by this loop do not shift which
        ' row a later place maps to.
        Dim Heat As DataTable = Meet.Entries_GetHeat(CurrentEvent.Id, numRound.Value, numHeat.Value)
        Dim Place As Integer = 0
        For Each Line As String In Times.Split(vbLf)
            Dim Time As Long = ParseTime(Line)
            ' Unparsable lines take no place: lines "12.5", "x", "13.1" become places 1 and 2.
            If Time < 0 Then Continue For
            Place += 1
            Dim E As New Entry(CurrentEvent.Id, numRound.Value, numHeat.Value)
            ' With 3 entries and 5 valid times, places 1 to 3 overwrite those rows by id and
            ' athlete, while places 4 and 5 are saved without Id or AthleteID set.
            If Place <= Heat.Rows.Count Then
                E.Id = Heat.Rows(Place - 1)("id")
                E.AthleteID = Heat.Rows(Place - 1)("athlete_id")
            End If
            E.Place = Place
            E.FinishTime = Time
            Meet.Entry_Save(E, Nothing)
        Next
    End Sub
#End Region

    ''' <summary>
    ''' The id chosen with frmSelect from a table of id and name, or Nothing when cancelled. AddNew
    ''' puts a "(New)" choice with id 0 first.
    ''' </summary>
    Private Function Pick(ByVal Title As String, ByVal Table As DataTable, ByVal AddNew As Boolean) As Object
        ' Copied so the "(New)" row never lands in the caller's table; mnuWave relies on this when
        ' it searches its table afterwards.
        Table = Table.Copy
        If AddNew Then
            Dim r As DataRow = Table.NewRow
            ' The table must have id and name columns, the display and value members passed to
            ' frmSelect.
            r("id") = 0
            r("name") = "(New)"
            Table.Rows.InsertAt(r, 0)
        End If
        Dim f As New frmSelect(Title, "Choose one:", Table, "name", "id", Nothing)
        f.ShowDialog(Me)
        ' Returns Object so that Nothing (cancelled) stays distinct from 0 (the "(New)" choice).
        If f.OK Then Return f.SelectedValue
        Return Nothing
    End Function

#Region "Menu"
    Private Sub mnuNewEvent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNewEvent.Click
        Dim f As New frmInput("New Event", "The name of the new event.")
        ' Event_Add's result carries the new id, so the list reloads with the new event chosen.
        AddHandler f.OKClicked, Sub(win, Input) LoadEvents(Meet.Event_Add(Input).Id)
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuClearHeat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearHeat.Click
        If CurrentEvent Is Nothing Then Exit Sub
        Dim f As New frmClearHeat
        ' Runs only when the dialog raises OKClicked; it reads the event and spinners at that
        ' moment, which cannot change while the modal dialog is open.
        AddHandler f.OKClicked, Sub(win, Choice) Meet.Heat_Clear(CurrentEvent.Id, numRound.Value, numHeat.Value, Choice)
        f.ShowDialog(Me)
        ' Refreshes after the dialog whether it was confirmed or not.
        RefreshEntries()
    End Sub

    Private Sub mnuDeleteTeam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDeleteTeam.Click
        Dim Id As Object = Pick("Delete Team", Meet.Table_GetAll("teams"), False)
        If Id Is Nothing Then Exit Sub
        Dim f As New frmDeleteTeams
        ' Cancel does nothing; any other choice deletes the team, and the athletes too only for
        ' DeleteAthletes.
        AddHandler f.ButtonPress, Sub(Choice) If Choice <> frmDeleteTeams.AfterDeleteOption.Cancel Then Meet.Team_Delete(Id, Choice = frmDeleteTeams.AfterDeleteOption.DeleteAthletes)
        f.ShowDialog(Me)
        RefreshEntries()
    End Sub

    Private Sub mnuDivision_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDivision.Click
        ' True adds "(New)", so 0 reaches Division_Get when the user asks for a new division.
        Dim Id As Object = Pick("Division", Meet.Table_GetAll("divisions"), True)
        If Id Is Nothing Then Exit Sub
        Dim f As New frmDivision
        f.Div = Meet.Division_Get(Id)
        f.Meet = Meet
        ' Saving goes straight to Meet.Division_Save through OnSave.
        AddHandler f.OnSave, AddressOf Meet.Division_Save
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGroup.Click
        Dim Id As Object = Pick("Group", Meet.Table_GetAll("groups"), True)
        If Id Is Nothing Then Exit Sub
        Dim f As New frmGroup
        f.Group = Meet.Group_Get(Id)
        f.Meet = Meet
        AddHandler f.OnSave, AddressOf Meet.Group_Save
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuClassification_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClassification.Click
        Dim Id As Object = Pick("Classification", Meet.Table_GetAll("classifications"), True)
        If Id Is Nothing Then Exit Sub
        Dim f As New frmClassification
        f.Classification = Meet.Classification_Get(Id)
        AddHandler f.OnSave, AddressOf Meet.Classification_Save
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuWave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWave.Click
        ' Kept so that the chosen wave's row can be found below without another query.
        Dim Waves As DataTable = Meet.Waves.GetAll()
        Dim Id As Object = Pick("Wave", Waves, True)
        If Id Is Nothing Then Exit Sub
        Dim f As New frmWave
        f.Id = Id
        ' For "(New)" the id is 0, which is not in this table, so the loop finds no row and the
        ' form keeps its defaults.
        For Each r As DataRow In Waves.Select("id = " & Id)
            ' Only whole hours, minutes and seconds reach the form: 5430250 ms shows as 1 h 30 m
            ' 30 s, and the 250 ms is not shown.
            Dim Offset As TimeSpan = TimeSpan.FromMilliseconds(r("offset_ms"))
            f.txtName.Text = r("name")
            f.numHours.Value = Offset.Hours
            f.numMinutes.Value = Offset.Minutes
            f.numSeconds.Value = Offset.Seconds
        Next
        ' win.Id is the id set above, so 0 makes Waves.Save add a wave; the returned id is not
        ' used.
        AddHandler f.OnSave, Sub(win) Meet.Waves.Save(win.Id, win.txtName.Text, win.OffsetMilliseconds)
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuLynx_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLynx.Click
        Dim L As New Lynx(Meet)
        Dim f As New frmLynxSettings(Meet, L, L.Brand)
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuSerialPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSerialPort.Click
        Dim f As New frmSerialPortSetup
        ' The dialog opens with the last saved values; Port only carries settings here and is
        ' never opened in this form.
        CopyPort(Port, f.SerialPort1)
        ' Port changes only when the dialog raises ChangeSettings, so cancelling keeps the
        ' previous settings.
        AddHandler f.ChangeSettings, Sub(Changed) CopyPort(Changed, Port)
        f.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Copies exactly five properties (name, baud rate, handshake, parity, stop bits); any other
    ''' port setting is not carried across.
    ''' </summary>
    Private Sub CopyPort(ByVal Source As SerialPort, ByVal Target As SerialPort)
        Target.PortName = Source.PortName
        Target.BaudRate = Source.BaudRate
        Target.Handshake = Source.Handshake
        Target.Parity = Source.Parity
        Target.StopBits = Source.StopBits
    End Sub

    Private Sub mnuImportEntries_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuImportEntries.Click
        Dim f As New frmImportEntries
        f.Meet = Meet
        f.ShowDialog(Me)
        ' Reloads events because an import can add some; the 0 leaves the choice to the rebound
        ' list.
        LoadEvents(0)
    End Sub

    Private Sub mnuImportTimes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuImportTimes.Click
        ' ImportTimes dereferences CurrentEvent, so there must be an event.
        If CurrentEvent Is Nothing Then Exit Sub
        Dim f As New frmImportTimes
        f.Meet = Meet
        f.CurrentEvent = CurrentEvent
        f.CurrentRound = numRound.Value
        f.CurrentHeat = numHeat.Value
        ' The times are written while the dialog is still open, to the event, round and heat shown
        ' at that moment.
        AddHandler f.ImportTimes, AddressOf ImportTimes
        f.ShowDialog(Me)
        RefreshEntries()
    End Sub

    Private Sub mnuDagImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDagImport.Click
        Dim d As New OpenFileDialog
        ' AndAlso keeps the file dialog from opening when no event is chosen.
        If CurrentEvent IsNot Nothing AndAlso d.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then DagImport(d.FileName)
    End Sub

    ''' <summary>
    ''' frmDagImport for the current heat and a chosen file.
    ''' </summary>
    Friend Sub DagImport(ByVal FileName As String)
        Dim f As New frmDagImport
        f.Meet = Meet
        f.ThisEvent = CurrentEvent
        f.Round = numRound.Value
        f.Heat = numHeat.Value
        f.FileName = FileName
        f.ShowDialog(Me)
        RefreshEntries()
    End Sub

    Private Sub mnuHytekExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuHytekExport.Click
        Dim f As New frmHytekExport
        f.Meet = Meet
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuRtqlExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRtqlExport.Click
        Dim f As New frmRtqlExport
        f.Meet = Meet
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuAthleteExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAthleteExport.Click
        Dim f As New frmAthleteExport
        f.Meet = Meet
        f.View = Meet.Athletes_GetView()
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuEmailKey_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEmailKey.Click
        Dim f As New frmEmailKey
        f.Meet = Meet
        f.Daddy = Me
        f.ShowDialog(Me)
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim f As New frmAboutRaceTabApps("Meet manager, version " & My.Application.Info.Version.ToString & "." & vbCrLf & "Events, entries, results, imports and exports of track, road and cross country meets.")
        f.ShowDialog(Me)
    End Sub
#End Region
End Class
