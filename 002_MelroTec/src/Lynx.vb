Public Class Lynx
    Public Enum FAT_Type
        Lynx
        FT
        EagleEye
    End Enum

    Private Meet As Meet
    Public FolderPath As String = ""
    Public ImportLif As Boolean
    Public ImportLff As Boolean
    Public ImportJpg As Boolean
    Public ExportAfl As Boolean
    Public ExportEvt As Boolean
    Public ExportPpl As Boolean
    Public ExportSch As Boolean
    Public ShowField As Boolean
    Public Brand As FAT_Type = FAT_Type.Lynx

    Public Sub New(ByVal Meet As Meet)
        Me.Meet = Meet
    End Sub

    Public Sub SaveSettings()
    End Sub
End Class
