' Stand-in for the partner's e-file site (a sign-in service that is not part of this product).
' It listens on 127.0.0.1 at the port of its setting "Port" and answers the calls of the tax
' software's WebApiCall from the accounts registered with it while it runs:
'   POST /api/token           ClientId, Secret, Scope, Site   -> a new token
'   GET  /api/users/verify    site, email, productKey         -> ValidUser, ValidUserNoPass or InValidUser
'   POST /api/users           (Bearer token) site, email, productKey, password, name1, name2, company -> true or false
' It judges no product key.
Imports System.Collections.Concurrent
Imports System.Collections.Specialized
Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Text

Public Class Server
    Private ReadOnly _listener As New HttpListener
    Private ReadOnly _accounts As New ConcurrentDictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _tokens As New ConcurrentDictionary(Of String, Boolean)

    Public Sub New(port As Integer)
        _listener.Prefixes.Add($"http://127.0.0.1:{port}/")
    End Sub

    Public Sub Start()
        _listener.Start()
        _listener.BeginGetContext(AddressOf OnRequest, Nothing)
    End Sub

    Public Sub [Stop]()
        _listener.Close()
    End Sub

    ''' <summary>
    ''' The fields of a form-urlencoded body. (System.Web's parser is not used: loading it under
    ''' Mono replaces the process's configuration with a web one.)
    ''' </summary>
    Private Shared Function ParseForm(body As String) As NameValueCollection
        Dim form As New NameValueCollection
        For Each pair As String In body.Split({"&"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts As String() = pair.Split({"="c}, 2)
            form(Uri.UnescapeDataString(parts(0).Replace("+", " "))) = Uri.UnescapeDataString(If(parts.Length > 1, parts(1), "").Replace("+", " "))
        Next
        Return form
    End Function

    Private Sub OnRequest(result As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = _listener.EndGetContext(result)
            _listener.BeginGetContext(AddressOf OnRequest, Nothing)
        Catch ex As Exception When TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is HttpListenerException
            Return
        End Try
        Dim form As NameValueCollection
        Using reader As New StreamReader(context.Request.InputStream)
            form = ParseForm(reader.ReadToEnd())
        End Using
        Dim query As NameValueCollection = context.Request.QueryString
        Dim answer As String = ""
        context.Response.StatusCode = 200
        Select Case context.Request.HttpMethod & " " & context.Request.Url.AbsolutePath
            Case "POST /api/token"
                If String.IsNullOrEmpty(form("ClientId")) Then
                    context.Response.StatusCode = 401
                Else
                    answer = Guid.NewGuid().ToString("N")
                    _tokens(answer) = True
                End If
            Case "GET /api/users/verify"
                Dim password As String = Nothing
                If Not _accounts.TryGetValue(If(query("email"), ""), password) Then
                    answer = "InValidUser"
                ElseIf String.IsNullOrEmpty(password) Then
                    answer = "ValidUserNoPass"
                Else
                    answer = "ValidUser"
                End If
            Case "POST /api/users"
                Dim token As String = If(context.Request.Headers("Authorization"), "").Replace("Bearer ", "")
                Dim email As String = form("email")
                answer = If(_tokens.ContainsKey(token) AndAlso Not String.IsNullOrWhiteSpace(email) AndAlso _accounts.TryAdd(email, If(form("password"), "")), "true", "false")
            Case Else
                context.Response.StatusCode = 404
        End Select
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(answer)
        context.Response.ContentType = "text/plain"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub
End Class

Public Module Program
    Public Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), CInt(ConfigurationManager.AppSettings("Port")))
        Dim site As New Server(port)
        site.Start()
        Console.WriteLine($"E-file site stand-in on http://127.0.0.1:{port}/ (Ctrl+C to stop)")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
