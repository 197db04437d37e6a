Public Class frmImportDelimited
    Inherits Form

    Public Meet As Meet

    Public Sub New(ByVal Meet As Meet)
        Me.Meet = Meet
    End Sub
End Class
