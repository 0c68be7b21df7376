' Sends form-encoded HTTP POST and plain GET requests and returns each response body as text, and
' appends comma-separated lines to log files. WorldPayLog fills a LookupClass.LOG_FILE with the
' message, the current time and the fixed module name, then passes it to errLog to be written.
' HistoryLog writes a line in the same way, but records Search_Param instead of the module and
' message. Every log file path is strLogPath followed directly by the record's Log_Path.
Imports System.Net
Imports System.IO
Imports System.Text
Namespace WellaTro
Public Class HexaDB
    Dim blnWorldPayTestMode As Boolean = True
    Dim strWorldPayCallBack As String = ""

    ''' <summary>
    ''' Nothing is inserted between this prefix and Log_Path, so a folder prefix must end with a
    ''' separator. While it is "", file names resolve against the process's current directory.
    ''' </summary>
    Dim strLogPath As String = ""

#Region " HTTP POST and GET Function "
    ''' <summary>
    ''' The return type is not declared, so the body comes back as Object holding the response
    ''' string. Passing the same CookieContainer to later calls carries cookies from one response to
    ''' the next request.
    ''' </summary>
    Function httpPOST(ByVal URL As String, ByVal Params As String, ByVal cookies As CookieContainer)
        Dim req As HttpWebRequest = WebRequest.Create(URL)
        Dim PostData As Byte() = Encoding.UTF8.GetBytes(Params)
        req.Method = "POST"
        req.ContentType = "application/x-www-form-urlencoded"
        ' The length is the UTF-8 byte count, not the character count: "a=é" is 3 characters but 4
        ' bytes.
        req.ContentLength = PostData.Length
        req.CookieContainer = cookies
        ' The body must be written and its stream closed before GetResponse sends the request.
        Using reqStream As Stream = req.GetRequestStream()
            reqStream.Write(PostData, 0, PostData.Length)
        End Using
        Try
            Using objResponse As HttpWebResponse = req.GetResponse(), reader As New StreamReader(objResponse.GetResponseStream())
                Return reader.ReadToEnd()
            End Using
        Catch ex As WebException When ex.Response IsNot Nothing
            ' An error status arrives as a WebException that carries a response. That response is
            ' closed to free the connection, then the original exception is rethrown. Failures
            ' with no response propagate untouched.
            ex.Response.Close()
            Throw
        End Try
    End Function
    Private Function httpGET(ByVal URL As String, ByVal cookies As CookieContainer)
        Dim req As HttpWebRequest = WebRequest.Create(URL)
        req.Method = "GET"
        req.CookieContainer = cookies
        Try
            Using objResponse As HttpWebResponse = req.GetResponse(), reader As New StreamReader(objResponse.GetResponseStream())
                Return reader.ReadToEnd()
            End Using
        Catch ex As WebException When ex.Response IsNot Nothing
            ex.Response.Close()
            Throw
        End Try
    End Function

#End Region

#Region " Log Function "
    'Error Log Function
    Private Sub WorldPayLog(ByVal strParam As String)
        Dim oLogFile As New LookupClass.LOG_FILE
        ' Any exception from errLog is caught and dropped, including one from a missing folder, so
        ' a failed write never reaches the caller.
        Try
            oLogFile.Err_Msg = strParam
            oLogFile.DateTime = Now
            oLogFile.Log_Module = "HexaDB"
            oLogFile.Log_Path = "WorldPayInput.txt"
            Me.errLog(oLogFile)

        Catch ex As Exception

        Finally
            oLogFile = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' This overload is the same as the one above, but the caller chooses the file name instead of
    ''' WorldPayInput.txt.
    ''' </summary>
    Private Sub WorldPayLog(ByVal strParam As String, ByVal strPath As String)
        Dim oLogFile As New LookupClass.LOG_FILE
        Try
            oLogFile.Err_Msg = strParam
            oLogFile.DateTime = Now
            oLogFile.Log_Module = "HexaDB"
            oLogFile.Log_Path = strPath
            Me.errLog(oLogFile)

        Catch ex As Exception

        Finally
            oLogFile = Nothing
        End Try

    End Sub
    Public Sub errLog(ByVal oLogFile As LookupClass.LOG_FILE)
        ' FileMode.Append creates the file if it is absent and always writes at its end.
        Dim fstream As New FileStream(strLogPath & oLogFile.Log_Path, FileMode.Append)
        Dim writer As New StreamWriter(fstream)
        ' WorldPayLog never sets Visitor_IP, so it stays "". A message "bad card" gives
        ' "<time>,,HexaDB,bad card". Fields are not quoted, so a comma in the message adds a
        ' column.
        writer.WriteLine(oLogFile.DateTime & "," & oLogFile.Visitor_IP & "," & oLogFile.Log_Module & "," & oLogFile.Err_Msg)
        ' Closing the writer first flushes its buffered text into the stream.
        writer.Close()
        fstream.Close()
    End Sub
    Public Sub HistoryLog(ByVal oLogFile As LookupClass.LOG_FILE)
        Dim fstream As New FileStream(strLogPath & oLogFile.Log_Path, FileMode.Append)
        Dim writer As New StreamWriter(fstream)
        writer.WriteLine(oLogFile.DateTime & "," & oLogFile.Visitor_IP & "," & oLogFile.Search_Param)
        writer.Close()
        fstream.Close()
    End Sub

#End Region
End Class

Public Class LookupClass
    ''' <summary>
    ''' Each setter converts its Object value to the backing field's type, so a value that cannot
    ''' convert throws when assigned. An unset DateTime stays DateTime.MinValue.
    ''' </summary>
    Public Class LOG_FILE
        Private m_Log_Path As String = ""
        Private m_Date_Time As DateTime
        Private m_Visitor_IP As String = ""
        Private m_Log_Module As String = ""
        Private m_Err_Msg As String = ""
        Private m_Search_Param As String = ""
        Private m_Set_Limit As Boolean

        Public Property Log_Path() As Object
            Get
                Return m_Log_Path
            End Get
            Set(ByVal Value As Object)
                m_Log_Path = Value
            End Set
        End Property

        Public Property DateTime() As Object
            Get
                Return m_Date_Time
            End Get
            Set(ByVal Value As Object)
                m_Date_Time = Value
            End Set
        End Property

        Public Property Visitor_IP() As Object
            Get
                Return m_Visitor_IP
            End Get
            Set(ByVal Value As Object)
                m_Visitor_IP = Value
            End Set
        End Property

        Public Property Log_Module() As Object
            Get
                Return m_Log_Module
            End Get
            Set(ByVal Value As Object)
                m_Log_Module = Value
            End Set
        End Property

        Public Property Err_Msg() As Object
            Get
                Return m_Err_Msg
            End Get
            Set(ByVal Value As Object)
                m_Err_Msg = Value
            End Set
        End Property

        Public Property Search_Param() As Object
            Get
                Return m_Search_Param
            End Get
            Set(ByVal Value As Object)
                m_Search_Param = Value
            End Set
        End Property

        Public Property Set_Limit() As Object
            Get
                Return m_Set_Limit
            End Get
            Set(ByVal Value As Object)
                m_Set_Limit = Value
            End Set
        End Property

    End Class
End Class
End Namespace
