''' <summary>
''' Dialog collecting a time offset: the finish tile raises OnSave so listeners can read Id and
''' OffsetMilliseconds, then closes; the back tile closes without raising it.
''' </summary>
Public Class frmWave

    Public Event OnSave(ByVal win As frmWave)
    Public Id As Integer

    Public ReadOnly Property OffsetMilliseconds() As Integer
        Get
            ' For example, 1 h 2 min 3 s gives 3,723,000.
            Return CInt(numHours.Value * 3600000 + numMinutes.Value * 60000 + numSeconds.Value * 1000)
        End Get
    End Property

    Private Sub frmWave_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub tileBack_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileBack.ClickTile
        Me.Close()
    End Sub

    Private Sub tileFinish_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileFinish.ClickTile
        RaiseEvent OnSave(Me)
        Me.Close()
    End Sub
End Class
