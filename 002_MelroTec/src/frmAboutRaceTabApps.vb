''' <summary>
''' Shows an about window that holds the text given to the constructor and writes it into the rich
''' text box on Load, after a leading line break; one tile closes the window and the picture opens a
''' fixed web address.
''' </summary>
Public Class frmAboutRaceTabApps
    Private Body As String

    Public Sub New(ByVal text As String)

        Body = text

        InitializeComponent()
    End Sub
    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Text = vbCrLf & Body
    End Sub


    Private Sub tileFinish_ClickTile(ByVal Tile As MelroTec.LiveTileItem) Handles tileFinish.ClickTile
        Me.Close()
    End Sub

    Private Sub picTelnoTor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picTelnoTor.Click
        System.Diagnostics.Process.Start("http://www.telnotor.com")
    End Sub
End Class
