''' <summary>
''' Lets the user edit the meets, templates and exports folder paths held in Daddy.Settings. Load
''' copies the three settings into text boxes, and each browse button edits only its own box.
''' Nothing reaches Settings until Save copies all three boxes back. Save and Cancel both end by
''' calling Daddy.LoadStartScreen.
''' </summary>
Public Class frmAdvancedSettings
    ''' <summary>
    ''' Must be assigned before the form loads, because Load and every button dereference it.
    ''' </summary>
    Public Daddy As Startup

    Private Sub frmAdvancedSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtMeets.Text = Daddy.Settings.MeetsFolder
        txtTemplates.Text = Daddy.Settings.TemplatesFolder
        txtExports.Text = Daddy.Settings.ExportsFolder
    End Sub

    ''' <summary>
    ''' Boxes are copied exactly as typed, empty ones included, before LoadStartScreen runs, so the
    ''' start screen sees the new paths.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Daddy.Settings.MeetsFolder = txtMeets.Text
        Daddy.Settings.TemplatesFolder = txtTemplates.Text
        Daddy.Settings.ExportsFolder = txtExports.Text
        Daddy.LoadStartScreen()
    End Sub

    Private Sub btnMeetsBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeetsBrowse.Click
        ' Seeding SelectedPath opens the dialog at the current folder; cancelling the dialog
        ' leaves the box unchanged.
        FolderBrowserDialog1.SelectedPath = txtMeets.Text
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtMeets.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnTemplatesBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTemplatesBrowse.Click
        FolderBrowserDialog1.SelectedPath = txtTemplates.Text
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtTemplates.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnExportsBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportsBrowse.Click
        FolderBrowserDialog1.SelectedPath = txtExports.Text
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtExports.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Skips writing back, so all edits since Load are discarded.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Daddy.LoadStartScreen()
    End Sub
End Class
