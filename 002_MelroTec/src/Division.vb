''' <summary>
''' One divisions row: names for each gender, an age range, and the metric flag that Meet copies to
''' its field events.
''' </summary>
Public Class Division
    Public Id As Integer = 0
    Public Name As String = ""
    Public MaleName As String = ""
    Public FemaleName As String = ""
    Public MixedName As String = ""
    Public AgeMin As Integer = 0
    Public AgeMax As Integer = 0
    Public IsMetric As Boolean = False
End Class
