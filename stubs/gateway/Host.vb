' Stands in for the SMS gateway's web server: a console host that serves Service.asmx on
' http://127.0.0.1:<port>/ by handing each request to ASP.NET's HttpRuntime in-process.
' Usage: gateway.exe [port (default 8731)] [accounts file (default accounts.txt beside the exe)]

Module Program
    Sub Main(ByVal args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 8731)
        Dim exe = Reflection.Assembly.GetExecutingAssembly().Location
        Dim dir = IO.Path.GetDirectoryName(exe)
        Dim accounts = IO.Path.GetFullPath(If(args.Length > 1, args(1), IO.Path.Combine(dir, "accounts.txt")))
        ' ASP.NET's domain loads the host, and finds Service, in the site's bin folder (among its dlls).
        Dim site = IO.Path.Combine(dir, "site")
        Dim copy = IO.Path.Combine(site, "bin", "gateway.dll")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(copy))
        If Not IO.File.Exists(copy) OrElse IO.File.GetLastWriteTimeUtc(copy) <> IO.File.GetLastWriteTimeUtc(exe) Then
            IO.File.Copy(exe, copy, True)
            IO.File.SetLastWriteTimeUtc(copy, IO.File.GetLastWriteTimeUtc(exe))
        End If
        IO.File.WriteAllText(IO.Path.Combine(site, "Service.asmx"), "<%@ WebService Class=""Gateway.Service"" %>")
        Dim host = CType(ApplicationHost.CreateApplicationHost(GetType(AspHost), "/", site), AspHost)
        host.Listen(port, accounts)
    End Sub
End Module

Public Class AspHost
    Inherits MarshalByRefObject

    ''' <summary>Serves one request at a time, so Store needs no locks.</summary>
    Public Sub Listen(ByVal port As Integer, ByVal accountsFile As String)
        Store.Load(accountsFile)
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("Gateway stand-in on http://127.0.0.1:" & port & "/Service.asmx")
        Do
            Dim request As New ListenerWorkerRequest(listener.GetContext())
            HttpRuntime.ProcessRequest(request)
            request.Done.WaitOne()
        Loop
    End Sub

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function
End Class

''' <summary>One HttpListener request as ASP.NET sees it: verb, headers and the whole body in,
''' status, headers and body out.</summary>
Friend Class ListenerWorkerRequest
    Inherits SimpleWorkerRequest

    Private ReadOnly context As HttpListenerContext
    Private ReadOnly body As Byte()
    Private ReadOnly output As New IO.MemoryStream
    Public ReadOnly Done As New Threading.ManualResetEvent(False)

    Public Sub New(ByVal context As HttpListenerContext)
        MyBase.New(context.Request.Url.AbsolutePath.TrimStart("/"c), context.Request.Url.Query.TrimStart("?"c), IO.TextWriter.Null)
        Me.context = context
        Dim buffer As New IO.MemoryStream
        context.Request.InputStream.CopyTo(buffer)
        body = buffer.ToArray()
    End Sub

    Public Overrides Function GetHttpVerbName() As String
        Return context.Request.HttpMethod
    End Function

    Public Overrides Function GetKnownRequestHeader(ByVal index As Integer) As String
        Return context.Request.Headers(GetKnownRequestHeaderName(index))
    End Function

    Public Overrides Function GetUnknownRequestHeader(ByVal name As String) As String
        Return context.Request.Headers(name)
    End Function

    Public Overrides Function GetUnknownRequestHeaders() As String()()
        Return context.Request.Headers.AllKeys.Where(Function(k) GetKnownRequestHeaderIndex(k) < 0).Select(Function(k) New String() {k, context.Request.Headers(k)}).ToArray()
    End Function

    Public Overrides Function GetPreloadedEntityBody() As Byte()
        Return body
    End Function

    Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
        Return True
    End Function

    Public Overrides Function GetTotalEntityBodyLength() As Integer
        Return body.Length
    End Function

    Public Overrides Function ReadEntityBody(ByVal buffer As Byte(), ByVal size As Integer) As Integer
        Return 0
    End Function

    Public Overrides Function GetLocalPort() As Integer
        Return context.Request.LocalEndPoint.Port
    End Function

    ''' <summary>
    ''' The status description is ignored, so HttpListener answers with its default reason phrase
    ''' for the code rather than any custom one ASP.NET passes.
    ''' </summary>
    Public Overrides Sub SendStatus(ByVal statusCode As Integer, ByVal statusDescription As String)
        context.Response.StatusCode = statusCode
    End Sub

    Public Overrides Sub SendKnownResponseHeader(ByVal index As Integer, ByVal value As String)
        SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value)
    End Sub

    Public Overrides Sub SendUnknownResponseHeader(ByVal name As String, ByVal value As String)
        Select Case name.ToLowerInvariant()
            Case "content-type"
                context.Response.ContentType = value
            ' These headers are dropped, not forwarded: Content-Length comes from ContentLength64
            ' in EndOfRequest, and HttpListener manages the others itself.
            Case "content-length", "transfer-encoding", "connection", "server", "keep-alive", "date"
            Case Else
                context.Response.Headers(name) = value
        End Select
    End Sub

    Public Overrides Sub SendResponseFromMemory(ByVal data As Byte(), ByVal length As Integer)
        output.Write(data, 0, length)
    End Sub

    ''' <summary>
    ''' Flushing does nothing, so no part of the response reaches the client until EndOfRequest
    ''' writes the whole buffer, unlike a server that streams on flush.
    ''' </summary>
    Public Overrides Sub FlushResponse(ByVal finalFlush As Boolean)
    End Sub

    Public Overrides Sub EndOfRequest()
        context.Response.ContentLength64 = output.Length
        output.WriteTo(context.Response.OutputStream)
        context.Response.Close()
        Done.Set()
    End Sub
End Class
