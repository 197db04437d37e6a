''' <summary>
''' Offers import options for a meet: the delimited button opens frmImportDelimited modally with
''' this form's Meet, so Meet must be set first.
''' </summary>
Public Class frmImportEntries

    Public Meet As Meet

    Private Sub frmImportEntries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnImportDelimited_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportDelimited.Click

        Dim f As New frmImportDelimited(Me.Meet)
        f.ShowDialog()

    End Sub
End Class
