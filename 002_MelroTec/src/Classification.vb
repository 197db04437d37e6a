Public Class Classification
    Public Id As Integer = 0
    Public Name As String = ""
    Public Description As String = ""
    ''' <summary>
    ''' "T" track, "F" field, "" either.
    ''' </summary>
    Public Type As String = ""
    Public AgeMin As Integer = 0
    Public AgeMax As Integer = 0
    Public Precedence As Integer = 0
    Public Exclusive As Boolean = False
End Class
