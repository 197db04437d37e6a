''' <summary>
''' A choice of one row of a table. OK tells whether it was made; HideDoNotClose keeps the form
''' (hidden) after OK or Cancel so the caller can read it, and ReallyClose then closes it.
''' </summary>
Public Class frmSelect
    Public OK As Boolean = False
    Public SelectedValue As Object
    Public HideDoNotClose As Boolean = False

    Public Sub New(ByVal Title As String, ByVal Caption As String, ByVal Table As DataTable, ByVal DisplayMember As String, ByVal ValueMember As String, ByVal SelectedValue As Object)
        InitializeComponent()
        Text = Title
        lblCaption.Text = Caption
        lstItems.DisplayMember = DisplayMember
        lstItems.ValueMember = ValueMember
        lstItems.DataSource = Table
        Me.SelectedValue = SelectedValue
    End Sub

    Private Sub frmSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SelectedValue IsNot Nothing Then lstItems.SelectedValue = SelectedValue
    End Sub

    Private Sub Done(ByVal IsOK As Boolean)
        OK = IsOK
        If OK Then SelectedValue = lstItems.SelectedValue
        ' Ends ShowDialog; hiding alone does not end it under Mono.
        DialogResult = IIf(OK, Windows.Forms.DialogResult.OK, Windows.Forms.DialogResult.Cancel)
        If HideDoNotClose Then Hide() Else Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, lstItems.DoubleClick
        If lstItems.SelectedIndex >= 0 Then Done(True)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Done(False)
    End Sub

    Public Sub ReallyClose()
        HideDoNotClose = False
        Close()
    End Sub
End Class
