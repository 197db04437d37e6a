''' <summary>
''' The meet's settings for its finish-line camera (FAT): kept in the meet file's table meta and read
''' back when a Lynx is made for the meet.
''' </summary>
Public Class Lynx
    ''' <summary>
    ''' A brand is saved as its integer value, so reordering these members changes what stored
    ''' brands mean.
    ''' </summary>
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
        FolderPath = Meet.Meta_Get("lynx_folder_path")
        ' Flags are kept as text. Only the exact text "True" reads as set; any other stored value,
        ' or a missing key, reads as False.
        ImportLif = Meet.Meta_Get("lynx_import_lif") = "True"
        ImportLff = Meet.Meta_Get("lynx_import_lff") = "True"
        ImportJpg = Meet.Meta_Get("lynx_import_jpg") = "True"
        ExportAfl = Meet.Meta_Get("lynx_export_afl") = "True"
        ExportEvt = Meet.Meta_Get("lynx_export_evt") = "True"
        ExportPpl = Meet.Meta_Get("lynx_export_ppl") = "True"
        ExportSch = Meet.Meta_Get("lynx_export_sch") = "True"
        ShowField = Meet.Meta_Get("lynx_show_field") = "True"
        ' Val parses the integer that SaveSettings writes with CInt.
        Brand = Val(Meet.Meta_Get("lynx_brand"))
    End Sub

    ''' <summary>
    ''' Each field is written back under the key the constructor reads it from. Booleans pass
    ''' through Meta_Set's String parameter and become "True" or "False", which the constructor's
    ''' comparisons expect.
    ''' </summary>
    Public Sub SaveSettings()
        Meet.Meta_Set("lynx_folder_path", FolderPath)
        Meet.Meta_Set("lynx_import_lif", ImportLif)
        Meet.Meta_Set("lynx_import_lff", ImportLff)
        Meet.Meta_Set("lynx_import_jpg", ImportJpg)
        Meet.Meta_Set("lynx_export_afl", ExportAfl)
        Meet.Meta_Set("lynx_export_evt", ExportEvt)
        Meet.Meta_Set("lynx_export_ppl", ExportPpl)
        Meet.Meta_Set("lynx_export_sch", ExportSch)
        Meet.Meta_Set("lynx_show_field", ShowField)
        Meet.Meta_Set("lynx_brand", CInt(Brand))
    End Sub
End Class
