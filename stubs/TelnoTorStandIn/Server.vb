Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web

''' <summary>
''' A stand-in for the maker's sign-in service (the TelnoTor REST API that TelnoTorRestClient calls),
''' for running and testing the program without it. It knows one user and password:
''' "auth.getSessionKey" gives a session key for them and refuses anything else, and a file upload
''' is kept in Folder and answered with its name and size. Start it with
''' "mono TelnoTorStandIn.exe PORT USER PASSWORD"; it answers at http://127.0.0.1:PORT/rest.
''' </summary>
Public Class Server
    Private ReadOnly Listener As New HttpListener
    Private ReadOnly UserName As String
    Private ReadOnly Password As String
    Public ReadOnly Url As String
    ''' <summary>
    ''' Where uploaded files are kept.
    ''' </summary>
    Public Folder As String = Path.Combine(Path.GetTempPath(), "TelnoTorStandIn")

    Public Sub New(ByVal Port As Integer, ByVal UserName As String, ByVal Password As String)
        Me.UserName = UserName
        Me.Password = Password
        Url = "http://127.0.0.1:" & Port & "/rest"
        Listener.Prefixes.Add(Url & "/")
    End Sub

    ''' <summary>
    ''' Answers requests on a background thread until Stop.
    ''' </summary>
    Public Sub Start()
        Listener.Start()
        Dim Worker As New Threading.Thread(AddressOf Serve)
        Worker.IsBackground = True
        Worker.Start()
    End Sub

    Public Sub [Stop]()
        Listener.Close()
    End Sub

    Private Sub Serve()
        Try
            Do
                Answer(Listener.GetContext())
            Loop
        Catch When Not Listener.IsListening
        End Try
    End Sub

    Private Sub Answer(ByVal Context As HttpListenerContext)
        ' Latin-1 keeps every byte of an uploaded file as one character.
        Dim Latin1 As Encoding = Encoding.GetEncoding(28591)
        Dim Body As String = New StreamReader(Context.Request.InputStream, Latin1).ReadToEnd()
        Dim Reply As String
        If ("" & Context.Request.ContentType).StartsWith("multipart/form-data") Then
            Dim Boundary As String = vbCrLf & "--" & Context.Request.ContentType.Split("=".ToCharArray(), 2)(1)
            Dim Start As Integer = Body.IndexOf(vbCrLf & vbCrLf, StringComparison.Ordinal) + 4
            Dim Name As String = Path.GetFileName(RegularExpressions.Regex.Match(Body, "filename=""([^""]*)""").Groups(1).Value)
            Dim Data() As Byte = Latin1.GetBytes(Body.Substring(Start, Body.IndexOf(Boundary, Start, StringComparison.Ordinal) - Start))
            Directory.CreateDirectory(Folder)
            File.WriteAllBytes(Path.Combine(Folder, Name), Data)
            Reply = Response(1, "File stored.", "<item><name>" & System.Security.SecurityElement.Escape(Name) & "</name><size>" & Data.Length & "</size></item>")
        Else
            ' GET sends the parameters in the query, POST in the body. The client sends user_name
            ' twice (its own, empty, and the argument), so the last value counts.
            Dim Args As Specialized.NameValueCollection = HttpUtility.ParseQueryString(Body & "&" & Context.Request.Url.Query.TrimStart("?"c))
            Dim Last = Function(Name As String) If(Args.GetValues(Name), New String() {""}).Last()
            If Last("method") <> "auth.getSessionKey" Then
                Reply = Response(0, "Unknown method.", "")
            ElseIf Last("user_name") = UserName AndAlso Last("password") = Password Then
                Reply = Response(1, "OK", Guid.NewGuid.ToString("N"))
            Else
                Reply = Response(0, "Invalid user name or password.", "")
            End If
        End If
        Dim Bytes() As Byte = Encoding.UTF8.GetBytes(Reply)
        Context.Response.ContentType = "text/xml; charset=utf-8"
        Context.Response.ContentLength64 = Bytes.Length
        Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        Context.Response.Close()
    End Sub

    Private Shared Function Response(ByVal Code As Integer, ByVal Message As String, ByVal Content As String) As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><response xmlns=""http://api.telnotor.com/1.1/""><code>" & Code & "</code><message>" & Message & "</message><content>" & Content & "</content></response>"
    End Function
End Class

Module Program
    Sub Main(ByVal Args() As String)
        Dim StandIn As New Server(CInt(Args(0)), Args(1), Args(2))
        StandIn.Start()
        Console.WriteLine("TelnoTor stand-in at " & StandIn.Url & ", uploads kept in " & StandIn.Folder)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
