Imports System.IO
Imports System.Xml

''' <summary>
''' The start window: the start choices and the recent meets. frmNewMeet, frmImportFrom,
''' frmFirstTime and frmAdvancedSettings are its pages, shown inside it in place of the choices.
''' </summary>
Public Class Startup

    Public Settings As New RaceTabSettings
    ''' <summary>
    ''' The page shown in place of the start choices, or Nothing.
    ''' </summary>
    Friend Page As Form

    Private Sub Startup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadStartScreen()
        If Settings.GetSetting("First Time", "1") <> "0" Then btnDetails_Click(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Closes the page shown, if any, and shows the start choices with the recent meets.
    ''' </summary>
    Public Sub LoadStartScreen()
        If Page IsNot Nothing Then Page.Dispose()
        Page = Nothing
        lstRecent.Items.Clear()
        lstRecent.Items.AddRange(Settings.RecentDocuments())
        pnlStart.Visible = True
    End Sub

    Private Sub ShowPage(ByVal NewPage As Form)
        Page = NewPage
        Page.TopLevel = False
        Page.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Page.Dock = DockStyle.Fill
        Controls.Add(Page)
        pnlStart.Visible = False
        Page.Show()
    End Sub

    Private Sub btnNewMeet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewMeet.Click
        ShowPage(New frmNewMeet With {.Daddy = Me})
    End Sub

    Private Sub btnImportFrom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportFrom.Click
        ShowPage(New frmImportFrom With {.Daddy = Me})
    End Sub

    Private Sub btnAdvanced_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdvanced.Click
        ShowPage(New frmAdvancedSettings With {.Daddy = Me})
    End Sub

    Private Sub btnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
        Dim Details As New frmFirstTime With {.Daddy = Me}
        AddHandler Details.IsSuccessful, AddressOf LoadStartScreen
        AddHandler Details.IsCancelled, AddressOf LoadStartScreen
        ShowPage(Details)
    End Sub

    Private Sub btnOpenMeet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenMeet.Click
        OpenFileDialog1.InitialDirectory = Settings.MeetsFolder
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then OpenRtabFile(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' MouseUp rather than Click: Mono's ListBox raises no Click.
    ''' </summary>
    Private Sub lstRecent_MouseUp(ByVal sender As System.Object, ByVal e As MouseEventArgs) Handles lstRecent.MouseUp
        If lstRecent.SelectedItem IsNot Nothing Then OpenRtabFile(lstRecent.SelectedItem)
    End Sub

    ''' <summary>
    ''' A new meet of that sport, named and made as frmNewMeet's Blank Meet makes one.
    ''' </summary>
    Public Sub NewMeetFromScratch(ByVal Sport As String)
        Dim strName As String = InputBox("What do you want to call the meet?", "Meet Name")
        If strName.Length = 0 Then Exit Sub
        Dim strPath As String = Settings.MeetsFolder & Today.Year & " " & strName.Replace("\", "-").Replace("/", "-") & ".rtab"
        If File.Exists(strPath) Then
            If MessageBox.Show("Meet by that name already exists.  Do you want to overwrite it?", "Overwrite?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
            File.Delete(strPath)
        End If
        Dim NewMeet As New Meet(strPath)
        NewMeet.MeetName = strName
        NewMeet.Venue = Settings.GetSetting("Venue", "")
        NewMeet.City = Settings.GetSetting("City", "")
        NewMeet.State = Settings.GetSetting("State", "")
        NewMeet.Country = Settings.GetSetting("Country", "")
        NewMeet.StartDate = Today
        NewMeet.EndDate = Today
        NewMeet.Sport = Sport
        NewMeet.Database.BeginTransaction()
        Settings.AddRecentDocument(strPath)
        OpenMeet(NewMeet)
    End Sub

    ''' <summary>
    ''' Shows the meet window for the meet in place of this window, which comes back with the start
    ''' choices when the meet window closes (the meet window saves and closes the meet itself).
    ''' </summary>
    Public Sub OpenMeet(ByVal Meet As Meet)
        Dim MeetWindow As New frmMain
        MeetWindow.Settings = Settings
        MeetWindow.Meet = Meet
        AddHandler MeetWindow.FormClosed, Sub()
                                              Show()
                                              LoadStartScreen()
                                          End Sub
        MeetWindow.Show()
        Hide()
    End Sub

    ''' <summary>
    ''' Opens a meet file: files that are not SQLite are refused, and a locked meet asks its
    ''' password. The meet becomes the newest recent meet.
    ''' </summary>
    Public Sub OpenRtabFile(ByVal Path As String)
        If Not File.Exists(Path) Then
            MessageBox.Show("The meet file " & Path & " can't be found.  It may have been moved or deleted.")
            Exit Sub
        End If
        If Not IsSqlDatabase(Path) Then
            MessageBox.Show(If(IsRaceTab2File(Path), "That is a RaceTab 2 Meet file and can't be opened in RaceTab 3.", "Unknown file type."))
            Exit Sub
        End If
        Dim OldMeet As New Meet(Path)
        ' As in frmNewMeet, a cancelled prompt counts as a wrong password.
        If OldMeet.Password.Length > 0 AndAlso InputBox("What is the password?", "Meet is Locked") <> OldMeet.Password Then
            OldMeet.Close()
            MessageBox.Show("Password is incorrect.", "Wrong!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        OldMeet.Database.BeginTransaction()
        Settings.AddRecentDocument(Path)
        OpenMeet(OldMeet)
    End Sub

    ''' <summary>
    ''' True when the file starts with the SQLite header, "SQLite format 3" and a NUL.
    ''' </summary>
    Public Function IsSqlDatabase(ByVal Path As String) As Boolean
        Using Reader As New BinaryReader(File.OpenRead(Path))
            Return System.Text.Encoding.ASCII.GetString(Reader.ReadBytes(16)) = "SQLite format 3" & vbNullChar
        End Using
    End Function

    ''' <summary>
    ''' A RaceTab 2 meet file is an XML document.
    ''' </summary>
    Public Function IsRaceTab2File(ByVal Path As String) As Boolean
        Try
            Dim Doc As New XmlDocument
            Doc.Load(Path)
            Return True
        Catch
            Return False
        End Try
    End Function
End Class
