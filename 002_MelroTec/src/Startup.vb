Public Class Startup
    Inherits Form

    Public Settings As New RaceTabSettings

    Public Sub LoadStartScreen()
    End Sub

    Public Sub NewMeetFromScratch(ByVal Sport As String)
    End Sub

    Public Sub OpenMeet(ByVal Meet As Meet)
    End Sub

    Public Sub OpenRtabFile(ByVal Path As String)
    End Sub

    Public Function IsSqlDatabase(ByVal Path As String) As Boolean
        Return False
    End Function

    Public Function IsRaceTab2File(ByVal Path As String) As Boolean
        Return False
    End Function
End Class
