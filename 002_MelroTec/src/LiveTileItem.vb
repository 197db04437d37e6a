''' <summary>
''' A flat tile: an icon docked to one side and a caption filling the rest. A click anywhere on the
''' tile, its icon and caption included, raises ClickTile.
''' </summary>
Public Class LiveTileItem
    Inherits UserControl

    ''' <summary>
    ''' The caption label fills the space the icon leaves; Caption, CaptionAlign, CaptionColor and
    ''' CaptionFont pass straight through to it.
    ''' </summary>
    Private lblCaption As New Label
    Private picIcon As New PictureBox

    Public Event ClickTile(ByVal Tile As LiveTileItem)

    Public Sub New()
        lblCaption.Dock = DockStyle.Fill
        lblCaption.BackColor = Color.Transparent
        picIcon.Dock = DockStyle.Left
        picIcon.SizeMode = PictureBoxSizeMode.Zoom
        picIcon.BackColor = Color.Transparent
        ' The label is added before the icon because docking lays out the last-added control
        ' first. The icon therefore takes its side and the Fill label gets the rest; in the
        ' reverse order the label would cover the icon.
        Controls.Add(lblCaption)
        Controls.Add(picIcon)
        ' Clicks on child controls do not reach the UserControl's own OnClick, so both parts
        ' forward their clicks through Part_Click.
        AddHandler lblCaption.Click, AddressOf Part_Click
        AddHandler picIcon.Click, AddressOf Part_Click
    End Sub

    Public Property Caption As String
        Get
            Return lblCaption.Text
        End Get
        Set(ByVal value As String)
            lblCaption.Text = value
        End Set
    End Property

    Public Property CaptionAlign As ContentAlignment
        Get
            Return lblCaption.TextAlign
        End Get
        Set(ByVal value As ContentAlignment)
            lblCaption.TextAlign = value
        End Set
    End Property

    Public Property CaptionColor As Color
        Get
            Return lblCaption.ForeColor
        End Get
        Set(ByVal value As Color)
            lblCaption.ForeColor = value
        End Set
    End Property

    Public Property CaptionFont As Font
        Get
            Return lblCaption.Font
        End Get
        Set(ByVal value As Font)
            lblCaption.Font = value
        End Set
    End Property

    Public Property Icon As Image
        Get
            Return picIcon.Image
        End Get
        Set(ByVal value As Image)
            picIcon.Image = value
        End Set
    End Property

    Public Property IconAlign As DockStyle
        Get
            Return picIcon.Dock
        End Get
        Set(ByVal value As DockStyle)
            picIcon.Dock = value
        End Set
    End Property

    ''' <summary>
    ''' Height only holds when the icon docks Top or Bottom; docked Left or Right, it is stretched
    ''' to the tile's height.
    ''' </summary>
    Public Property IconHeight As Integer
        Get
            Return picIcon.Height
        End Get
        Set(ByVal value As Integer)
            picIcon.Height = value
        End Set
    End Property

    ''' <summary>
    ''' LiveTileCheckbox sets this to 0 so its tiles show only the caption.
    ''' </summary>
    Public Property IconWidth As Integer
        Get
            Return picIcon.Width
        End Get
        Set(ByVal value As Integer)
            picIcon.Width = value
        End Set
    End Property

    Private Sub Part_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Calling OnClick rather than raising ClickTile here lets overrides such as
        ' LiveTileCheckbox's run for clicks on the parts too.
        OnClick(e)
    End Sub

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        ' ClickTile is raised after the base OnClick, so ordinary Click handlers run first.
        RaiseEvent ClickTile(Me)
    End Sub
End Class
