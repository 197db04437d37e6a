''' <summary>
''' An event's id and name, built from frmMain's chosen list item.
''' </summary>
Public Class MeetEvent
    Public Id As Integer = 0
    Public Name As String = ""
End Class
