''' <summary>
''' Lets the user save the meet to a CSV or TXT file, exporting entries when the entries tile is
''' checked and otherwise the full export; the places panel is shown only for entries.
''' </summary>
Public Class frmHytekExport
    Public Meet As Meet
    Dim IsLoaded As Boolean = False

    Private Sub frmHytekExport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IsLoaded = True
    End Sub

    Private Sub tileBack_ClickTile(Tile As LiveTileItem) Handles tileBack.ClickTile
        Me.Close()
    End Sub

    Private Sub tileFinish_ClickTile(Tile As LiveTileItem) Handles tileFinish.ClickTile
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Filter = "CSV|*.csv|TXT|*.txt"
        If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim Hytek As New HytekExport(Meet)
            Dim Content As String = ""
            If tileEntries.Checked Then
                ' Only the entries path needs this value, and it must be set before ExportEntries
                ' runs.
                Hytek.NumberOfPlaces = Convert.ToInt32(numPlaces.Value)
                Content = Hytek.ExportEntries()
            Else
                Content = Hytek.Export()
            End If

            ' Overwrites any existing file, since append is False.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog.FileName, Content, False, System.Text.Encoding.Default)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Both tiles share this handler, so toggling either one re-syncs the panel.
    ''' </summary>
    Private Sub tileEntries_CheckChanged(Checkbox As LiveTileCheckbox, isChecked As Boolean) Handles tileEntries.CheckChanged, tileResults.CheckChanged
        pnlAdvancers.Visible = tileEntries.Checked
    End Sub
End Class
