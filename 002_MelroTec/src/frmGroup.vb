''' <summary>
''' Edits a group's name and age range. Load copies the Group fields into the controls, and the
''' finish tile writes them back, raises OnSave and closes the form. The back tile closes without
''' saving. Group and Meet must be set before the form loads.
''' </summary>
Public Class frmGroup

    Public Event OnSave(ByVal Group As Group)
    ''' <summary>
    ''' The control values are written into Group before OnSave is raised, so handlers see the
    ''' edited values.
    ''' </summary>
    Private Sub Save()
        Me.Group.Name = txtName.Text
        Me.Group.AgeMin = numAgeMin.Value
        Me.Group.AgeMax = numAgeMax.Value
        RaiseEvent OnSave(Me.Group)
    End Sub

    Public Group As Group
    Public Meet As Meet

    Private Sub frmGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtName.Text = Group.Name
        numAgeMin.Value = Group.AgeMin
        numAgeMax.Value = Group.AgeMax


        ' Only a group with an Id above zero gets the wave link.
        If (Group.Id > 0) Then
            lnkAthletesToWave.Visible = True
        Else
            lnkAthletesToWave.Visible = False
        End If

    End Sub

    Private Sub lnkAthletesToWave_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAthletesToWave.LinkClicked

        Dim dt As DataTable = Meet.Waves.GetAll()
        Dim f As frmSelect = New frmSelect("Assign Wave", "Assign all athletes in this group to a wave", dt, "name", "id", "")

        f.HideDoNotClose = True
        f.ShowDialog()

        ' SelectedValue is read only when the user confirmed the choice.
        If (f.OK) Then
            Me.Meet.Athlete_SetWaveByGroup(f.SelectedValue, Group.Id)
        End If

        f.ReallyClose()

    End Sub

    Private Sub tileFinish_ClickTile(ByVal Tile As LiveTileItem) Handles tileFinish.ClickTile
        Save()
        Me.Close()
    End Sub

    Private Sub tileBack_ClickTile(ByVal Tile As LiveTileItem) Handles tileBack.ClickTile
        Me.Close()
    End Sub

    Private Sub numAgeMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAgeMin.ValueChanged
        ' Raising max keeps min at or below max. For example, min 12 and max 10 makes max 12. That
        ' change fires the max handler, whose check then fails, so the two handlers do not loop.
        If (numAgeMin.Value > numAgeMax.Value) Then
            numAgeMax.Value = numAgeMin.Value
        End If
    End Sub

    Private Sub numAgeMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAgeMax.ValueChanged
        If (numAgeMax.Value < numAgeMin.Value) Then
            numAgeMin.Value = numAgeMax.Value
        End If
    End Sub
End Class
