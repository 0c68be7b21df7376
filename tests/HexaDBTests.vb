Imports System.Reflection
Imports System.Threading.Tasks
Imports JalvaVio.WellaTro

''' <summary>
''' Checks HexaDB's two log writers and that its HTTP calls hand back their connection.
''' </summary>
Public Class HexaDBTests

    <Fact>
    Public Sub LogsAppendOneCommaSeparatedLineACall()
        ' GetTempFileName creates an empty file, so the file holds only what the log calls append.
        Dim file As String = Path.GetTempFileName()
        Dim stamp As Date = New Date(2026, 12, 16, 9, 30, 0)
        Dim entry As New LookupClass.LOG_FILE With {.Log_Path = file, .DateTime = stamp, .Visitor_IP = "10.0.0.7",
                                                    .Log_Module = "Search", .Err_Msg = "no row", .Search_Param = "zip=90210"}
        Dim db As New HexaDB
        Try
            db.errLog(entry)
            db.HistoryLog(entry)
            entry.Err_Msg = "second"
            ' A third call after changing the message must add a third line, so the logs append in
            ' call order and never overwrite.
            db.errLog(entry)
            Assert.Equal({CStr(stamp) & ",10.0.0.7,Search,no row",
                          CStr(stamp) & ",10.0.0.7,zip=90210",
                          CStr(stamp) & ",10.0.0.7,Search,second"}, IO.File.ReadAllLines(file))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>
    ''' With one connection allowed to a keep-alive server, each call must hand it back, after an
    ''' error status too, or the next call waits for it.
    ''' </summary>
    <Fact>
    Public Sub PostAndGetReleaseTheConnection()
        ' A free port keeps the HttpListener prefix from clashing with anything already listening.
        Dim url As String = "http://127.0.0.1:" & FreeLicenseTests.FreePort() & "/"
        Dim server As New HttpListener
        server.Prefixes.Add(url)
        server.Start()
        Task.Run(Sub()
                     Do
                         Dim context As HttpListenerContext = server.GetContext()
                         ' A 500 status makes the client calls throw, which the failing assertions
                         ' expect.
                         If context.Request.Url.AbsolutePath = "/fail" Then context.Response.StatusCode = 500
                         context.Response.Close(Text.Encoding.ASCII.GetBytes("OK"), False)
                     Loop
                 End Sub)
        ' With one connection allowed, a response the client never closes holds that connection,
        ' and the next call blocks.
        ServicePointManager.FindServicePoint(New Uri(url)).ConnectionLimit = 1
        Dim db As New HexaDB
        ' httpGET is private, so it is invoked through reflection, and its WebException arrives
        ' wrapped in TargetInvocationException.
        Dim httpGET As MethodInfo = GetType(HexaDB).GetMethod("httpGET", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim calls As Task = Task.Run(Sub()
                                         Assert.Equal("OK", db.httpPOST(url & "ok", "a=1", New CookieContainer))
                                         Assert.Throws(Of WebException)(Function() db.httpPOST(url & "fail", "a=1", New CookieContainer))
                                         Assert.Equal("OK", httpGET.Invoke(db, {url & "ok", New CookieContainer}))
                                         Assert.Throws(Of TargetInvocationException)(Function() httpGET.Invoke(db, {url & "fail", New CookieContainer}))
                                         ' A good call after both failures proves the failed calls
                                         ' gave the connection back too.
                                         Assert.Equal("OK", db.httpPOST(url & "ok", "a=1", New CookieContainer))
                                     End Sub)
        Try
            ' The calls run on their own task, so a blocked call ends the test after ten seconds
            ' instead of hanging it.
            Assert.True(calls.Wait(10000), "a call waited for a connection")
        Finally
            server.Close()
        End Try
    End Sub

End Class
