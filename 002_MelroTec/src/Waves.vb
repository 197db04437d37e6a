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
        If Id > 0 Then
            Db.Execute("UPDATE waves SET name = @p0, offset_ms = @p1 WHERE id = @p2", Name, OffsetMilliseconds, Id)
            Return Id
        End If
        Return Db.Insert("INSERT INTO waves (name, offset_ms) VALUES (@p0, @p1)", Name, OffsetMilliseconds)
    End Function
End Class
