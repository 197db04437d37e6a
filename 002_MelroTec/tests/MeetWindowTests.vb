Imports System.Reflection

''' <summary>
''' The meet window as the user drives it: a menu item opens its form, the test answers the form
''' (and the dialogs before it) from a timer as a user would, then reads the meet file and the grid.
''' </summary>
Public Class MeetWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the class after each test, so the answering stops even when a test failed
    ''' before its forms opened.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        StopAnswering()
    End Sub

    ''' <summary>
    ''' Chooses row Index of frmSelect, or cancels it when Index is -1.
    ''' </summary>
    Private Shared Function Choose(ByVal Index As Integer) As Action(Of Form)
        Return Act(Of frmSelect)(Sub(f)
                   ' Any negative Index cancels, not only -1.
                   If Index < 0 Then
                       f.btnCancel.PerformClick()
                   Else
                       f.lstItems.SelectedIndex = Index
                       f.btnOK.PerformClick()
                   End If
               End Sub)
    End Function

    ''' <summary>
    ''' Types a full path into a file dialog and presses its Save or Open button.
    ''' </summary>
    Private Shared Function FileName(ByVal FilePath As String) As Action(Of Form)
        Return Sub(f)
                   For Each c As Control In f.Controls
                       ' Only an editable combo box takes the path, which in a file dialog is the
                       ' file name box, and every other control keeps its text.
                       If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = FilePath
                   Next
                   For Each c As Control In f.Controls
                       ' The first control titled Save or Open is pressed, so one action serves
                       ' both save and open dialogs.
                       If c.Text = "Save" Or c.Text = "Open" Then
                           CType(c, Button).PerformClick()
                           Exit For
                       End If
                   Next
               End Sub
    End Function

    ''' <summary>
    ''' The meet window as Startup.OpenMeet opens it.
    ''' </summary>
    Private Shared Function OpenWindow(ByVal m As Meet) As frmMain
        ' The meet is opened inside a transaction, and what the window changes reaches the file
        ' when the window closes, which the first test checks by reopening the file.
        m.Database.BeginTransaction()
        Dim w As New frmMain
        w.Settings = New RaceTabSettings
        w.Meet = m
        w.Show()
        Return w
    End Function

    Private Shared Function Value(ByVal m As Meet, ByVal Sql As String) As Object
        Return m.Database.GetValue(Sql)
    End Function

    <Fact>
    Public Sub TheWindowShowsTheChosenHeatAndClosingSavesTheMeet()
        Dim m As Meet = NewMeet()
        m.Event_Add("Mile")
        Dim ev As MeetEvent = m.Event_Add("100m")
        Dim E As New Entry(ev.Id, 1, 2)
        E.AthleteID = m.Athlete_Add(New Dictionary(Of String, Object) From {{"bib_no", "7"}, {"fname", "Ann"}, {"lname", "Lee"}, {"team_id", m.Team_GetIDByName("Harriers")}})
        E.Place = 1
        E.FinishTime = 65432
        m.Entry_Save(E, Nothing)
        Dim w As frmMain = OpenWindow(m)
        ' Both events are listed.
        Assert.Equal(2, w.lstEvents.Items.Count)
        ' Index 0 has to be 100m, the event added second, for the grid to show its entry, so the
        ' list doesn't keep the order in which events were added.
        w.lstEvents.SelectedIndex = 0
        ' The entry is in round 1 heat 2, so heat 2 shows it and heat 1 is empty.
        w.numHeat.Value = 2
        Dim Row As DataGridViewRow = w.grdEntries.Rows(0)
        ' The place is read through FormattedValue and the rest through Value. 65432 ms shows as
        ' 1:05.432, and first and last name are joined.
        Assert.Equal({"1", "7", "Ann Lee", "Harriers", "1:05.432"}, {Row.Cells(0).FormattedValue, Row.Cells(1).Value, Row.Cells(2).Value, Row.Cells(3).Value, Row.Cells(4).Value})
        w.numHeat.Value = 1
        Assert.Equal(0, w.grdEntries.Rows.Count)
        w.Close()
        ' A new Meet on the same file finds the entry once the window has closed.
        Assert.Equal(1L, Value(New Meet(m.FileName), "SELECT COUNT(*) FROM entries"))
    End Sub

    <Fact>
    Public Sub NewEventIsAddedAndChosen()
        Dim m As Meet = NewMeet()
        m.Event_Add("Mile")
        Dim w As frmMain = OpenWindow(m)
        ' Answers are set before the menu click because the forms open while PerformClick runs.
        Answer(Act(Of frmInput)(Sub(f)
                   f.txtName.Text = "800m"
                   ClickOn(f.BackButton)
               End Sub))
        w.mnuNewEvent.PerformClick()
        ' The new event is the one chosen in the list, and the file now holds two events.
        Assert.Equal("800m", w.lstEvents.Text)
        Assert.Equal(2L, Value(m, "SELECT COUNT(*) FROM events"))
        w.Close()
    End Sub

    <Fact>
    Public Sub ADivisionIsEditedAndItsFieldEventsTurnMetric()
        Dim m As Meet = NewMeet()
        Dim Div As New Division With {.Name = "Open", .AgeMax = 99}
        m.Division_Save(Div)
        m.Database.Execute("INSERT INTO events (name, division_id, type, is_metric) VALUES ('Shot', @p0, 'F', 0)", Div.Id)
        Dim w As frmMain = OpenWindow(m)
        ' Row 1 picks the one saved division, whereas in ANewClassificationIsSaved row 0 of an
        ' empty list leads to a new record. The third answer returns Yes to the form shown after
        ' the division form.
        Answer(Choose(1), Act(Of frmDivision)(Sub(f)
                              f.txtName.Text = "Open Men"
                              ClickOn(f.tileMetricYes)
                              ClickOn(f.tileFinish)
                          End Sub), Sub(f) f.DialogResult = DialogResult.Yes)
        w.mnuDivision.PerformClick()
        Assert.Equal("Open Men", Value(m, "SELECT name FROM divisions"))
        Assert.Equal(1L, Value(m, "SELECT is_metric FROM divisions"))
        ' After that Yes, the division's field event is metric as well.
        Assert.Equal(1L, Value(m, "SELECT is_metric FROM events"))
        w.Close()
    End Sub

    <Fact>
    Public Sub AGroupIsEditedAndItsAthletesGoToAWave()
        Dim m As Meet = NewMeet()
        m.Group_Save(New Group With {.Name = "Juniors", .AgeMin = 10, .AgeMax = 19})
        Dim WaveId As Integer = m.Waves.Save(0, "Early", 0)
        m.Athlete_Add(New Dictionary(Of String, Object) From {{"age", 15}})
        m.Athlete_Add(New Dictionary(Of String, Object) From {{"age", 30}})
        Dim w As frmMain = OpenWindow(m)
        Answer(Choose(1), Act(Of frmGroup)(Sub(f)
                              f.txtName.Text = "Youth"
                              ' LinkLabel has no PerformClick, so its protected OnLinkClicked is
                              ' called by reflection with the first link, as a click would call
                              ' it.
                              GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.lnkAthletesToWave, New Object() {New LinkLabelLinkClickedEventArgs(f.lnkAthletesToWave.Links(0))})
                              ClickOn(f.tileFinish)
                          End Sub), Choose(0))
        w.mnuGroup.PerformClick()
        Assert.Equal("Youth", Value(m, "SELECT name FROM groups"))
        ' After the third answer picks row 0 of the list that follows, the athlete aged 15 is in
        ' the wave and the one aged 30 is not, since the group spans 10 to 19.
        Assert.Equal(CLng(WaveId), Value(m, "SELECT wave_id FROM athletes WHERE age = 15"))
        Assert.Null(Value(m, "SELECT wave_id FROM athletes WHERE age = 30"))
        w.Close()
    End Sub

    <Fact>
    Public Sub ANewClassificationIsSaved()
        Dim m As Meet = NewMeet()
        Dim w As frmMain = OpenWindow(m)
        Answer(Choose(0), Act(Of frmClassification)(Sub(f)
                              f.txtName.Text = "Elite"
                              ClickOn(f.tileField)
                              ClickOn(f.tileExclusiveYes)
                              ClickOn(f.tileFinish)
                          End Sub))
        w.mnuClassification.PerformClick()
        ' tileField stores type F, and tileExclusiveYes stores exclusive as 1.
        Assert.Equal("Elite|F|1", Value(m, "SELECT name || '|' || type || '|' || exclusive FROM classifications"))
        w.Close()
    End Sub

    <Fact>
    Public Sub AWaveShowsItsOffsetAndIsSaved()
        Dim m As Meet = NewMeet()
        ' 3723000 ms is 1 h 2 min 3 s.
        m.Waves.Save(0, "A", 3723000)
        Dim w As frmMain = OpenWindow(m)
        Dim Shown As String = ""
        Answer(Choose(1), Act(Of frmWave)(Sub(f)
                              Shown = f.txtName.Text & f.numHours.Value & f.numMinutes.Value & f.numSeconds.Value
                              f.txtName.Text = "B"
                              f.numMinutes.Value = 5
                              ClickOn(f.tileFinish)
                          End Sub))
        w.mnuWave.PerformClick()
        ' The form showed the name A and then 1, 2 and 3 in its hour, minute and second boxes.
        Assert.Equal("A123", Shown)
        ' With minutes set to 5, the offset is 1 h 5 min 3 s = 3903 s, stored as 3903000 ms.
        Assert.Equal("B|3903000", Value(m, "SELECT name || '|' || offset_ms FROM waves"))
        w.Close()
    End Sub

    <Fact>
    Public Sub ClearHeatClearsTheTimesOfTheShownHeat()
        Dim m As Meet = NewMeet()
        Dim ev As MeetEvent = m.Event_Add("Mile")
        ' These are two entries with no athlete, in heats 1 and 2 of the Mile.
        m.Entry_Save(New Entry(ev.Id, 1, 1) With {.Place = 1, .FinishTime = 300000}, Nothing)
        m.Entry_Save(New Entry(ev.Id, 1, 2) With {.Place = 1, .FinishTime = 310000}, Nothing)
        Dim w As frmMain = OpenWindow(m)
        Answer(Act(Of frmClearHeat)(Sub(f) ClickOn(f.tileCleartimes)))
        w.mnuClearHeat.PerformClick()
        ' Only heat 1, the one the window shows, is cleared, so one finish time is left: heat 2's.
        Assert.Equal(1L, Value(m, "SELECT COUNT(finish_time) FROM entries"))
        ' The cleared time shows as an empty cell.
        Assert.Equal("", w.grdEntries.Rows(0).Cells(4).FormattedValue)
        w.Close()
    End Sub

    <Fact>
    Public Sub ATeamIsDeletedWithItsAthletesUnattachedOrDeleted()
        Dim m As Meet = NewMeet()
        m.Athlete_Add(New Dictionary(Of String, Object) From {{"bib_no", "1"}, {"team_id", m.Team_GetIDByName("Alpha")}})
        m.Athlete_Add(New Dictionary(Of String, Object) From {{"bib_no", "2"}, {"team_id", m.Team_GetIDByName("Beta")}})
        Dim w As frmMain = OpenWindow(m)
        ' Row 0 is Alpha, and tileUnattached removes it and leaves its athlete with team_id 0.
        Answer(Choose(0), Act(Of frmDeleteTeams)(Sub(f) ClickOn(f.tileUnattached)))
        w.mnuDeleteTeam.PerformClick()
        Assert.Equal(0L, Value(m, "SELECT team_id FROM athletes WHERE bib_no = '1'"))
        ' Row 0 is now Beta, and tileDelete removes it together with its athlete, so only bib 1
        ' and no team are left.
        Answer(Choose(0), Act(Of frmDeleteTeams)(Sub(f) ClickOn(f.tileDelete)))
        w.mnuDeleteTeam.PerformClick()
        Assert.Equal("1", Value(m, "SELECT group_concat(bib_no) FROM athletes"))
        Assert.Equal(0L, Value(m, "SELECT COUNT(*) FROM teams"))
        w.Close()
    End Sub

    <Fact>
    Public Sub ACancelledChoiceChangesNothing()
        Dim m As Meet = NewMeet()
        m.Team_GetIDByName("Alpha")
        Dim w As frmMain = OpenWindow(m)
        ' The three menus are cancelled at different steps: the choice list, the delete form, and
        ' the name input closed with no name.
        Answer(Choose(-1))
        w.mnuDivision.PerformClick()
        Answer(Choose(0), Act(Of frmDeleteTeams)(Sub(f) ClickOn(f.tileCancel)))
        w.mnuDeleteTeam.PerformClick()
        Answer(Act(Of frmInput)(Sub(f) ClickOn(f.BackButton)))
        w.mnuNewEvent.PerformClick()
        Assert.Equal(0L, Value(m, "SELECT COUNT(*) FROM divisions"))
        Assert.Equal(1L, Value(m, "SELECT COUNT(*) FROM teams"))
        Assert.Equal(0L, Value(m, "SELECT COUNT(*) FROM events"))
        ' No frmSelect is left on screen after the cancels.
        Assert.Empty(Application.OpenForms.OfType(Of frmSelect).Where(Function(f) f.Visible))
        w.Close()
    End Sub

    <Fact>
    Public Sub HytekAndRtqlExportsWriteTheChosenFile()
        Dim w As frmMain = OpenWindow(NewMeet())
        Dim Hytek As String = NewMeetPath() & ".csv"
        Dim Rtql As String = NewMeetPath() & ".rtql"
        ' Each export form is answered first, then the file dialog it opens, which gets the chosen
        ' path.
        Answer(Act(Of frmHytekExport)(Sub(f) ClickOn(f.tileFinish)), FileName(Hytek))
        w.mnuHytekExport.PerformClick()
        Answer(Act(Of frmRtqlExport)(Sub(f)
                   ' btnSave opens the file dialog, and the test then closes the form itself.
                   f.btnSave.PerformClick()
                   f.Close()
               End Sub), FileName(Rtql))
        w.mnuRtqlExport.PerformClick()
        Assert.True(File.Exists(Hytek))
        Assert.True(File.Exists(Rtql))
        w.Close()
    End Sub

    <Fact>
    Public Sub AthleteExportWritesTheMeetsAthletes()
        Dim m As Meet = NewMeet()
        m.Athlete_Add(New Dictionary(Of String, Object) From {{"bib_no", "101"}, {"fname", "Ann"}, {"lname", "Lee"}})
        m.Athlete_Add(New Dictionary(Of String, Object) From {{"bib_no", "102"}, {"fname", "Bob"}, {"lname", "Ray"}})
        Dim w As frmMain = OpenWindow(m)
        Dim Output As String = NewMeetPath() & ".csv"
        Answer(Act(Of frmAthleteExport)(Sub(f)
                   f.rdoComma.Checked = True
                   f.btnSave.PerformClick()
               End Sub), FileName(Output))
        w.mnuAthleteExport.PerformClick()
        Dim Lines() As String = File.ReadAllLines(Output)
        Assert.Equal(2, Lines.Length)
        ' Comma mode quotes each field, with the bib first and then first and last name joined.
        ' There are two lines, one per athlete, and no header line.
        Assert.StartsWith("""101"",""Ann Lee"",", Lines(0))
        w.Close()
    End Sub

    <Fact>
    Public Sub TheEmailKeyFormShowsTheMeetsKey()
        Dim m As Meet = NewMeet()
        Dim w As frmMain = OpenWindow(m)
        ' The address saved under Email Key To is the one the form is expected to fill in.
        w.Settings.EditSetting("Email Key To", "coach@example.org")
        Dim Shown As String = ""
        Dim Behind As Color = Color.White
        Answer(Act(Of frmEmailKey)(Sub(f)
                   Shown = f.txtToEmail.Text & " " & f.txtBody.Text
                   ' The white title must stand on something other than white on the screen.
                   For i As Integer = 1 To 10
                       Application.DoEvents()
                       Threading.Thread.Sleep(30)
                   Next
                   Dim Shot As New Bitmap(f.lblTitle.Width, f.lblTitle.Height)
                   ' CopyFromScreen reads the label's area as it appears on screen, and pixel (1,
                   ' 1) is its background.
                   Graphics.FromImage(Shot).CopyFromScreen(f.lblTitle.PointToScreen(Point.Empty), Point.Empty, Shot.Size)
                   Behind = Shot.GetPixel(1, 1)
                   ClickOn(f.tileBack)
               End Sub))
        w.mnuEmailKey.PerformClick()
        Assert.StartsWith("coach@example.org", Shown)
        ' The form's text ends with the meet's key.
        Assert.EndsWith(m.TelnoTorApiHash, Shown)
        Assert.NotEqual(Color.White.ToArgb, Behind.ToArgb)
        w.Close()
    End Sub

    <Fact>
    Public Sub ImportEntriesReadsADelimitedFile()
        Dim m As Meet = NewMeet()
        Dim Source As String = NewMeetPath() & ".txt"
        ' A header row names the columns. Bob has no team and no chip, and both athletes are
        ' entered in 5K.
        File.WriteAllText(Source, "bib_no;fname;lname;team_name;age;chip;event" & vbCrLf & "5;Ann;Lee;Harriers;34;C5;5K" & vbCrLf & "6;Bob;Ray;;41;;5K" & vbCrLf)
        Dim w As frmMain = OpenWindow(m)
        Dim StayedOpen As Boolean = False
        Dim Seen As List(Of String) = Answer(Act(Of frmImportEntries)(Sub(f)
                   ' The entries form opens the delimited import and is then closed.
                   f.btnImportDelimited.PerformClick()
                   f.Close()
               End Sub), Act(Of frmImportDelimited)(Sub(f)
                            ' The first Import runs with no file chosen, so a message appears that
                            ' Reply OK answers, and the form must stay open.
                            f.btnImport.PerformClick()
                            StayedOpen = f.Visible
                            f.txtFile.Text = Source
                            f.rdoSemicolon.Checked = True
                            f.btnImport.PerformClick()
                        End Sub), Reply("OK"))
        w.mnuImportEntries.PerformClick()
        ' Seen(2) holds the message about the missing file.
        Assert.Equal("Choose the file to import.", Seen(2))
        Assert.True(StayedOpen)
        ' The import made the 5K event, which is now chosen and shows both entries.
        Assert.Equal("5K", w.lstEvents.Text)
        Assert.Equal(2, w.grdEntries.Rows.Count)
        ' Only Ann has a team, so the join returns her row: names, team Harriers and age 34.
        Assert.Equal("Ann Lee Harriers 34", Value(m, "SELECT fname || ' ' || lname || ' ' || t.name || ' ' || age FROM athletes a JOIN teams t ON t.id = a.team_id"))
        Assert.Equal(1L, Value(m, "SELECT athlete_id FROM chips WHERE chip = 'C5'"))
        ' Both athletes are entered in round 1, heat 1.
        Assert.Equal("1|1|1,2", Value(m, "SELECT round || '|' || heat || '|' || group_concat(athlete_id) FROM entries"))
        w.Close()
    End Sub

    <Fact>
    Public Sub ImportedTimesTakeThePlacesInOrderSkippingOtherLinesAndAddingEntries()
        Dim m As Meet = NewMeet()
        Dim ev As MeetEvent = m.Event_Add("Mile")
        For Each Bib As String In {"1", "2"}
            Dim E As New Entry(ev.Id, 1, 1)
            E.AthleteID = m.Athlete_Add(New Dictionary(Of String, Object) From {{"bib_no", Bib}})
            m.Entry_Save(E, Nothing)
        Next
        Dim w As frmMain = OpenWindow(m)
        Answer(Act(Of frmImportTimes)(Sub(f)
                   ' lnkEditSource is clicked by reflection as in the group test, which opens the
                   ' source editor answered next, and OK follows the edit.
                   GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.lnkEditSource, New Object() {New LinkLabelLinkClickedEventArgs(f.lnkEditSource.Links(0))})
                   f.btnOK.PerformClick()
               End Sub), Act(Of frmCsvEdit)(Sub(f)
                            ' The four lines are 4:02.5, which is 242.5 s; DNF, which is not a
                            ' time; 243.25, already in seconds; and 1:00:00, one hour.
                            f.txtSource.Text = "4:02.5" & vbCrLf & "DNF" & vbCrLf & "243.25" & vbCrLf & "1:00:00" & vbCrLf
                            f.btnOK.PerformClick()
                        End Sub))
        w.mnuImportTimes.PerformClick()
        ' The two entered athletes take places 1 and 2 in file order with 242500 and 243250 ms.
        ' The third time adds an entry with athlete 0 at place 3 and 3600000 ms, and DNF takes no
        ' place.
        Assert.Equal("1:1:242500,2:2:243250,0:3:3600000", Value(m, "SELECT group_concat(athlete_id || ':' || place || ':' || finish_time) FROM (SELECT * FROM entries ORDER BY place)"))
        Assert.Equal(3, w.grdEntries.Rows.Count)
        w.Close()
        ' Preloaded files are shown at once, each line kept though a file ends without a break.
        Dim Preloaded As New frmImportTimes With {.PreloadFiles = {NewMeetPath(), NewMeetPath()}}
        File.WriteAllText(Preloaded.PreloadFiles(0), "4:02.5")
        File.WriteAllText(Preloaded.PreloadFiles(1), "243.25")
        Preloaded.Show()
        ' The text shows the files in PreloadFiles order.
        Assert.Equal("4:02.5" & vbNewLine & "243.25" & vbNewLine, Preloaded.txtTimes.Text)
        Preloaded.Close()
    End Sub

    <Fact>
    Public Sub DagImportGetsTheChosenFileAndTheShownHeat()
        Dim m As Meet = NewMeet()
        m.Event_Add("10K")
        Dim w As frmMain = OpenWindow(m)
        w.numHeat.Value = 2
        Dim Source As String = NewMeetPath() & ".txt"
        ' An empty file is enough, since only what the form was given is read.
        File.WriteAllText(Source, "")
        Dim Shown As String = ""
        ' Here the file dialog comes before the import form.
        Answer(FileName(Source), Act(Of frmDagImport)(Sub(f)
                                     Shown = f.lblEvent.Text & " " & f.Round & " " & f.Heat & " " & f.FileName
                                     f.btnOK.PerformClick()
                                 End Sub))
        w.mnuDagImport.PerformClick()
        ' The form gets the event name, round 1, the shown heat 2 and the chosen path.
        Assert.Equal("10K 1 2 " & Source, Shown)
        w.Close()
    End Sub

    <Fact>
    Public Sub LynxSettingsOpenWithTheMeetsLynx()
        Dim m As Meet = NewMeet()
        Dim w As frmMain = OpenWindow(m)
        Dim Checked As Boolean = False
        Answer(Act(Of frmLynxSettings)(Sub(f)
                   ' The form opens with the Lynx brand chosen for this meet.
                   Checked = f.rdoLynx.Checked
                   f.rdoFieldOn.Checked = True
                   f.btnOK.PerformClick()
               End Sub))
        w.mnuLynx.PerformClick()
        Assert.True(Checked)
        ' The field choice is stored in the meet as lynx_show_field = True.
        Assert.Equal("True", m.Meta_Get("lynx_show_field"))
        Answer(Act(Of frmLynxSettings)(Sub(f)
                   Checked = f.rdoFieldOn.Checked
                   f.btnCancel.PerformClick()
               End Sub))
        w.mnuLynx.PerformClick()
        ' Reopening shows the saved choice, and Cancel leaves it as it was.
        Assert.True(Checked)
        w.Close()
    End Sub

    <Fact>
    Public Sub SerialPortSettingsAreKeptForTheNextTime()
        Dim w As frmMain = OpenWindow(NewMeet())
        Dim Again As String = ""
        Answer(Act(Of frmSerialPortSetup)(Sub(f)
                   f.cbxPorts.Items.Add("/dev/ttyUSB7")
                   f.cbxPorts.SelectedItem = "/dev/ttyUSB7"
                   ' The first pass chooses 38400 baud, odd parity, two stop bits and XOnXOff
                   ' handshaking.
                   f.rdoBaud38400.Checked = True
                   f.rdoParityOdd.Checked = True
                   f.rdoSB2.Checked = True
                   ' As a user's click, which a button that can't be chosen ignores.
                   If f.rdoSBNone.CanSelect Then f.rdoSBNone.PerformClick()
                   f.rdoHSXX.Checked = True
                   f.btnOK.PerformClick()
               End Sub))
        w.mnuSerialPort.PerformClick()
        ' The kept port is not among the listed ones, so none is chosen, and OK keeps it.
        Answer(Act(Of frmSerialPortSetup)(Sub(f)
                   ' Only the baud rate changes on the second pass.
                   f.rdoBaud1200.Checked = True
                   f.btnOK.PerformClick()
               End Sub))
        w.mnuSerialPort.PerformClick()
        Answer(Act(Of frmSerialPortSetup)(Sub(f)
                   Again = String.Join(" ", f.SerialPort1.PortName, f.SerialPort1.BaudRate, f.SerialPort1.Parity, f.SerialPort1.StopBits, f.SerialPort1.Handshake, f.rdoBaud1200.Checked)
                   f.btnCancel.PerformClick()
               End Sub))
        w.mnuSerialPort.PerformClick()
        ' The port, parity, stop bits and handshake from the first pass and the baud rate from the
        ' second were kept, and the third opening shows 1200 checked. Stop bits of Two show that
        ' the None click didn't replace them.
        Assert.Equal("/dev/ttyUSB7 1200 Odd Two XOnXOff True", Again)
        w.Close()
    End Sub

    <Fact>
    Public Sub TheAboutBoxShowsItsText()
        Dim w As frmMain = OpenWindow(NewMeet())
        Dim Shown As String = ""
        Answer(Act(Of frmAboutRaceTabApps)(Sub(f)
                   Shown = f.RichTextBox1.Text
                   ClickOn(f.tileFinish)
               End Sub))
        w.mnuAbout.PerformClick()
        ' The about text has to contain the word version.
        Assert.Contains("version", Shown)
        w.Close()
    End Sub
End Class
