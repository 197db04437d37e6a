''' <summary>
''' A caption tile that is one choice of its GroupName: checking it unchecks the tiles of the same
''' group in the same parent. A checked tile shows a frame in its caption colour.
''' </summary>
Public Class LiveTileCheckbox
    Inherits LiveTileItem

    Private IsChecked As Boolean = False

    Public GroupName As String = ""

    Public Event CheckChanged(ByVal Checkbox As LiveTileCheckbox, ByVal isChecked As Boolean)

    Public Sub New()
        IconWidth = 0
    End Sub

    Public Property Checked As Boolean
        Get
            Return IsChecked
        End Get
        Set(ByVal value As Boolean)
            If value = IsChecked Then Exit Property
            IsChecked = value
            If value AndAlso Parent IsNot Nothing Then
                For Each c As Control In Parent.Controls
                    Dim Other As LiveTileCheckbox = TryCast(c, LiveTileCheckbox)
                    If Other IsNot Nothing AndAlso Other IsNot Me AndAlso Other.GroupName = GroupName Then Other.Checked = False
                Next
            End If
            Invalidate()
            RaiseEvent CheckChanged(Me, value)
        End Set
    End Property

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        Checked = True
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        If IsChecked Then
            Using p As New Pen(CaptionColor, 3)
                e.Graphics.DrawRectangle(p, 1, 1, Width - 3, Height - 3)
            End Using
        End If
    End Sub
End Class
