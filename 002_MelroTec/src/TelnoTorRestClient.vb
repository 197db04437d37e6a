Imports System.Web
Imports System.Net
Imports System.Xml
Imports System.IO
Imports System.Text

''' <summary>
''' Keeps the raw reply of the last call in LastResponse, and Status, Message, Content, IsOK and
''' LastResponseTable all parse that string again each time they are used.
''' </summary>
Public Class TelnoTorRestClient
    Public Class Param
        Public Name As String
        Public Value As String

        Public Sub New(ByVal Name As String, ByVal Value As String)
            Me.Name = Name
            Me.Value = Value
        End Sub
    End Class

    Public Url As String = "https://api.telnotor.com/rest"
    Public ApiKey As String = "YOUR_API_KEY"
    Public SessionKey As String = ""
    Public UserName As String = ""
    Public CallId As String = ""
    Public LastResponse As String = ""
    ''' <summary>
    ''' Only "POST" sends the query string as a form body; any other value appends it to the URL.
    ''' </summary>
    Public Method As String = "GET"

    Public ReadOnly Property LastResponseTable() As DataTable
        Get
            Dim dt As DataTable = New DataTable
            Dim doc As New XmlDocument()
            Dim namespaceMgr As New XmlNamespaceManager(doc.NameTable)
            namespaceMgr.AddNamespace("ms", "http://api.telnotor.com/1.1/")
            ' This is not caught, so reading the table before any call has filled LastResponse, or
            ' after a reply that is not XML, throws XmlException.
            doc.LoadXml(Me.LastResponse)
            Dim items As XmlNodeList = doc.SelectNodes("/ms:response/ms:content/ms:list/ms:item", namespaceMgr)
            ' A list reply wins; otherwise one item is read, and if neither exists the table comes
            ' back with no columns and no rows.
            If items.Count > 0 Then
                ' Detailed list of items
                Dim firstItem As XmlNode = items(0)

                ' Add Headers
                For Each n As XmlNode In firstItem.ChildNodes
                    ' Columns come only from the first item's children and are all strings. A
                    ' field that appears only in later items hits the empty Catch below and is not
                    ' kept.
                    dt.Columns.Add(n.Name)
                Next

                If (dt.Columns.Contains("FirstName") And dt.Columns.Contains("LastName")) And Not (dt.Columns.Contains("DisplayName")) Then
                    dt.Columns.Add("DisplayName")
                End If

                For Each i As XmlNode In items
                    Dim dr As DataRow = dt.NewRow
                    For Each n As XmlNode In i.ChildNodes
                        Try
                            dr(n.Name) = n.InnerText
                        Catch
                        End Try
                    Next
                    ' This is also true when the reply carries its own DisplayName, so that value
                    ' is replaced. For example, LastName "Smith" and FirstName "Jane" give "Smith,
                    ' Jane".
                    If (dt.Columns.Contains("FirstName") And dt.Columns.Contains("LastName") And dt.Columns.Contains("DisplayName")) Then
                        dr("DisplayName") = dr("LastName") & ", " & dr("FirstName")
                    End If

                    dt.Rows.Add(dr)
                Next
            Else
                ' Single Item
                Dim item As XmlNode = doc.SelectSingleNode("/ms:response/ms:content/ms:item", namespaceMgr)
                If (item IsNot DBNull.Value) And (item IsNot Nothing) Then
                    For Each n As XmlNode In item.ChildNodes
                        dt.Columns.Add(n.Name)
                    Next
                    Dim dr As DataRow = dt.NewRow
                    For Each n As XmlNode In item.ChildNodes
                        dr(n.Name) = n.InnerText
                    Next
                    dt.Rows.Add(dr)
                End If

            End If
            Return dt
        End Get
    End Property

    ''' <summary>
    ''' Returns -10 when the reply does not parse, has no code element, or the code is not an
    ''' integer.
    ''' </summary>
    Public Function Status() As Integer
        Try
            Dim doc As New XmlDocument()
            Dim namespaceMgr As New XmlNamespaceManager(doc.NameTable)
            namespaceMgr.AddNamespace("ms", "http://api.telnotor.com/1.1/")
            doc.LoadXml(Me.LastResponse)
            Return CInt(doc.SelectSingleNode("/ms:response/ms:code", namespaceMgr).InnerText)
        Catch
            Return -10
        End Try
    End Function

    Public Function Message() As String
        Try
            Dim doc As New XmlDocument()
            Dim namespaceMgr As New XmlNamespaceManager(doc.NameTable)
            namespaceMgr.AddNamespace("ms", "http://api.telnotor.com/1.1/")
            doc.LoadXml(Me.LastResponse)
            Return doc.SelectSingleNode("/ms:response/ms:message", namespaceMgr).InnerText
        Catch
            Return "Error loading response."
        End Try
    End Function


    ''' <summary>
    ''' Unlike Status and Message, this throws on an empty or malformed reply, or one without a
    ''' content element. InnerText joins the text of every descendant.
    ''' </summary>
    Public Function Content() As String
        Dim doc As New XmlDocument()
        Dim namespaceMgr As New XmlNamespaceManager(doc.NameTable)
        namespaceMgr.AddNamespace("ms", "http://api.telnotor.com/1.1/")
        doc.LoadXml(Me.LastResponse)
        Return doc.SelectSingleNode("/ms:response/ms:content", namespaceMgr).InnerText
    End Function

    ''' <summary>
    ''' This checks only that the reply is well-formed XML. A reply that parses but carries an error
    ''' code still returns True.
    ''' </summary>
    Public Function IsOK() As Boolean
        Try
            Dim doc As New XmlDocument()
            doc.LoadXml(Me.LastResponse)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Method here is the API method name, separate from the HTTP verb in Me.Method. Exceptions are
    ''' swallowed, and a failed call leaves LastResponse empty, so IsOK is False.
    ''' </summary>
    Public Sub CallMethod(ByVal Method As String, Optional ByVal Args() As Param = Nothing)
        Dim QueryString As String = BuildQueryString(Method, Args)
        Dim Reader As StreamReader
        Dim Request As HttpWebRequest
        Dim Response As HttpWebResponse = Nothing
        Try
            Dim Url As String = Me.Url

            If Me.Method = "POST" Then
                ' This is process-wide, so the body is sent with the headers instead of waiting
                ' for a 100 Continue reply.
                System.Net.ServicePointManager.Expect100Continue = False
                ' Set the encoding type
                Dim encoding As New ASCIIEncoding

                Dim byteArray() As Byte = encoding.GetBytes(QueryString)

                ' Build the Web request.
                Request = WebRequest.Create(Url)

                ' Submit the form using the POST method
                Request.Method = "POST"
                Request.ContentType = "application/x-www-form-urlencoded"

                ' Indicate the content-length of the POST data
                Request.ContentLength = byteArray.Length

                ' Grab the request stream for the POST data
                Dim dataStream As Stream = Request.GetRequestStream

                ' Write the POST out to the server
                dataStream.Write(byteArray, 0, byteArray.Length)

                ' Close the POST stream
                dataStream.Close()
            Else
                Url &= "?" & QueryString
                Request = WebRequest.Create(Url)

            End If

            ' Get the response
            System.Net.ServicePointManager.Expect100Continue = False
            ' HTTP error statuses throw WebException here, which the Catch below absorbs after
            ' emptying LastResponse.
            Response = Request.GetResponse
            Reader = New StreamReader(Response.GetResponseStream)

            ' Read the response into the response string
            Me.LastResponse = Reader.ReadToEnd
        Catch
            Me.LastResponse = ""
        Finally
            ' Close the response stream and the web response
            If Response IsNot Nothing Then Response.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike CallMethod, errors are rethrown to the caller. The query string always goes in the
    ''' URL because the body holds only the file part.
    ''' </summary>
    Public Sub UploadFile(ByVal Method As String, ByVal FilePath As String, Optional ByVal Args() As Param = Nothing)
        Dim Boundary As String = "-----------------------------------------------------------"
        Dim QueryString As String = BuildQueryString(Method, Args)

        ' Get file information for the file we will be uploading
        Dim FileInfo As System.IO.FileInfo
        ' This does not check that the file exists. A missing file surfaces when the FileStream is
        ' opened.
        FileInfo = My.Computer.FileSystem.GetFileInfo(FilePath)

        Dim Reader As StreamReader
        Dim Response As HttpWebResponse = Nothing
        Try
            Dim EndingBoundaryBytes As Byte()
            Dim FileStream As FileStream
            Dim Length As Long ' total length of request content
            Dim Request As HttpWebRequest
            Dim PostHeader As String ' Request header which includes filename info
            Dim PostHeaderBytes As Byte()
            Dim RequestStream As Stream
            Dim Url As String
            Dim RequestHeader As StringBuilder
            Dim Buffer As Byte()
            Dim BytesRead As Integer
            Dim WriteTimeout As Integer

            Try
                Url = Me.Url & "?" & QueryString

                ' Create the web request object
                Request = WebRequest.Create(Url)
                ' The body's delimiter lines must use this same boundary prefixed with "--".
                Request.ContentType = "multipart/form-data; boundary=" & Boundary
                Request.UserAgent = "TelnoTor Media Manager v1.0"
                Request.KeepAlive = True
                ' These Posts come from PHP clients sometimes the data is inline. I think
                ' that when you specify a filename in the POST PHP tries to access the file
                ' PHP apps control PHP.ini settings to handle upload. This goes around that
                ' limitation
                Request.Method = "POST"
                ' HTTP/1.0 cannot send a chunked body, so ContentLength must match the bytes
                ' written exactly.
                Request.ProtocolVersion = HttpVersion.Version10 ' Force old PHP streaming mode

                ' Build the request header string.
                RequestHeader = New StringBuilder
                RequestHeader.Append("--")
                RequestHeader.Append(Boundary)
                RequestHeader.Append(vbCrLf)
                RequestHeader.Append("Content-Disposition: form-data; name=""file""; filename=""" & FileInfo.Name & """")
                RequestHeader.Append(vbCrLf)
                RequestHeader.Append("Content-Type: application/octet-stream")
                RequestHeader.Append(vbCrLf)
                RequestHeader.Append(vbCrLf)

                PostHeader = RequestHeader.ToString

                'convert to C# style string of unsigned formed char
                PostHeaderBytes = System.Text.Encoding.ASCII.GetBytes(PostHeader)
                EndingBoundaryBytes = System.Text.Encoding.ASCII.GetBytes(vbCrLf & "--" & Boundary & "--" & vbCrLf)

                ' string to read the file in chucks so we don't
                ' suck up all the memory on the local machine for
                ' large files
                FileStream = New FileStream(FilePath, FileMode.Open, FileAccess.Read)

                ' Figure out the length of the request body
                Length = PostHeaderBytes.Length + FileStream.Length + EndingBoundaryBytes.Length
                ' This must equal the bytes actually written. For example, a 10,000-byte file adds
                ' 10,000 to the fixed header and ending sizes.
                Request.ContentLength = Length

                ' Write the http request body to the stream
                RequestStream = Request.GetRequestStream
                If RequestStream.CanWrite Then
                    WriteTimeout = RequestStream.WriteTimeout
                    Try
                        RequestStream.Write(PostHeaderBytes, 0, PostHeaderBytes.Length)
                    Catch Ex As Exception
                        Throw New Exception("Error writing headers.  Timeout=" & WriteTimeout & " " & Ex.ToString)
                    End Try

                    ' file content
                    ReDim Buffer(CInt(Math.Min(4096 - 1, FileStream.Length)))

                    BytesRead = FileStream.Read(Buffer, 0, Buffer.Length)
                    Dim FileRead As Integer = BytesRead
                    Try
                        While (BytesRead > 0)
                            RequestStream.Write(Buffer, 0, BytesRead)
                            BytesRead = FileStream.Read(Buffer, 0, Buffer.Length)
                            FileRead += BytesRead
                        End While
                    Catch Ex As Exception
                        Dim PctComplete As Integer = CInt((FileRead / FileStream.Length) * 100)
                        Throw New Exception("Error writing file. " & PctComplete & "% Complete, Writing: " & FileRead & " of " & FileStream.Length & " " & Ex.ToString)
                    End Try

                    Try
                        RequestStream.Write(EndingBoundaryBytes, 0, EndingBoundaryBytes.Length)
                    Catch Ex As Exception
                        Throw New Exception("Error writing boundary.  Timeout=" & WriteTimeout & " " & Ex.ToString)
                    End Try
                    RequestStream.Close()
                    FileStream.Close()

                    ' Get the response
                    Try
                        Response = Request.GetResponse
                        Reader = New StreamReader(Response.GetResponseStream)

                        ' Read the response into the response string
                        Me.LastResponse = Reader.ReadToEnd

                        ' Close the response stream
                        Reader.Close()
                    Catch Ex As Exception
                        Throw New Exception("Error reading response. " & Ex.ToString)
                    End Try


                Else
                    Throw New Exception("Not able to write to request stream.")
                End If

            Catch Ex As Exception
                Throw Ex
            End Try
        Finally
            If Response IsNot Nothing Then
                Response.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Parameters come in a fixed order with v=1.0 always present. Empty fields are still sent, for
    ''' example "session_key=", and only Args values are URL-encoded.
    ''' </summary>
    Private Function BuildQueryString(ByVal Method As String, Optional ByVal Args() As Param = Nothing) As String
        Dim QueryString As String = ""
        QueryString &= "api_key=" & Me.ApiKey
        QueryString &= "&method=" & Method
        QueryString &= "&session_key=" & Me.SessionKey
        QueryString &= "&user_name=" & Me.UserName
        QueryString &= "&call_id=" & Me.CallId
        QueryString &= "&v=1.0"
        If Args IsNot Nothing Then
            For Each p As Param In Args
                ' UrlEncode turns a space into "+", so Param("name", "A B") adds "&name=A+B".
                QueryString &= "&" & HttpUtility.UrlEncode(p.Name) & "=" & HttpUtility.UrlEncode(p.Value)
            Next
        End If
        Return QueryString
    End Function
End Class
