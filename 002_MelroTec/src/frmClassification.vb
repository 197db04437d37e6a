''' <summary>
''' Edits the Classification object assigned to the public field, which must be set before the form
''' loads. Load copies its values into the controls, and the finish tile writes them back into the
''' same object and raises OnSave, while the back tile closes without writing anything.
''' </summary>
Public Class frmClassification
    '-------------------------------------------
    Public Classification As Classification
    '-------------------------------------------
    Private Sub frmClassification_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtName.Text = Classification.Name
        txtDescription.Text = Classification.Description
        ' "T" selects track and "F" selects field; any other stored value, including empty,
        ' selects either.
        If Classification.Type = "T" Then
            tileTrack.Checked = True
        ElseIf Classification.Type = "F" Then
            tileField.Checked = True
        Else
            tileEither.Checked = True
        End If
        ' The age handlers below raise or lower the other bound, so stored min 12 and max 10 load
        ' as 12 and 12.
        numAgeMax.Value = Classification.AgeMax
        numAgeMin.Value = Classification.AgeMin
        numPrecedence.Value = Classification.Precedence
        If Classification.Exclusive Then
            tileExclusiveYes.Checked = True
        Else
            tileExclusiveNo.Checked = True
        End If
    End Sub

    Public Event OnSave(c As Classification)

    Private Sub Save()
        Classification.Name = txtName.Text
        Classification.Description = txtDescription.Text
        If tileTrack.Checked Then
            Classification.Type = "T"
        ElseIf tileField.Checked Then
            Classification.Type = "F"
        Else
            ' Either is stored as an empty string, which Load maps back to the either tile.
            Classification.Type = ""
        End If
        Classification.Exclusive = tileExclusiveYes.Checked
        Classification.AgeMin = CInt(numAgeMin.Value)
        Classification.AgeMax = CInt(numAgeMax.Value)
        Classification.Precedence = CInt(numPrecedence.Value)
        ' Handlers receive the instance that was just edited in place.
        RaiseEvent OnSave(Classification)
    End Sub

    '-----------------------Button Clicks----------------------
    Private Sub tileBack_ClickTile(Tile As LiveTileItem) Handles tileBack.ClickTile
        Me.Close()
    End Sub
    Private Sub tileFinish_ClickTile(Tile As LiveTileItem) Handles tileFinish.ClickTile
        Save()
        Me.Close()
    End Sub

    Private Sub numAgeMin_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAgeMin.ValueChanged
        ' The bound that was changed fires its own handler, whose test is then false, so the two
        ' values settle without looping.
        If numAgeMin.Value > numAgeMax.Value Then numAgeMax.Value = numAgeMin.Value
    End Sub
    Private Sub numAgeMax_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAgeMax.ValueChanged
        If numAgeMax.Value < numAgeMin.Value Then numAgeMin.Value = numAgeMax.Value
    End Sub

End Class
