''' <summary>
''' Edits a watch file's text; OK hands the edited text back through SourceEdited.
''' </summary>
Public Class frmCsvEdit
    Public Event SourceEdited(ByVal Text As String)

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        RaiseEvent SourceEdited(txtSource.Text)
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub
End Class
