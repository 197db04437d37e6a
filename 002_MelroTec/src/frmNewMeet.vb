' Offers three ways to start a meet: a blank meet of one of four sports, a copy of an existing
' .rtab file used as a template, or a named blank meet built here with defaults from settings.
' Each result is passed to the Startup object in Daddy, which must be set before the form loads,
' because loading lists the templates folder from Daddy.Settings. Templates are listed by file
' name, and a Hashtable keyed by list index maps each entry back to its full path for the
' double-click handler.
Imports System.IO

Public Class frmNewMeet
    ''' <summary>
    ''' Supplies the settings folders and the methods that open or create meets; no handler checks
    ''' it for Nothing.
    ''' </summary>
    Public Daddy As Startup

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Daddy.LoadStartScreen()
    End Sub


    Private Sub btnBrowseTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseTemplate.Click
        ' Browse for a previous Meet Database that can be used as a guideline for the schedule
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Filter = "RaceTab Meet Database (*.rtab)|*.rtab"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            OpenTemplate(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Only files that Daddy recognises as SQL databases are used; any other file gets a message
    ''' naming the RaceTab 2 case or an unknown type. The new meet is a file copy of the template
    ''' placed in the meets folder, and the copy, not the template, is what gets opened.
    ''' </summary>
    Private Sub OpenTemplate(ByVal Path As String)
        If Daddy.IsSqlDatabase(Path) Then
            Dim OldMeet As New Meet(Path)
            If OldMeet.Password.Length > 0 Then
                Dim strPw As String
                ' InputBox returns an empty string on Cancel, and the Length check above has
                ' already ruled out an empty password, so cancelling counts as a wrong password.
                strPw = InputBox("What is the password?", "Meet is Locked")
                If OldMeet.Password <> strPw Then
                    MessageBox.Show("Password is incorrect.", "Wrong!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            End If

            Dim strNewName As String
            strNewName = InputBox("Name of new meet:", "New Meet")
            ' An empty name, including the one returned by Cancel, ends the operation with nothing
            ' copied.
            If strNewName.Length > 0 Then
                Dim strNewPath As String
                strNewPath = Daddy.Settings.MeetsFolder & strNewName & ".rtab"
                Dim DoCopy = True
                If My.Computer.FileSystem.FileExists(strNewPath) Then
                    If MessageBox.Show("Meet already exists with that name.  Do you want to overwrite it?", "File Exists", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                        DoCopy = False
                    End If
                End If
                If DoCopy Then
                    ' Overwrite is passed as True because the user has already agreed above to
                    ' replace any existing file.
                    My.Computer.FileSystem.CopyFile(OldMeet.FileName, strNewPath, True)
                    Daddy.OpenRtabFile(strNewPath)
                End If
            End If


        Else
            If Daddy.IsRaceTab2File(Path) Then
                MessageBox.Show("That is a RaceTab 2 Meet file and can't be used as a template in RaceTab 3.")
                Exit Sub
            Else
                MessageBox.Show("Unknown file type.")
                Exit Sub
            End If
        End If

    End Sub

    Private Sub frmNewMeet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadTemplatesFolder()
    End Sub

    Dim HashTemplates As New Hashtable
    ''' <summary>
    ''' ListBox.Items.Add returns the new item's index, which becomes the key, with the full path as
    ''' the value; e.g. the third file found gets key 2. Only the top level of the templates folder
    ''' is searched.
    ''' </summary>
    Private Sub LoadTemplatesFolder()
        Templates.Items.Clear()
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(Daddy.Settings.TemplatesFolder, FileIO.SearchOption.SearchTopLevelOnly, "*.rtab")
            Dim oFile As FileInfo = My.Computer.FileSystem.GetFileInfo(foundFile)

            'add templates to the HashTemplates
            HashTemplates.Add(Templates.Items.Add(oFile.Name), foundFile)
        Next

    End Sub

    Private Sub lnkTemplatesFolder_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTemplatesFolder.LinkClicked
        ' Process.Start with a folder path hands it to the shell, which opens the folder in a file
        ' window.
        Process.Start(Daddy.Settings.TemplatesFolder)
    End Sub

    Private Sub btnCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCC.Click
        Daddy.NewMeetFromScratch("CC")
    End Sub

    Private Sub btnRoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoad.Click
        Daddy.NewMeetFromScratch("Road")
    End Sub

    Private Sub btnOutdoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutdoor.Click
        Daddy.NewMeetFromScratch("Outdoor")
    End Sub

    Private Sub btnIndoor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndoor.Click
        Daddy.NewMeetFromScratch("Indoor")
    End Sub

    ''' <summary>
    ''' Shared by the large buttons; the sender arrives typed as Button because the handler is
    ''' declared with that parameter type.
    ''' </summary>
    Private Sub btnOpen_MouseEnter(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnCC.MouseEnter, btnIndoor.MouseEnter, btnOutdoor.MouseEnter, btnRoad.MouseEnter, btnBrowseTemplate.MouseEnter, btnFinish.MouseEnter
        btn.BackgroundImage = My.Resources.button_big_glow
    End Sub

    Private Sub btnOpen_MouseLeave(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnCC.MouseLeave, btnIndoor.MouseLeave, btnOutdoor.MouseLeave, btnRoad.MouseLeave, btnBrowseTemplate.MouseLeave, btnFinish.MouseLeave
        btn.BackgroundImage = My.Resources.button_big
    End Sub

    Private Sub btnBack_MouseEnter(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnBack.MouseEnter
        btn.BackgroundImage = My.Resources.button2_big_glow
    End Sub

    Private Sub btnBack_MouseLeave(ByVal btn As Button, ByVal e As System.EventArgs) Handles btnBack.MouseLeave
        btn.BackgroundImage = My.Resources.button2_big
    End Sub

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        Dim strName As String
        strName = InputBox("What do you want to call the meet?", "Meet Name")
        ' Cancel yields an empty string, so nothing is created.
        If strName.Length > 0 Then
            Dim strPath As String
            strPath = Daddy.Settings.MeetsFolder
            ' The file name is the current year, a space, then the name with slashes turned into
            ' dashes, e.g. "Relays/Day 1" becomes the year followed by " Relays-Day 1"; the .rtab
            ' extension is added at each use.
            strPath &= Today.Year & " " & strName.Replace("\", "-").Replace("/", "-")
            If My.Computer.FileSystem.FileExists(strPath & ".rtab") Then
                ' Both No and Cancel abort, so only Yes goes on: the existing file is deleted and
                ' a new meet is made in its place.
                If MessageBox.Show("Overwrite?", "Meet by that name already exists.  Do you want to overwrite it?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
                My.Computer.FileSystem.DeleteFile(strPath & ".rtab")
            End If
            Dim NewMeet As New Meet(strPath & ".rtab")
            NewMeet.MeetName = strName
            NewMeet.Venue = Daddy.Settings.GetSetting("Venue", "")
            NewMeet.City = Daddy.Settings.GetSetting("City", "")
            NewMeet.State = Daddy.Settings.GetSetting("State", "")
            NewMeet.Country = Daddy.Settings.GetSetting("Country", "")
            NewMeet.StartDate = Today
            NewMeet.EndDate = Today
            ' Sport is guessed from the month: January and February give Indoor, March to July
            ' give Outdoor, August to November give CC, and December gives Indoor; e.g. month 8
            ' fails the first two tests and becomes CC.
            If Today.Month < 3 Then
                NewMeet.Sport = "Indoor"
            ElseIf Today.Month < 8 Then
                NewMeet.Sport = "Outdoor"
            ElseIf Today.Month < 12 Then
                NewMeet.Sport = "CC"
            Else
                NewMeet.Sport = "Indoor"
            End If
            ' The transaction is started before the file is recorded as recent and the meet is
            ' opened, so Daddy receives a meet whose database is already inside a transaction.
            NewMeet.Database.BeginTransaction()
            Daddy.Settings.AddRecentDocument(strPath & ".rtab")
            Daddy.OpenMeet(NewMeet)
        End If
    End Sub

    Private Sub Templates_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Templates.DoubleClick
        If Templates.SelectedItems.Count > 0 Then
            ' SelectedIndex matches the keys stored by LoadTemplatesFolder, so the lookup yields
            ' the full path of the chosen file.
            OpenTemplate(HashTemplates.Item(Templates.SelectedIndex))
        End If
    End Sub

End Class
