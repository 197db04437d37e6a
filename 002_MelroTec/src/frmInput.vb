''' <summary>
''' Collects one line of text in a dialog whose title, caption, label and starting text come from
''' the constructor; clicking the back tile closes it.
''' </summary>
Public Class frmInput
    Public Event OKClicked(ByVal sender As Object, ByVal Input As String)
    Public Property Value As String
        Get
            Return txtName.Text
        End Get
        Set(ByVal value As String)
            txtName.Text = value
        End Set
    End Property

    Public Sub New(ByVal Title As String, Optional ByVal Caption As String = "", Optional ByVal Label As String = "Name:", Optional ByVal DefaultValue As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = Title
        lblTitle.Text = Title

        lblDescription.Text = Caption
        lblLabel.Text = Label
        Me.Value = DefaultValue
    End Sub

    Private Sub BackButton_ClickTile(ByVal Tile As LiveTileItem) Handles BackButton.ClickTile
        ' Blank or whitespace-only input acts as a cancel: the form still closes but OKClicked is
        ' not raised, and when it is raised it passes the untrimmed text.
        If (txtName.Text.Trim.Length > 0) Then
            RaiseEvent OKClicked(Me, txtName.Text)
        End If
        Me.Close()
    End Sub
End Class
