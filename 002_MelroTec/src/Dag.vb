Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.RaceTab2.MetaFrame
    ''' <summary>
    ''' A DAG chip-timing results file: one finish a line, the chip number and the time separated by
    ''' a comma, semicolon, tab or spaces. Lines without such a pair are skipped.
    ''' </summary>
    Public Class Dag
        Public Enum DagModes
            ''' <summary>The time is the time since the start: HH:MM:SS, MM:SS or seconds, each with an optional fraction.</summary>
            Chrono
            ''' <summary>The time is a time of day, HH:MM:SS with an optional fraction, taken from ClockStart.</summary>
            HourOfDay
        End Enum

        ''' <summary>
        ''' The start as a time of day, "HH:MM:SS" on a 24-hour clock; used in HourOfDay mode.
        ''' </summary>
        Public ClockStart As String = "00:00:00"
        Public Mode As DagModes = DagModes.Chrono
        Public FileName As String = ""

        ''' <summary>
        ''' The finishes in file order: chip_number (text) and finish_seconds (Double).
        ''' </summary>
        Public Function GetResultsAsDataTable() As DataTable
            Dim dt As New DataTable
            dt.Columns.Add("chip_number", GetType(String))
            dt.Columns.Add("finish_seconds", GetType(Double))
            Dim Time As String = IIf(Mode = DagModes.HourOfDay, "\d+:\d+:\d+(\.\d+)?", "(\d+:){0,2}\d+(\.\d+)?")
            For Each Line As String In File.ReadAllLines(FileName)
                Dim m As Match = Regex.Match(Line, "^\s*([^,;\s]+)[,;\s]+(" & Time & ")\s*$")
                If Not m.Success Then Continue For
                Dim Finish As Double = Seconds(m.Groups(2).Value)
                If Mode = DagModes.HourOfDay Then Finish -= Seconds(ClockStart)
                dt.Rows.Add(m.Groups(1).Value, Finish)
            Next
            Return dt
        End Function

        Private Function Seconds(ByVal Time As String) As Double
            Dim Result As Double = 0
            For Each Part As String In Time.Split(":"c)
                Result = Result * 60 + Double.Parse(Part, CultureInfo.InvariantCulture)
            Next
            Return Result
        End Function
    End Class
End Namespace
