''' <summary>
''' Edits one Division. Load copies Div into the controls, and Finish copies the controls back into
''' Div, raises OnSave with it and may offer to convert the division's field events through Meet.
''' Div and Meet must be set before the form loads.
''' </summary>
Public Class frmDivision
    Public Event OnSave(ByVal Div As Division)
    Public Div As Division
    Public Meet As Meet
    ''' <summary>
    ''' Set only at the end of Load, so tile check events fired while Load selects the initial tile
    ''' do not mark the metric setting as changed.
    ''' </summary>
    Dim IsLoaded As Boolean = False
    Dim MetricChanged As Boolean = False

    Private Sub frmDivision_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtName.Text = Div.Name
        txtMaleName.Text = Div.MaleName
        txtFemale.Text = Div.FemaleName
        txtMixed.Text = Div.MixedName
        numAgeMin.Value = Div.AgeMin
        numAgeMax.Value = Div.AgeMax

        If Div.IsMetric = True Then
            tileMetricYes.Checked = True
        Else
            tileMetricNo.Checked = True
        End If

        IsLoaded = True
    End Sub

    Private Sub Save()
        ' A Div whose Id is zero or below counts as new. The flag is taken before OnSave is
        ' raised.
        Dim IsAdd As Boolean = IIf(Div.Id > 0, False, True)

        Div.Name = txtName.Text
        Div.MaleName = txtMaleName.Text
        Div.FemaleName = txtFemale.Text
        Div.MixedName = txtMixed.Text
        Div.AgeMin = numAgeMin.Value
        Div.AgeMax = numAgeMax.Value
        Div.IsMetric = tileMetricYes.Checked
        RaiseEvent OnSave(Div)

        ' MetricUpdate prompts only when Div.Id is above zero, so a new division gets a prompt
        ' only if its Id is positive by then.
        If IsAdd = True Or MetricChanged = True Then
            MetricUpdate()
        End If
    End Sub

    Private Sub MetricUpdate()
        Div.IsMetric = tileMetricYes.Checked
        If Div.Id > 0 Then
            If tileMetricYes.Checked Then
                ' Either answer makes the same call; Div already carries the new IsMetric value.
                If MessageBox.Show("Do you want to change all field events in this division to metric?", "Change Events to Metric", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Meet.Division_ChangeFieldEventMeasurement(Div)
                End If
            Else
                If MessageBox.Show("Do you want to change all field events in this division to english?", "Change Events to Metric", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Meet.Division_ChangeFieldEventMeasurement(Div)
                End If
            End If
        End If
    End Sub

    Private Sub tileMetricYes_CheckChanged(ByVal Checkbox As LiveTileCheckbox, ByVal isChecked As Boolean) Handles tileMetricYes.CheckChanged, tileMetricNo.CheckChanged
        ' Both tiles share this handler, so any user toggle counts as a change, even one back to
        ' the original value.
        If IsLoaded = True Then
            MetricChanged = True
        End If
    End Sub

#Region "Buttons"
    Private Sub tileFinish_ClickTile(ByVal Tile As LiveTileItem) Handles tileFinish.ClickTile
        Save()
        Close()
    End Sub

    Private Sub tileBack_ClickTile(ByVal Tile As LiveTileItem) Handles tileBack.ClickTile
        ' Closing without Save leaves Div untouched and raises no OnSave.
        Close()
    End Sub
#End Region

End Class
