' Imports a file of timing results into one heat of an event. The caller sets Meet, FileName,
' ThisEvent, Round and Heat before showing the form, and Load already reads ThisEvent.Name. On OK,
' the start-clock choice and the file go to a Dag reader, and one Entry is saved for each row it
' returns.
Imports RaceTab2.MetaFrame

Public Class frmDagImport

    Public Meet As Meet
    Public FileName As String = ""
    Public ThisEvent As MeetEvent
    Public Round As Integer = 0
    Public Heat As Integer = 0

    Private Sub rdoHour_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoHour.CheckedChanged
        If rdoHour.Checked = True Then
            pnlHour.Visible = True
        End If
    End Sub

    Private Sub rdoChrono_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoChrono.CheckedChanged
        If rdoChrono.Checked = True Then
            pnlHour.Visible = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmDagImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills in the current time with each part padded to two digits, so 9:05:07 shows as
        ' 09:05:07.
        mtxtHour.Text = IIf(Now.Hour < 10, "0" & Now.Hour, Now.Hour) & ":" & IIf(Now.Minute < 10, "0" & Now.Minute, Now.Minute) & ":" & IIf(Now.Second < 10, "0" & Now.Second, Now.Second)
        cboTime.Text = "Military"
        lblEvent.Text = ThisEvent.Name
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim dag As New Dag
            ' Any choice other than "Military" is treated as a 12-hour clock, and only "PM" adds
            ' 12 hours.
            If cboTime.Text <> "Military" Then
                Dim split() As String = mtxtHour.Text.Split(":"c)
                ' AM and PM hours are moved onto a 24-hour clock. For example, 03:15:00 PM becomes
                ' 15:15:00, 12:30:00 PM stays 12:30:00, and 12:30:00 AM becomes 0:30:00.
                dag.ClockStart = CStr(CDbl(split(0)) Mod 12 + IIf(cboTime.Text = "PM", 12, 0)) & ":" & split(1) & ":" & split(2)
            Else
                dag.ClockStart = mtxtHour.Text
            End If
            dag.Mode = IIf(rdoChrono.Checked = True, Dag.DagModes.Chrono, Dag.DagModes.HourOfDay)
            dag.FileName = FileName

            'get the dag results
            Dim dt As DataTable = dag.GetResultsAsDataTable()

            Dim intAthleteId As Integer = 0
            Dim intPlace As Integer = 0

            For Each dr As DataRow In dt.Rows
                'load it into the entry
                Dim ent As New Entry(ThisEvent.Id, Round, Heat)
                If chkChipIsBib.Checked = True Then
                    ' With the chip used as a bib, leading zeros are removed, so chip 00042 is
                    ' looked up as bib 42.
                    intAthleteId = Meet.Athlete_GetIDByBib(dr("chip_number").ToString.TrimStart("0"c))
                Else
                    intAthleteId = Meet.Athlete_GetIDByChipRfid(dr("chip_number"))
                End If

                ent.AthleteID = intAthleteId
                ' Place follows the row order of the DataTable: the first row gets place 1 and the
                ' second gets place 2.
                ent.Place = intPlace + 1
                ' finish_seconds is scaled by 1000, so 83.5 seconds is stored as 83500.
                ent.FinishTime = dr("finish_seconds") * 1000

                Meet.Entry_Save(ent, Nothing)

                intPlace += 1
            Next
            Me.Close()
        Catch ex As Exception
            ' Any failure skips Me.Close, so the form stays open, and it is rethrown carrying the
            ' original exception's full text.
            Throw New Exception(ex.ToString)
        End Try

    End Sub
End Class
