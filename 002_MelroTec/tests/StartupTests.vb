Imports System.Reflection

''' <summary>
''' The start window, its pages, and the meets that it makes and opens. Each test has its own meets
''' folder; the meet windows that a test leaves open are closed after it.
''' </summary>
Public Class StartupTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of the class for each test, so every test gets its own Startup
    ''' and its own settings changes.
    ''' </summary>
    Private ReadOnly S As New Startup

    ''' <summary>
    ''' With "First Time" at "0", Show opens on the start choices instead of the details page,
    ''' unless a test sets the flag back to "1". The meets folder is a new temporary path, so meets
    ''' that different tests make never share a name.
    ''' </summary>
    Public Sub New()
        S.Settings.EditSetting("First Time", "0")
        S.Settings.MeetsFolder = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first because each Close removes the window from
        ' Application.OpenForms while the loop runs.
        For Each Window As frmMain In Application.OpenForms.OfType(Of frmMain).ToList
            Window.Close()
        Next
        S.Dispose()
        StopAnswering()
    End Sub

    ''' <summary>
    ''' Each text is passed through Reply before it is queued. The asserts read the returned list as
    ''' the text of each dialog that was answered, in order.
    ''' </summary>
    Private Function Answer(ByVal ParamArray Answers() As String) As List(Of String)
        Return Dialogs.Answer(Answers.Select(AddressOf Reply).ToArray)
    End Function

    Private Function MeetWindow() As frmMain
        ' Single throws when no meet window is open or when more than one is, so any call to it
        ' also checks that exactly one is open.
        Return Application.OpenForms.OfType(Of frmMain).Single
    End Function

    ''' <summary>
    ''' A closed meet file with that name and password.
    ''' </summary>
    Private Function MeetFile(ByVal Name As String, ByVal Password As String) As String
        Dim m As Meet = NewMeet()
        m.MeetName = Name
        m.Password = Password
        ' The meet is closed before its file name is returned, so the file can be opened again as
        ' a new meet.
        m.Close()
        Return m.FileName
    End Function

    Private Function TextFile(ByVal Text As String) As String
        ' The path ends in ".rtab" like a real meet, so the code under test has to recognise these
        ' files by their content, not by their extension.
        TextFile = NewMeetPath()
        File.WriteAllText(TextFile, Text)
    End Function

    Private Sub Fill(ByVal Details As frmFirstTime)
        Details.txtCity.Text = "Gainesville"
        Details.txtDisplayName.Text = "Ann"
        Details.txtOrg.Text = "Track Club"
        Details.txtEmail.Text = "ann@example.com"
    End Sub

    <Fact>
    Public Sub FirstRunShowsTheDetailsThenTheStartChoices()
        S.Settings.EditSetting("First Time", "1")
        S.Show()
        Dim Details As frmFirstTime = S.Page
        Fill(Details)
        ' A blank login user lets Finish succeed without contacting the sign-in service.
        Details.txtTelnoTorUser.Text = ""
        Details.btnFinish.PerformClick()
        Assert.Null(S.Page)
        Assert.True(S.pnlStart.Visible)
        Assert.Equal("0", S.Settings.GetSetting("First Time", ""))
        Assert.Equal("Gainesville", S.Settings.GetSetting("City", ""))
    End Sub

    <Fact>
    Public Sub DetailsNeedTheRequiredFieldsAndALoginThatTheServiceAccepts()
        S.Settings.EditSetting("TelnoTor Url", Server.Url)
        S.Settings.EditSetting("TelnoTor Session Key", "")
        S.Show()
        S.btnDetails.PerformClick()
        Dim Details As frmFirstTime = S.Page
        Fill(Details)
        ' A field holding only a space counts as not filled out. That gives the first message,
        ' which the first queued "OK" answers.
        Details.txtEmail.Text = " "
        ' Dialogs are modal, so the answers must be queued before the clicks that raise them.
        Dim Seen As List(Of String) = Answer("OK", "OK")
        Details.btnFinish.PerformClick()
        Details.txtEmail.Text = "ann@example.com"
        Details.txtTelnoTorUser.Text = "ann"
        Details.txtTelnoTorPassword.Text = "wrong"
        Details.btnFinish.PerformClick()
        Assert.Equal({"All required fields must be filled out.", "In correct user/email and password. Login rejected."}, Seen)
        ' The rejected login leaves the details page open.
        Assert.Same(Details, S.Page)
        Details.txtTelnoTorPassword.Text = "secret"
        Details.btnFinish.PerformClick()
        ' The server answers with a Guid in "N" format, which is 32 hex digits, so the key's
        ' length shows that the service's reply was saved.
        Assert.Equal(32, S.Settings.GetSetting("TelnoTor Session Key", "").Length)
        Assert.Null(S.Page)
    End Sub

    <Fact>
    Public Sub AdvancedSettingsSaveTheFoldersWhichEndWithASeparatorAndExist()
        S.Show()
        S.btnAdvanced.PerformClick()
        Dim Advanced As frmAdvancedSettings = S.Page
        ' This folder does not exist yet; saving creates it.
        Dim Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N"))
        Advanced.txtTemplates.Text = Folder
        Advanced.btnSave.PerformClick()
        Assert.Null(S.Page)
        Assert.Equal(Folder & Path.DirectorySeparatorChar, S.Settings.TemplatesFolder)
        Assert.True(Directory.Exists(Folder))
    End Sub

    <Fact>
    Public Sub BlankMeetIsMadeInTheMeetsFolderAndOpenedInPlaceOfTheStartWindow()
        S.Show()
        S.btnNewMeet.PerformClick()
        ' The meet's name is asked when Finish is clicked. "A/B Relays" becomes the file "<year>
        ' A-B Relays.rtab" in the meets folder: "/" turns into "-" and the current year is put in
        ' front.
        Answer("A/B Relays")
        CType(S.Page, frmNewMeet).btnFinish.PerformClick()
        Dim Meet As Meet = MeetWindow().Meet
        Assert.Equal(S.Settings.MeetsFolder & Today.Year & " A-B Relays.rtab", Meet.FileName)
        Assert.Equal("A/B Relays", Meet.MeetName)
        Assert.Equal(S.Settings.GetSetting("City", ""), Meet.City)
        ' The start window is hidden while the meet is open, shows again when the meet window
        ' closes, and then lists the meet first among the recent meets.
        Assert.False(S.Visible)
        MeetWindow().Close()
        Assert.True(S.Visible)
        Assert.Null(S.Page)
        Assert.Equal(Meet.FileName, S.lstRecent.Items(0))
    End Sub

    <Fact>
    Public Sub MeetFromScratchTakesTheSportAndAsksBeforeOverwriting()
        ' The answers are, in order: the name for the first meet, the name for the second meet,
        ' then "Cancel" to the overwrite question.
        Dim Seen As List(Of String) = Answer("Cross Town", "Cross Town", "Cancel")
        S.Show()
        S.btnNewMeet.PerformClick()
        CType(S.Page, frmNewMeet).btnRoad.PerformClick()
        MeetWindow().Meet.Event_Add("Old 5K")
        MeetWindow().Close()
        S.NewMeetFromScratch("CC")
        Assert.Equal("Meet by that name already exists.  Do you want to overwrite it?", Seen(2))
        Assert.Empty(Application.OpenForms.OfType(Of frmMain))
        Dim Made As New Meet(S.Settings.MeetsFolder & Today.Year & " Cross Town.rtab")
        ' After Cancel the old file is unchanged: its sport is still Road and it still has its one
        ' event.
        Assert.Equal({"Cross Town", "Road", "1"}, {Made.MeetName, Made.Sport, Made.Database.GetValue("SELECT count(*) FROM events").ToString})
        Made.Close()
        Answer("Cross Town", "Yes")
        S.NewMeetFromScratch("CC")
        Made = MeetWindow().Meet
        ' After "Yes" the file is remade, with the new sport and no events.
        Assert.Equal({"Cross Town", "CC", "0"}, {Made.MeetName, Made.Sport, Made.Database.GetValue("SELECT count(*) FROM events").ToString})
    End Sub

    <Fact>
    Public Sub LockedTemplateAsksItsPasswordAndOtherFilesAreRefused()
        Dim Template As String = MeetFile("Template", "pw")
        S.Show()
        S.btnNewMeet.PerformClick()
        ' OpenTemplate is private, so it is called through reflection.
        Dim OpenTemplate As MethodInfo = GetType(frmNewMeet).GetMethod("OpenTemplate", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' The answers are: a wrong password and its "OK"; the "OK" for the text file; then the
        ' right password, the name of the new meet, and the password a second time for the copy.
        Dim Seen As List(Of String) = Answer("wrong", "OK", "OK", "pw", "Copy", "pw")
        OpenTemplate.Invoke(S.Page, {Template})
        OpenTemplate.Invoke(S.Page, {TextFile("plain text")})
        Assert.Empty(Application.OpenForms.OfType(Of frmMain))
        OpenTemplate.Invoke(S.Page, {Template})
        Assert.Equal({"What is the password?", "Password is incorrect.", "Unknown file type.", "What is the password?", "Name of new meet:", "What is the password?"}, Seen)
        ' The copy is named exactly as answered, with no year in front, but it keeps the
        ' template's meet name.
        Assert.Equal(S.Settings.MeetsFolder & "Copy.rtab", MeetWindow().Meet.FileName)
        Assert.Equal("Template", MeetWindow().Meet.MeetName)
    End Sub

    <Fact>
    Public Sub OpenRtabFileOpensTheMeetAndARecentMeetOpensOnAClick()
        Dim Old As String = MeetFile("Old Meet", "")
        S.Show()
        S.OpenRtabFile(Old)
        Assert.Equal("Old Meet", MeetWindow().Meet.MeetName)
        MeetWindow().Close()
        Assert.Equal(Old, S.lstRecent.Items(0))
        Dim ClickFirstRecent = Sub()
                                   S.lstRecent.SelectedIndex = 0
                                   ' A ListBox has no PerformClick, so the protected OnMouseUp is
                                   ' invoked directly with a left click on the selected first
                                   ' item.
                                   GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(S.lstRecent, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                               End Sub
        ClickFirstRecent()
        Assert.Equal(Old, MeetWindow().Meet.FileName)
        MeetWindow().Close()
        File.Delete(Old)
        Dim Seen As List(Of String) = Answer("OK")
        ' With the file deleted, the same click only shows a message, and the start window stays
        ' visible.
        ClickFirstRecent()
        Assert.Equal({"The meet file " & Old & " can't be found.  It may have been moved or deleted."}, Seen)
        Assert.Empty(Application.OpenForms.OfType(Of frmMain))
        Assert.True(S.Visible)
    End Sub

    <Fact>
    Public Sub OpenRtabFileRefusesAWrongPasswordAndARaceTab2File()
        Dim Locked As String = MeetFile("Locked", "pw")
        Dim Seen As List(Of String) = Answer("bad", "OK", "OK")
        S.OpenRtabFile(Locked)
        ' The text "<meet />" is taken as a RaceTab 2 file.
        S.OpenRtabFile(TextFile("<meet />"))
        Assert.Equal({"What is the password?", "Password is incorrect.", "That is a RaceTab 2 Meet file and can't be opened in RaceTab 3."}, Seen)
        Assert.Empty(Application.OpenForms.OfType(Of frmMain))
        ' A meet that was refused is not added to the recent documents.
        Assert.DoesNotContain(Locked, S.Settings.GetSetting("Recent Documents", ""))
    End Sub

    <Fact>
    Public Sub ImportFromBackReturnsToTheStartChoices()
        S.Show()
        S.btnImportFrom.PerformClick()
        Dim Import As frmImportFrom = S.Page
        Import.btnBack.PerformClick()
        Assert.True(Import.IsDisposed)
        Assert.True(S.pnlStart.Visible)
    End Sub

    <Fact>
    Public Sub SqliteAndRaceTab2FilesAreToldApart()
        ' The three files are: a real meet database, a RaceTab 2 text file, and a text that looks
        ' like an SQLite header but names format 2, so it counts as neither.
        Dim Files() As String = {MeetFile("Meet", ""), TextFile("<meet />"), TextFile("SQLite format 2")}
        Assert.Equal({True, False, False}, Files.Select(AddressOf S.IsSqlDatabase))
        Assert.Equal({False, True, False}, Files.Select(AddressOf S.IsRaceTab2File))
    End Sub
End Class
