Imports System.IO
Imports System.Xml

''' <summary>
''' The user's settings: one XML file in the user's application-data folder, read on every
''' GetSetting and written on every EditSetting, so that every instance sees the others' changes.
''' </summary>
Public Class RaceTabSettings
    Private ReadOnly Property FilePath As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "RaceTab", "settings.xml")
        End Get
    End Property

    Private Function Load() As XmlDocument
        Dim doc As New XmlDocument
        If File.Exists(FilePath) Then
            doc.Load(FilePath)
        Else
            doc.LoadXml("<settings />")
        End If
        Return doc
    End Function

    Private Function Find(ByVal doc As XmlDocument, ByVal Name As String) As XmlElement
        For Each n As XmlElement In doc.DocumentElement.ChildNodes
            If n.GetAttribute("name") = Name Then Return n
        Next
        Return Nothing
    End Function

    Public Function GetSetting(ByVal Name As String, ByVal DefaultValue As String) As String
        Dim n As XmlElement = Find(Load(), Name)
        If n Is Nothing Then Return DefaultValue
        Return n.InnerText
    End Function

    Public Sub EditSetting(ByVal Name As String, ByVal Value As String)
        Dim doc As XmlDocument = Load()
        Dim n As XmlElement = Find(doc, Name)
        If n Is Nothing Then
            n = doc.CreateElement("setting")
            n.SetAttribute("name", Name)
            doc.DocumentElement.AppendChild(n)
        End If
        n.InnerText = Value
        Directory.CreateDirectory(Path.GetDirectoryName(FilePath))
        doc.Save(FilePath)
    End Sub

    ''' <summary>
    ''' The folder stored under Name, or RaceTab\DefaultName in the user's documents; it ends with a
    ''' separator, so that a file name can be appended, and it exists.
    ''' </summary>
    Private Function Folder(ByVal Name As String, ByVal DefaultName As String) As String
        Dim Result As String = GetSetting(Name, Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "RaceTab", DefaultName))
        If Not Result.EndsWith(Path.DirectorySeparatorChar) Then Result &= Path.DirectorySeparatorChar
        Directory.CreateDirectory(Result)
        Return Result
    End Function

    Public Property MeetsFolder As String
        Get
            Return Folder("Meets Folder", "Meets")
        End Get
        Set(ByVal value As String)
            EditSetting("Meets Folder", value)
        End Set
    End Property

    Public Property TemplatesFolder As String
        Get
            Return Folder("Templates Folder", "Templates")
        End Get
        Set(ByVal value As String)
            EditSetting("Templates Folder", value)
        End Set
    End Property

    Public Property ExportsFolder As String
        Get
            Return Folder("Exports Folder", "Exports")
        End Get
        Set(ByVal value As String)
            EditSetting("Exports Folder", value)
        End Set
    End Property

    ''' <summary>
    ''' The setting "Recent Documents": file names split by "|", newest first, at most ten.
    ''' </summary>
    Public Function RecentDocuments() As String()
        Return GetSetting("Recent Documents", "").Split(New Char() {"|"c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' Puts the file first in RecentDocuments.
    ''' </summary>
    Public Sub AddRecentDocument(ByVal FilePath As String)
        Dim Recent As New List(Of String)(RecentDocuments())
        Recent.Remove(FilePath)
        Recent.Insert(0, FilePath)
        If Recent.Count > 10 Then Recent.RemoveRange(10, Recent.Count - 10)
        EditSetting("Recent Documents", String.Join("|", Recent))
    End Sub
End Class
