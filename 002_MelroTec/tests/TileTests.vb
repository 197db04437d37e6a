''' <summary>
''' Checks tile controls on two forms. A click on a tile's caption reaches the form's OKClicked
''' handler with the chosen option and closes the form. A checkbox tile group keeps exactly one tile
''' checked, whether it is changed by a click or in code, and shows or hides the advancers panel to
''' match.
''' </summary>
Public Class TileTests
    <Fact>
    Public Sub AClickOnATilesCaptionReachesTheFormsHandler()
        Dim f As New frmClearHeat
        Dim Chosen As frmClearHeat.ClearOption = 0
        AddHandler f.OKClicked, Sub(win, choice) Chosen = choice
        f.Show()
        ClickOn(f.tileCleartimes.Controls(0))
        Assert.Equal(frmClearHeat.ClearOption.ClearTimes, Chosen)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ACheckboxTileGroupKeepsOneChecked()
        Dim f As New frmHytekExport
        f.Show()
        Assert.True(f.tileEntries.Checked)
        ClickOn(f.tileResults)
        Assert.True(f.tileResults.Checked)
        Assert.False(f.tileEntries.Checked)
        Assert.False(f.pnlAdvancers.Visible)
        f.tileEntries.Checked = True
        Assert.False(f.tileResults.Checked)
        Assert.True(f.pnlAdvancers.Visible)
        f.Close()
    End Sub
End Class
