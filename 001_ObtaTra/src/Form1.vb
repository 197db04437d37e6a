''' <summary>
''' Windows Forms form that handles its Load event with an empty body, adding no behavior at load.
''' </summary>
Public Class Form1

#Region " Images_Misc "

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region

End Class
