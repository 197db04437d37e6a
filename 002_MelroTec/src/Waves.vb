''' <summary>
''' The meet's start waves; a wave starts OffsetMilliseconds after the gun.
''' </summary>
Public Class Waves
    Private Db As Database

    Public Sub New(ByVal Db As Database)
        Me.Db = Db
    End Sub

    Public Function GetAll() As DataTable
        Return Db.GetTable("SELECT id, name, offset_ms FROM waves ORDER BY id")
    End Function

    ''' <summary>
    ''' Id 0 adds a new wave. Returns the wave's id.
    ''' </summary>
    Public Function Save(ByVal Id As Integer, ByVal Name As String, ByVal OffsetMilliseconds As Integer) As Integer
        Return Db.Row_Save("waves", Id, "name, offset_ms", Name, OffsetMilliseconds)
    End Function
End Class
