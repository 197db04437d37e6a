''' <summary>
''' Exports the assigned meet to an .rtql file, either without restricting tables or limited to the
''' tables picked with checkboxes. The user first chooses a file name. The exporter is then built
''' from Meet, given any custom table names and asked for its SQL text, which is written to that
''' file. The custom checkbox panel can only be edited while the custom option is selected.
''' </summary>
Public Class frmRtqlExport

    ''' <summary>
    ''' Must be set by the caller before Save is clicked, because it is passed straight to the
    ''' exporter's constructor.
    ''' </summary>
    Public Meet As MelroTec.Meet

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim dlg As New SaveFileDialog
        dlg.Filter = "RTQL File|*.rtql"

        ' If the dialog is cancelled, no export runs and no file is written.
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim exp As New MelroTec.RtqlExport(Me.Meet)

            ' Table names are added only in custom mode, and one checkbox can add several tables;
            ' for example, Events adds four. If custom mode is on but no box is ticked, nothing is
            ' added, so the exporter receives the same input as in non-custom mode.
            If rdoCustom.Checked Then
                If chkAthletes.Checked Then
                    exp.OnlyTheseTables.Add("athletes", True)
                    exp.OnlyTheseTables.Add("athlete_to_classification", True)
                End If
                If chkGroups.Checked Then
                    exp.OnlyTheseTables.Add("groups", True)
                End If
                If chkLeagues.Checked Then
                    exp.OnlyTheseTables.Add("leagues", True)
                End If
                If chkClassifications.Checked Then
                    exp.OnlyTheseTables.Add("classifications", True)
                End If
                If chkChips.Checked Then
                    exp.OnlyTheseTables.Add("chips", True)
                End If
                If chkWaves.Checked Then
                    exp.OnlyTheseTables.Add("waves", True)
                End If
                If chkDistList.Checked Then
                    exp.OnlyTheseTables.Add("distribution_list", True)
                End If
                If chkEvents.Checked Then
                    exp.OnlyTheseTables.Add("divisions", True)
                    exp.OnlyTheseTables.Add("events", True)
                    exp.OnlyTheseTables.Add("event_to_classification", True)
                    exp.OnlyTheseTables.Add("rounds", True)
                End If
                If chkEntries.Checked Then
                    exp.OnlyTheseTables.Add("entries", True)
                    exp.OnlyTheseTables.Add("relay_legs", True)
                    exp.OnlyTheseTables.Add("splits", True)
                End If
                If chkMeetInfo.Checked Then
                    exp.OnlyTheseTables.Add("meta", True)
                End If
                If chkTiming.Checked Then
                    exp.OnlyTheseTables.Add("timing_sessions", True)
                End If
                If chkPhotos.Checked Then
                    exp.OnlyTheseTables.Add("photos", True)
                End If
                If chkTeams.Checked Then
                    exp.OnlyTheseTables.Add("teams", True)
                    exp.OnlyTheseTables.Add("team_to_league", True)
                End If
                If chkHeatdata.Checked Then
                    exp.OnlyTheseTables.Add("heat_data", True)
                    exp.OnlyTheseTables.Add("start_time", True)
                End If
                If chkRecords.Checked Then
                    exp.OnlyTheseTables.Add("records", True)
                End If
            End If
            ' The whole export is produced as one string before anything is written to disk.
            Dim sql As String = exp.Export
            ' Passing False for append replaces any existing file, and the text uses the system's
            ' default encoding rather than a fixed one.
            My.Computer.FileSystem.WriteAllText(dlg.FileName, sql, False, System.Text.Encoding.Default)
        End If
    End Sub

    Private Sub rdoCustom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCustom.CheckedChanged
        ' Checkbox states are kept while the panel is disabled, but they are only read when custom
        ' mode is selected.
        pnlCustom.Enabled = rdoCustom.Checked
    End Sub
End Class
