''' <summary>
''' A dialog asking what to do with a deleted team's athletes: each tile click stores its option in
''' AfterDelete, raises ButtonPress with it and closes the form, so callers can handle the event or
''' read AfterDelete afterwards.
''' </summary>
Public Class frmDeleteTeams
    Public Enum AfterDeleteOption
        Cancel
        MakeAthletesUnattached
        DeleteAthletes
    End Enum

    ''' <summary>
    ''' Starts as Cancel, so a fresh form closed without any tile click reports Cancel.
    ''' </summary>
    Public AfterDelete As AfterDeleteOption = AfterDeleteOption.Cancel

    Public Event ButtonPress(ByVal MyChoice As AfterDeleteOption)

    Private Sub tileCancel_ClickTile(ByVal Tile As LiveTileItem) Handles tileCancel.ClickTile
        AfterDelete = frmDeleteTeams.AfterDeleteOption.Cancel
        ' The event is raised before Close, so handlers run while the form is still open.
        RaiseEvent ButtonPress(AfterDelete)
        Me.Close()
    End Sub

    Private Sub tileDelete_ClickTile(ByVal Tile As LiveTileItem) Handles tileDelete.ClickTile
        AfterDelete = frmDeleteTeams.AfterDeleteOption.DeleteAthletes
        RaiseEvent ButtonPress(AfterDelete)
        Me.Close()
    End Sub

    Private Sub tileUnattached_ClickTile(ByVal Tile As LiveTileItem) Handles tileUnattached.ClickTile
        AfterDelete = frmDeleteTeams.AfterDeleteOption.MakeAthletesUnattached
        RaiseEvent ButtonPress(AfterDelete)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The back tile gives the same result as the Cancel tile.
    ''' </summary>
    Private Sub BackButton_ClickTile(ByVal Tile As LiveTileItem) Handles BackButton.ClickTile
        AfterDelete = frmDeleteTeams.AfterDeleteOption.Cancel
        RaiseEvent ButtonPress(AfterDelete)
        Me.Close()
    End Sub

End Class
