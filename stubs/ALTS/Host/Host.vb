' Stand-in for the web server (xsp/IIS) of the provincial web service: an HttpListener on 127.0.0.1
' that hands each request to Mono's System.Web running the site folder (bin/, *.asmx, web.config).
' Usage: mono ALTSHost.exe http://127.0.0.1:8099/ <site folder>
Imports System.Net
Imports System.Web
Imports System.Web.Hosting

Module Host
    Dim strSite As String
    Dim objApp As AppHost

    ''' <summary>
    ''' Requests are served one at a time on this thread, so a slow page holds up every other
    ''' request, whereas a real web server handles them side by side.
    ''' </summary>
    Sub Main(ByVal args() As String)
        strSite = Path.GetFullPath(args(1))
        Dim listener As New HttpListener
        listener.Prefixes.Add(args(0))
        listener.Start()
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Serve(ctx)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    Sub Serve(ByVal ctx As HttpListenerContext)
        Dim msBody As New MemoryStream
        ctx.Request.InputStream.CopyTo(msBody)
        Dim strNames As New List(Of String)
        Dim strValues As New List(Of String)
        For Each strName As String In ctx.Request.Headers.AllKeys
            strNames.Add(strName)
            strValues.Add(ctx.Request.Headers(strName))
        Next
        Dim ans As Answer
        Try
            ans = GetApp().Process(ctx.Request.HttpMethod, ctx.Request.Url.AbsolutePath, ctx.Request.Url.Query.TrimStart("?"c), strNames.ToArray(), strValues.ToArray(), msBody.ToArray())
        Catch ex As Exception
            ' The application domain was recycled (bin/ or web.config changed): start a new one.
            objApp = Nothing
            ans = GetApp().Process(ctx.Request.HttpMethod, ctx.Request.Url.AbsolutePath, ctx.Request.Url.Query.TrimStart("?"c), strNames.ToArray(), strValues.ToArray(), msBody.ToArray())
        End Try
        ctx.Response.StatusCode = ans.Status
        For i As Integer = 0 To ans.Names.Count - 1
            If ans.Names(i).ToLower() = "content-type" Then
                ctx.Response.ContentType = ans.Values(i)
            ElseIf ans.Names(i).ToLower() <> "content-length" AndAlso ans.Names(i).ToLower() <> "transfer-encoding" Then
                Try
                    ctx.Response.AddHeader(ans.Names(i), ans.Values(i))
                Catch ex As Exception
                End Try
            End If
        Next
        ctx.Response.ContentLength64 = ans.Body.Length
        ctx.Response.OutputStream.Write(ans.Body, 0, ans.Body.Length)
    End Sub

    Function GetApp() As AppHost
        If objApp Is Nothing Then
            objApp = CType(ApplicationHost.CreateApplicationHost(GetType(AppHost), "/", strSite), AppHost)
        End If
        Return objApp
    End Function
End Module

<Serializable()>
Public Class Answer
    Public Status As Integer = 200
    Public Names As New List(Of String)
    Public Values As New List(Of String)
    Public Body As Byte() = New Byte() {}
End Class

' Lives in the site's application domain and runs one request through System.Web.
Public Class AppHost
    Inherits MarshalByRefObject

    Public Overrides Function InitializeLifetimeService() As Object
        Return Nothing
    End Function

    Public Function Process(ByVal strVerb As String, ByVal strPath As String, ByVal strQuery As String, ByVal strNames() As String, ByVal strValues() As String, ByVal bytBody() As Byte) As Answer
        Dim wr As New WorkerRequest(strPath.TrimStart("/"c), strQuery, strVerb, strNames, strValues, bytBody)
        HttpRuntime.ProcessRequest(wr)
        wr.Done.WaitOne()
        Return wr.Result
    End Function
End Class

Public Class WorkerRequest
    Inherits SimpleWorkerRequest

    Public Done As New Threading.ManualResetEvent(False)
    Public Result As New Answer
    Dim strPage As String
    Dim strVerb As String
    Dim dicHeaders As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Dim bytBody() As Byte
    Dim msOut As New MemoryStream

    Public Sub New(ByVal strPage As String, ByVal strQuery As String, ByVal strVerb As String, ByVal strNames() As String, ByVal strValues() As String, ByVal bytBody() As Byte)
        MyBase.New(strPage, strQuery, TextWriter.Null)
        Me.strPage = strPage
        Me.strVerb = strVerb
        Me.bytBody = bytBody
        For i As Integer = 0 To strNames.Length - 1
            dicHeaders(strNames(i)) = strValues(i)
        Next
    End Sub

    ' The whole path names the file: no path info after the first folder.
    Public Overrides Function GetFilePath() As String
        Return "/" & strPage
    End Function

    Public Overrides Function GetPathInfo() As String
        Return ""
    End Function

    Public Overrides Function GetFilePathTranslated() As String
        Return Path.Combine(HttpRuntime.AppDomainAppPath, strPage)
    End Function

    Public Overrides Function GetHttpVerbName() As String
        Return strVerb
    End Function

    Public Overrides Function GetKnownRequestHeader(ByVal index As Integer) As String
        Return GetUnknownRequestHeader(GetKnownRequestHeaderName(index))
    End Function

    Public Overrides Function GetUnknownRequestHeader(ByVal name As String) As String
        If dicHeaders.ContainsKey(name) Then Return dicHeaders(name)
        Return Nothing
    End Function

    Public Overrides Function GetUnknownRequestHeaders() As String()()
        Dim lstHeaders As New List(Of String())
        For Each kv As KeyValuePair(Of String, String) In dicHeaders
            If GetKnownRequestHeaderIndex(kv.Key) < 0 Then lstHeaders.Add(New String() {kv.Key, kv.Value})
        Next
        Return lstHeaders.ToArray()
    End Function

    Public Overrides Function GetPreloadedEntityBody() As Byte()
        Return bytBody
    End Function

    Public Overrides Function GetPreloadedEntityBodyLength() As Integer
        Return bytBody.Length
    End Function

    Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
        Return True
    End Function

    Public Overrides Function ReadEntityBody(ByVal buffer() As Byte, ByVal size As Integer) As Integer
        Return 0
    End Function

    Public Overrides Sub SendStatus(ByVal statusCode As Integer, ByVal statusDescription As String)
        Result.Status = statusCode
    End Sub

    Public Overrides Sub SendKnownResponseHeader(ByVal index As Integer, ByVal value As String)
        SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value)
    End Sub

    Public Overrides Sub SendUnknownResponseHeader(ByVal name As String, ByVal value As String)
        Result.Names.Add(name)
        Result.Values.Add(value)
    End Sub

    Public Overrides Sub SendResponseFromMemory(ByVal data() As Byte, ByVal length As Integer)
        msOut.Write(data, 0, length)
    End Sub

    ''' <summary>
    ''' Flushing does nothing here, and output is returned only at EndOfRequest, so Response.Flush
    ''' sends nothing early, unlike a real server, which streams flushed output to the client.
    ''' </summary>
    Public Overrides Sub FlushResponse(ByVal finalFlush As Boolean)
    End Sub

    Public Overrides Sub EndOfRequest()
        Result.Body = msOut.ToArray()
        Done.Set()
    End Sub
End Class
