''' <summary>
''' Exports the rows of a DataView of athletes to a delimited text file, with the columns picked by
''' checkboxes and the delimiter picked by radio buttons. On load, a stored list of column names,
''' each set between commas, ticks the matching boxes. On save, each ticked column is read for every
''' row, and the columns read for the first row become the new stored list. View and Meet must be
''' set before the save button is used, because the export reads both. All rows are joined into one
''' string and written to the chosen file in a single call after the progress window closes.
''' </summary>
Public Class frmAthleteExport
    Public Settings As New RaceTabSettings
    Public View As DataView
    Public Meet As Meet
    ''' <summary>
    ''' Holds the columns read for row 0 during the current export, keyed by column name, and
    ''' SavePreferences turns it into the stored list.
    ''' </summary>
    Dim RememberFields As Hashtable
    ''' <summary>
    ''' Stored selection, with each column name between commas, e.g. ",bib_no,full_name,";
    ''' RecallPreferences searches it.
    ''' </summary>
    Dim Fields As String = ""

    Private Sub frmAthleteExport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before RecallPreferences, which only reads this string.
        Fields = Settings.GetSetting("Export Athletes Fields", ",bib_no,full_name,team_name,gender,")
        RecallPreferences()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim Delimiter As String
        Dim CurrentLine As String
        Dim FileName As String
        Dim i As Integer

        ' A fresh table for each export; Hashtable.Add throws on a duplicate key, and each column
        ' avoids this by being added only once, on row 0.
        RememberFields = New Hashtable

        ' Tab is used unless another radio is ticked; with Other, the txtOther text is taken as
        ' is, so it may be empty or several characters long.
        Delimiter = vbTab
        If rdoComma.Checked = True Then
            Delimiter = ","
        ElseIf rdoPipe.Checked = True Then
            Delimiter = "|"
        ElseIf rdoSemicolon.Checked = True Then
            Delimiter = ";"
        ElseIf rdoOther.Checked = True Then
            Delimiter = txtOther.Text
        End If

        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "Text Documents (*.txt)|*.txt|CSV Files (*.csv)|*.csv|All Files (*.*)|*.*"
        SaveFileDialog1.InitialDirectory = Settings.ExportsFolder
        SaveFileDialog1.RestoreDirectory = True
        ' The default name comes from the meet name, e.g. "Fall 5K 10/3" becomes "Fall 5K 10-3
        ' Athletes List.csv".
        FileName = Meet.MeetName & " Athletes List.csv"
        FileName = FileName.Replace("/", "-").Replace("\", " ") ' Cannot have file names with / or \ in them.
        SaveFileDialog1.FileName = FileName

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Progress As New frmProgressBar
            ' The whole file is built in memory with no header row, and each ticked field adds its
            ' value plus the delimiter, so every line ends with a delimiter before CRLF. With bib
            ' and full name ticked, a comma delimiter and quotes on, a row reads "12","Ann Lee", .
            CurrentLine = ""
            Progress.Setup(View.Count, "Exporting athletes...")
            Progress.Show()
            For i = 0 To View.Count - 1
                Progress.Progress(i + 1, "Exporting " & (i + 1) & " of " & View.Count)
                If chkBib.Checked = True Then CurrentLine = CurrentLine & GetField(i, "bib_no") & Delimiter
                If chkFullName.Checked = True Then CurrentLine = CurrentLine & GetField(i, "full_name") & Delimiter
                If chkTeam.Checked = True Then CurrentLine = CurrentLine & GetField(i, "team_name") & Delimiter
                If chkGender.Checked = True Then CurrentLine = CurrentLine & GetField(i, "gender") & Delimiter
                If chkAddress.Checked = True Then CurrentLine = CurrentLine & GetField(i, "address") & Delimiter
                If chkCity.Checked = True Then CurrentLine = CurrentLine & GetField(i, "city") & Delimiter
                If chkState.Checked = True Then CurrentLine = CurrentLine & GetField(i, "state") & Delimiter
                If chkZip.Checked = True Then CurrentLine = CurrentLine & GetField(i, "zip") & Delimiter
                If chkPhone.Checked = True Then CurrentLine = CurrentLine & GetField(i, "phone") & Delimiter
                If chkFax.Checked = True Then CurrentLine = CurrentLine & GetField(i, "fax") & Delimiter
                If chkEmail.Checked = True Then CurrentLine = CurrentLine & GetField(i, "email") & Delimiter

                If chkFname.Checked = True Then CurrentLine = CurrentLine & GetField(i, "fname") & Delimiter
                If chkLName.Checked = True Then CurrentLine = CurrentLine & GetField(i, "lname") & Delimiter
                If chkMName.Checked = True Then CurrentLine = CurrentLine & GetField(i, "mname") & Delimiter
                If chkCoach.Checked = True Then CurrentLine = CurrentLine & GetField(i, "coach_name") & Delimiter
                If chkAssocName.Checked = True Then CurrentLine = CurrentLine & GetField(i, "association_name") & Delimiter
                If chkAssocNo.Checked = True Then CurrentLine = CurrentLine & GetField(i, "association_no") & Delimiter
                If chkAge.Checked = True Then CurrentLine = CurrentLine & GetField(i, "age") & Delimiter
                If chkBDate.Checked = True Then CurrentLine = CurrentLine & GetField(i, "birthdate") & Delimiter
                If chkGrade.Checked = True Then CurrentLine = CurrentLine & GetField(i, "grade") & Delimiter
                If chkNote.Checked = True Then CurrentLine = CurrentLine & GetField(i, "note") & Delimiter
                If chkPaid.Checked = True Then
                    If chkQuotes.Checked = True Then
                        CurrentLine = CurrentLine & """"
                    End If
                    Try
                        ' An is_paid of 1 gives Y and any other value gives N; a missing column,
                        ' or a value that cannot be compared such as DBNull, raises an exception,
                        ' which is caught and written as N.
                        CurrentLine = CurrentLine & IIf(View.Item(i)("is_paid") = 1, "Y", "N")
                    Catch ex As Exception
                        CurrentLine = CurrentLine & "N"
                    End Try
                    If chkQuotes.Checked = True Then
                        CurrentLine = CurrentLine & """"
                    End If
                    CurrentLine = CurrentLine & Delimiter
                    ' Recorded here by hand because this column does not go through GetField.
                    If i = 0 Then RememberFields.Add("is_paid", "is_paid")
                End If
                If chkPaidNote.Checked = True Then CurrentLine = CurrentLine & GetField(i, "paid_note") & Delimiter
                If chkTshirtColor.Checked = True Then CurrentLine = CurrentLine & GetField(i, "tshirt_color") & Delimiter
                If chkTshirtSize.Checked = True Then CurrentLine = CurrentLine & GetField(i, "tshirt_size") & Delimiter
                CurrentLine = CurrentLine & vbCrLf
            Next
            Progress.Close()
            ' False overwrites any existing file, and Encoding.Default is the system's ANSI code
            ' page; with no rows, an empty file is written.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, CurrentLine, False, System.Text.Encoding.Default)
            ' Runs only after the file is written; cancelling the dialog leaves the stored list
            ' and the form as they were.
            SavePreferences()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns the column's value as text, or an empty string when the row or column cannot be
    ''' read, wrapped in double quotes when Quotes is ticked; on row 0 it also records the column
    ''' for SavePreferences.
    ''' </summary>
    Private Function GetField(ByVal RowIndex As Integer, ByVal ColName As String) As String
        Dim result As String
        result = ""
        Try
            result = View.Item(RowIndex).Item(ColName).ToString
        Catch ex As Exception
            result = ""
        End Try
        If chkQuotes.Checked = True Then
            result = """" & result & """"
        End If
        If RowIndex = 0 Then
            RememberFields.Add(ColName, ColName)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Each match includes the surrounding commas so that, for example, ",note," is not found
    ''' inside ",paid_note,".
    ''' </summary>
    Private Sub RecallPreferences()
        chkAddress.Checked = Fields.Contains(",address,")
        chkAge.Checked = Fields.Contains(",age,")
        chkAssocName.Checked = Fields.Contains(",association_name,")
        chkAssocNo.Checked = Fields.Contains(",association_no,")
        chkBDate.Checked = Fields.Contains(",birthdate,")
        chkBib.Checked = Fields.Contains(",bib_no,")
        chkCity.Checked = Fields.Contains(",city,")
        chkCoach.Checked = Fields.Contains(",coach_name,")
        chkEmail.Checked = Fields.Contains(",email,")
        chkFax.Checked = Fields.Contains(",fax,")
        chkFname.Checked = Fields.Contains(",fname,")
        chkFullName.Checked = Fields.Contains(",full_name,")
        chkGender.Checked = Fields.Contains(",gender,")
        chkGrade.Checked = Fields.Contains(",grade,")
        chkLName.Checked = Fields.Contains(",lname,")
        chkMName.Checked = Fields.Contains(",mname,")
        chkNote.Checked = Fields.Contains(",note,")
        chkPaid.Checked = Fields.Contains(",is_paid,")
        chkPaidNote.Checked = Fields.Contains(",paid_note,")
        chkPhone.Checked = Fields.Contains(",phone,")
        chkState.Checked = Fields.Contains(",state,")
        chkTeam.Checked = Fields.Contains(",team_name,")
        chkTshirtSize.Checked = Fields.Contains(",tshirt_size,")
        chkTshirtColor.Checked = Fields.Contains(",tshirt_color,")
        chkZip.Checked = Fields.Contains(",zip,")
    End Sub

    Private Sub SavePreferences()
        Dim result As String
        Dim TheKey As String

        Try
            ' When no rows were exported, no keys were recorded, so the stored list keeps its
            ' previous value instead of being cleared.
            If RememberFields.Keys.Count > 0 Then
                result = ","
                ' Hashtable order does not follow the export order, which does not matter because
                ' RecallPreferences only tests membership.
                For Each TheKey In RememberFields.Keys
                    result = result & TheKey & ","
                Next
                ' The list ends with two commas, e.g. ",bib_no,gender,,", and the Contains checks
                ' are unaffected.
                result = result & ","
                Settings.EditSetting("Export Athletes Fields", result)
            End If
        Catch
        End Try
    End Sub

    Private Sub rdoOther_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoOther.CheckedChanged
        ' The Other text box can only be edited while Other is the chosen delimiter.
        If rdoOther.Checked = True Then
            txtOther.Enabled = True
        Else
            txtOther.Enabled = False
        End If
    End Sub

End Class
