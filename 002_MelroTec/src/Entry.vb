''' <summary>
''' One line of a heat. Id 0 is a new entry; AthleteID 0 is an entry without an athlete. FinishTime
''' is in milliseconds, 0 when there is none.
''' </summary>
Public Class Entry
    Public Id As Integer = 0
    Public EventId As Integer
    Public Round As Integer
    Public Heat As Integer
    Public AthleteID As Integer = 0
    Public Place As Integer = 0
    Public FinishTime As Long = 0

    Public Sub New(ByVal EventId As Integer, ByVal Round As Integer, ByVal Heat As Integer)
        Me.EventId = EventId
        Me.Round = Round
        Me.Heat = Heat
    End Sub
End Class
