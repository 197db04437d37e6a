''' <summary>
''' Offers choices for clearing a heat and reports the chosen ClearOption, along with the form
''' itself, through the OKClicked event, then closes. Each option tile raises the event before
''' calling Close, so a handler runs while the form is still open; the tile named tileLeaveTimes
''' sends ClearBibs. The cancel and back tiles close without raising the event, so subscribers hear
''' nothing when the user backs out.
''' </summary>
Public Class frmClearHeat
    Enum ClearOption
        DeleteAllEntries = 1
        UnseedRound = 2
        ClearTimes = 3
        ClearBibs = 4
        DeleteEntireRound = 5
    End Enum


    Event OKClicked(ByVal win As frmClearHeat, ByVal choice As ClearOption)

    Private Sub tileClearTimes_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileCleartimes.ClickTile
        RaiseEvent OKClicked(Me, ClearOption.ClearTimes)
        Me.Close()
    End Sub

    Private Sub tileDeleteAll_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileDeleteAll.ClickTile
        RaiseEvent OKClicked(Me, ClearOption.DeleteAllEntries)
        Me.Close()
    End Sub

    Private Sub tileLeaveTimes_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileLeaveTimes.ClickTile
        RaiseEvent OKClicked(Me, ClearOption.ClearBibs)
        Me.Close()
    End Sub

    Private Sub tileUnseed_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileUnseed.ClickTile
        RaiseEvent OKClicked(Me, ClearOption.UnseedRound)
        Me.Close()
    End Sub

    Private Sub tileCancel_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileCancel.ClickTile
        Me.Close()
    End Sub

    Private Sub BackButton_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles BackButton.ClickTile
        Me.Close()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

  
End Class
