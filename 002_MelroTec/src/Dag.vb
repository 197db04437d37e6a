Namespace Global.RaceTab2.MetaFrame
    Public Class Dag
        Public Enum DagModes
            Chrono
            HourOfDay
        End Enum

        Public ClockStart As String = "00:00:00"
        Public Mode As DagModes = DagModes.Chrono
        Public FileName As String = ""

        Public Function GetResultsAsDataTable() As DataTable
            Return New DataTable
        End Function
    End Class
End Namespace
