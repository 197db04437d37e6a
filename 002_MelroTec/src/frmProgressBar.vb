''' <summary>
''' Shows how far a long task has come; the caller shows it, reports each step and closes it.
''' </summary>
Public Class frmProgressBar
    Public Sub Setup(ByVal Maximum As Integer, ByVal Caption As String)
        Text = Caption
        ProgressBar1.Maximum = Maximum
        ProgressBar1.Value = 0
    End Sub

    Public Sub Progress(ByVal Value As Integer, ByVal Text As String)
        ProgressBar1.Value = Value
        lblText.Text = Text
        ' The caller's loop holds the UI thread, so paint now.
        Refresh()
    End Sub
End Class
