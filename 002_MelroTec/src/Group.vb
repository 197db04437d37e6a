''' <summary>
''' An age group: it holds the athletes whose age lies from AgeMin to AgeMax.
''' </summary>
Public Class Group
    Public Id As Integer = 0
    Public Name As String = ""
    Public AgeMin As Integer = 0
    Public AgeMax As Integer = 0
End Class
