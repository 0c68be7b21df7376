' Stand-in for the SymeZa registration server (http://www.symeza.example/remoteregister.aspx)
' and for the web that Global.IsConnectionAvailable asks for. It is reached as an HTTP proxy
' (http_proxy=http://127.0.0.1:8765), listens on 127.0.0.1 only and sends nothing on.
' It makes and sends no licence key.
Public Module RegServer

    Public Const DefaultPort As Integer = 8765

    Private ReadOnly Registered As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' The fields of the last registration form received.
    ''' </summary>
    Public LastForm As Dictionary(Of String, String)

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), DefaultPort)
        Start(port)
        Console.WriteLine("Registration stand-in listening on 127.0.0.1:" & port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Listens on 127.0.0.1 at the port (0 takes a free one) until the returned listener is
    ''' stopped.
    ''' </summary>
    Public Function Start(ByVal port As Integer) As TcpListener
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim worker As New Thread(Sub() Serve(listener))
        worker.IsBackground = True
        worker.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal listener As TcpListener)
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Exit Sub
            End Try
            Using client
                Try
                    Answer(client.GetStream())
                Catch ex As Exception
                End Try
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' Reads one request. A POST to remoteregister.aspx is a registration; any other request
    ''' answers OK, as a web site that is up would.
    ''' </summary>
    Private Sub Answer(ByVal stream As NetworkStream)
        Dim request() As String = ReadLine(stream).Split(" "c)
        Dim length As Integer = 0
        Dim line As String = ReadLine(stream)
        Do While line <> ""
            Dim colon As Integer = line.IndexOf(":"c)
            Dim name As String = line.Substring(0, colon).Trim().ToLowerInvariant()
            Dim value As String = line.Substring(colon + 1).Trim()
            If name = "content-length" Then length = CInt(value)
            If name = "expect" AndAlso value.ToLowerInvariant() = "100-continue" Then
                Send(stream, Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf))
            End If
            line = ReadLine(stream)
        Loop

        Dim body(length - 1) As Byte
        Dim got As Integer = 0
        Do While got < length
            Dim n As Integer = stream.Read(body, got, length - got)
            If n = 0 Then Exit Do
            got += n
        Loop

        Dim reply As String = "OK"
        If request(0) = "POST" AndAlso request(1).EndsWith("/remoteregister.aspx", StringComparison.OrdinalIgnoreCase) Then
            reply = Register(ParseForm(Encoding.UTF8.GetString(body, 0, got)))
        End If
        Dim content() As Byte = Encoding.UTF8.GetBytes(reply)
        Send(stream, Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf &
            "Content-Type: text/plain; charset=utf-8" & vbCrLf &
            "Content-Length: " & content.Length & vbCrLf &
            "Connection: close" & vbCrLf & vbCrLf))
        Send(stream, content)
    End Sub

    ''' <summary>
    ''' FAILED without an email, password or name; USEREXIST for an email (any case) registered
    ''' since the start; else the email is recorded and the answer is SUCCESS.
    ''' </summary>
    Private Function Register(ByVal form As Dictionary(Of String, String)) As String
        SyncLock Registered
            LastForm = form
            For Each key As String In {"email", "pass", "name"}
                If Not form.ContainsKey(key) OrElse form(key) = "" Then Return "FAILED"
            Next
            If Not Registered.Add(form("email")) Then Return "USEREXIST"
            Console.WriteLine("Registered " & form("email"))
            Return "SUCCESS"
        End SyncLock
    End Function

    Private Function ParseForm(ByVal body As String) As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each pair As String In body.Split("&"c)
            If pair = "" Then Continue For
            Dim parts() As String = pair.Split(New Char() {"="c}, 2)
            form(Decode(parts(0))) = If(parts.Length > 1, Decode(parts(1)), "")
        Next
        Return form
    End Function

    Private Function Decode(ByVal text As String) As String
        Return Uri.UnescapeDataString(text.Replace("+", " "))
    End Function

    Private Function ReadLine(ByVal stream As NetworkStream) As String
        Dim bytes As New List(Of Byte)
        Do
            Dim b As Integer = stream.ReadByte()
            If b < 0 OrElse b = 10 Then Exit Do
            If b <> 13 Then bytes.Add(CByte(b))
        Loop
        Return Encoding.UTF8.GetString(bytes.ToArray())
    End Function

    Private Sub Send(ByVal stream As NetworkStream, ByVal bytes() As Byte)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

End Module
