' Stand-in for the partner's e-file site (a sign-in service that is not part of this product).
' It listens on 127.0.0.1 at the port of its setting "Port". The site is where the product key is
' judged, and this stand-in holds no list of active keys: it answers every verify with
' InactivePartnerProductKey, whatever the key, so it issues no token and registers no account.
'   GET  /api/users/verify    site, email, productKey         -> InactivePartnerProductKey
Imports System.Configuration
Imports System.Net
Imports System.Text

Public Class Server
    Private ReadOnly _listener As New HttpListener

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

    Private Sub OnRequest(result As IAsyncResult)
        Dim context As HttpListenerContext
        Try
            context = _listener.EndGetContext(result)
            _listener.BeginGetContext(AddressOf OnRequest, Nothing)
        Catch ex As Exception When TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is HttpListenerException
            Return
        End Try
        Dim answer As String = ""
        context.Response.StatusCode = 200
        If context.Request.HttpMethod & " " & context.Request.Url.AbsolutePath = "GET /api/users/verify" Then
            answer = "InactivePartnerProductKey"
        Else
            context.Response.StatusCode = 404
        End If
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
