' Stand-in for Mono's xsp4 web server. Debian's mono-xsp4 4.2 refers to the TLS classes that
' Mono 6.8's Mono.Security no longer has, so it stops before it serves anything. This host does the
' same plain job over HTTP: it runs web/ as an ASP.NET application through System.Web's own
' hosting (ApplicationHost and HttpRuntime) and hands it each request that HttpListener receives.
' Usage: mono web/bin/WebHost.exe --root web --port 8080
Public Module Host

    Public Sub Main(ByVal args As String())
        Dim root As String = Path.GetFullPath(args(Array.IndexOf(args, "--root") + 1))
        Dim port As String = args(Array.IndexOf(args, "--port") + 1)
        Dim application As ApplicationDomainHost = CType(ApplicationHost.CreateApplicationHost(GetType(ApplicationDomainHost), "/", root), ApplicationDomainHost)
        Dim listener As New Net.HttpListener()
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Console.WriteLine("Serving " & root & " on http://localhost:" & port & "/")
        Do
            Dim context As Net.HttpListenerContext = listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(application, context))
        Loop
    End Sub

    Private Sub Serve(ByVal application As ApplicationDomainHost, ByVal context As Net.HttpListenerContext)
        Dim request As Net.HttpListenerRequest = context.Request
        Dim body As New MemoryStream()
        request.InputStream.CopyTo(body)
        Dim headers As New List(Of String)
        For Each name As String In request.Headers.AllKeys
            headers.Add(name)
            headers.Add(request.Headers(name))
        Next
        Dim result As Object() = application.Process(request.HttpMethod, request.Url.AbsolutePath.TrimStart("/"c), request.Url.Query.TrimStart("?"c), headers.ToArray(), body.ToArray())
        Dim response As Net.HttpListenerResponse = context.Response
        response.StatusCode = CInt(result(0))
        Dim responseHeaders As String() = CType(result(1), String())
        For i As Integer = 0 To responseHeaders.Length - 1 Step 2
            Select Case responseHeaders(i).ToLowerInvariant()
                Case "content-type"
                    response.ContentType = responseHeaders(i + 1)
                Case "content-length", "transfer-encoding", "connection", "keep-alive"
                Case Else
                    response.AppendHeader(responseHeaders(i), responseHeaders(i + 1))
            End Select
        Next
        Dim content As Byte() = CType(result(2), Byte())
        response.OutputStream.Write(content, 0, content.Length)
        response.Close()
    End Sub

End Module

''' <summary>Lives in the application's domain and runs one request at a time through HttpRuntime.</summary>
Public Class ApplicationDomainHost
    Inherits MarshalByRefObject

    Public Function Process(ByVal verb As String, ByVal page As String, ByVal query As String, ByVal headers As String(), ByVal body As Byte()) As Object()
        Dim request As New ListenerWorkerRequest(page, query, verb, headers, body)
        HttpRuntime.ProcessRequest(request)
        request.Done.WaitOne()
        Return New Object() {request.Status, request.ResponseHeaders.ToArray(), request.Output.ToArray()}
    End Function

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function
End Class

Friend Class ListenerWorkerRequest
    Inherits SimpleWorkerRequest

    Private ReadOnly _path As String
    Private ReadOnly _query As String
    Private ReadOnly _verb As String
    Private ReadOnly _headers As New Specialized.NameValueCollection()
    Private ReadOnly _body As Byte()
    Public Status As Integer = 200
    Public ReadOnly ResponseHeaders As New List(Of String)
    Public ReadOnly Output As New MemoryStream()
    Public ReadOnly Done As New Threading.ManualResetEvent(False)

    Public Sub New(ByVal page As String, ByVal query As String, ByVal verb As String, ByVal headers As String(), ByVal body As Byte())
        MyBase.New(page, query, TextWriter.Null)
        _path = "/" & page
        _query = query
        _verb = verb
        For i As Integer = 0 To headers.Length - 1 Step 2
            _headers(headers(i)) = headers(i + 1)
        Next
        _body = body
    End Sub

    Public Overrides Function GetUriPath() As String
        Return _path
    End Function

    Public Overrides Function GetFilePath() As String
        Return _path
    End Function

    Public Overrides Function GetPathInfo() As String
        Return ""
    End Function

    Public Overrides Function GetFilePathTranslated() As String
        Return HostingEnvironment.MapPath(_path)
    End Function

    Public Overrides Function GetRawUrl() As String
        Return If(_query = "", _path, _path & "?" & _query)
    End Function

    Public Overrides Function GetHttpVerbName() As String
        Return _verb
    End Function

    Public Overrides Function GetKnownRequestHeader(ByVal index As Integer) As String
        Return _headers(GetKnownRequestHeaderName(index))
    End Function

    Public Overrides Function GetUnknownRequestHeader(ByVal name As String) As String
        Return _headers(name)
    End Function

    Public Overrides Function GetPreloadedEntityBody() As Byte()
        Return _body
    End Function

    Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
        Return True
    End Function

    Public Overrides Sub SendStatus(ByVal statusCode As Integer, ByVal statusDescription As String)
        Status = statusCode
    End Sub

    Public Overrides Sub SendKnownResponseHeader(ByVal index As Integer, ByVal value As String)
        SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value)
    End Sub

    Public Overrides Sub SendUnknownResponseHeader(ByVal name As String, ByVal value As String)
        ResponseHeaders.Add(name)
        ResponseHeaders.Add(value)
    End Sub

    Public Overrides Sub SendResponseFromMemory(ByVal data As Byte(), ByVal length As Integer)
        Output.Write(data, 0, length)
    End Sub

    Public Overrides Sub SendResponseFromMemory(ByVal data As IntPtr, ByVal length As Integer)
        Dim bytes(length - 1) As Byte
        Runtime.InteropServices.Marshal.Copy(data, bytes, 0, length)
        Output.Write(bytes, 0, length)
    End Sub

    Public Overrides Sub SendResponseFromFile(ByVal filename As String, ByVal offset As Long, ByVal length As Long)
        Dim bytes As Byte() = File.ReadAllBytes(filename)
        Output.Write(bytes, CInt(offset), CInt(If(length < 0, bytes.Length - offset, length)))
    End Sub

    Public Overrides Sub EndOfRequest()
        Done.Set()
    End Sub
End Class
