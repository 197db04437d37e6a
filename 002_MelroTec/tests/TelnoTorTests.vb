''' <summary>
''' One stand-in of the sign-in service for all tests, on a free port; it knows the user "ann" with
''' the password "secret".
''' </summary>
Public Module StandIn
    ''' <summary>
    ''' One server is shared by all tests, and it is started when the module is first used.
    ''' </summary>
    Public ReadOnly Server As TelnoTorStandIn.Server = NewServer()

    Private Function NewServer() As TelnoTorStandIn.Server
        ' Port 0 makes the system choose a free port. The probe is stopped after reading that port
        ' so the server's HttpListener can bind to it.
        Dim Probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Probe.Start()
        NewServer = New TelnoTorStandIn.Server(CType(Probe.LocalEndpoint, Net.IPEndPoint).Port, "ann", "secret")
        Probe.Stop()
        NewServer.Start()
    End Function

    Public Function Login(ByVal UserName As String, ByVal Password As String) As TelnoTorRestClient.Param()
        Return {New TelnoTorRestClient.Param("user_name", UserName), New TelnoTorRestClient.Param("password", Password)}
    End Function
End Module

Public Class TelnoTorTests
    <Fact>
    Public Sub CallMethodReadsCodeMessageAndContentOfTheReply()
        Dim c As New TelnoTorRestClient With {.Url = Server.Url}
        c.CallMethod("auth.getSessionKey", Login("ann", "secret"))
        Assert.True(c.IsOK)
        ' Status 1 with the message "OK" marks success, and the content is the 32-character
        ' session key.
        Assert.Equal(1, c.Status)
        Assert.Equal("OK", c.Message)
        Assert.Equal(32, c.Content.Length)
        c.Method = "POST"
        c.CallMethod("auth.getSessionKey", Login("ann", "wrong"))
        Assert.Equal(0, c.Status)
        Assert.Equal("Invalid user name or password.", c.Message)
        ' A refused login returns no content, so the response table has no columns.
        Assert.Equal(0, c.LastResponseTable.Columns.Count)
        ' A failed call leaves no reply behind to be read as this one's.
        c.Url = Server.Url.Replace("/rest", "/none")
        c.CallMethod("auth.getSessionKey", Login("ann", "secret"))
        Assert.False(c.IsOK)
        Assert.Equal(-10, c.Status)
    End Sub

    <Fact>
    Public Sub UploadFileSendsTheFileAndReadsTheItemOfTheReply()
        Dim m As Meet = NewMeet()
        m.Close()
        Dim c As New TelnoTorRestClient With {.Url = Server.Url}
        c.UploadFile("media.upload", m.FileName)
        Dim Item As DataRow = c.LastResponseTable.Rows(0)
        ' The name returned has no folder part, and the size is the file's length in bytes.
        Assert.Equal(Path.GetFileName(m.FileName), Item("name"))
        Assert.Equal(New FileInfo(m.FileName).Length.ToString, Item("size"))
    End Sub
End Class
