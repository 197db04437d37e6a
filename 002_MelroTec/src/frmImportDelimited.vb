Imports System.IO

''' <summary>
''' Imports athletes from a delimited file whose first row names the columns: the athlete fields
''' that frmAthleteExport writes (team_name for the team), plus chip and event. Each row adds an
''' athlete, its chip and its entry in round 1, heat 1 of that event.
''' </summary>
Public Class frmImportDelimited
    Public Meet As Meet

    Public Sub New(ByVal Meet As Meet)
        InitializeComponent()
        Me.Meet = Meet
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Dim d As New OpenFileDialog
        d.Filter = "Text Documents (*.txt;*.csv)|*.txt;*.csv|All Files (*.*)|*.*"
        If d.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then txtFile.Text = d.FileName
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Dim Delimiter As Char = ","c
        If rdoTab.Checked Then Delimiter = vbTab
        If rdoSemicolon.Checked Then Delimiter = ";"c
        If rdoPipe.Checked Then Delimiter = "|"c
        If txtFile.Text.Trim.Length = 0 Then
            MessageBox.Show("Choose the file to import.")
            Exit Sub
        End If
        Dim Lines() As String = File.ReadAllLines(txtFile.Text)
        Dim Names() As String = Lines(0).Split(Delimiter)
        For i As Integer = 1 To Lines.Length - 1
            Dim Cells() As String = Lines(i).Split(Delimiter)
            Dim Values As New Dictionary(Of String, Object)
            ' Blank cells stay out, so their columns are left empty; quotes around a value go.
            For c As Integer = 0 To Math.Min(Names.Length, Cells.Length) - 1
                Dim Cell As String = Cells(c).Trim.Trim(""""c)
                If Cell.Length > 0 Then Values(Names(c).Trim.Trim(""""c)) = Cell
            Next
            If Values.Count = 0 Then Continue For
            If Values.ContainsKey("team_name") Then Values("team_id") = Meet.Team_GetIDByName(Values("team_name"))
            Dim AthleteId As Integer = Meet.Athlete_Add(Values)
            If Values.ContainsKey("chip") Then Meet.Chip_Add(AthleteId, Values("chip"))
            If Values.ContainsKey("event") Then
                Dim Ent As New Entry(Meet.Event_GetIDByName(Values("event")), 1, 1)
                Ent.AthleteID = AthleteId
                Meet.Entry_Save(Ent, Nothing)
            End If
        Next
        Close()
    End Sub
End Class
