' Stands in for the statistics service's account-creation address (http://<host>/cgi-bin/create), which part 001's
' FormGetSerialNumber calls and which cannot be had. It keeps the accounts in memory and answers in the service's form:
' "estat_status=ok&estat_serial=<12 characters>" for a new account, "estat_status=nok&estat_msg=<escaped message>" when
' the login is taken or a parameter is malformed. Part 001 is pointed at it by ESTAT_HOST=<the host printed here>.
' Alone: EStatServer.exe [port] (a free port when none is given); Enter stops it.
Imports System.Collections.Generic
Imports System.Net
Imports System.Text.RegularExpressions

Public Class Server
    Private ReadOnly m_listener As New HttpListener()
    Private ReadOnly m_accounts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) ' login -> serial
    Private ReadOnly m_rnd As New Random()
    Public ReadOnly Host As String

    Public Sub New(Optional ByVal port As Integer = 0)
        If port = 0 Then
            Dim t As New Sockets.TcpListener(IPAddress.Loopback, 0)
            t.Start() : port = CType(t.LocalEndpoint, IPEndPoint).Port : t.Stop()
        End If
        Host = "127.0.0.1:" & port
        m_listener.Prefixes.Add("http://" & Host & "/")
    End Sub

    Public Sub Start()
        m_listener.Start()
        m_listener.BeginGetContext(AddressOf OnRequest, Nothing)
    End Sub

    Public Sub [Stop]()
        m_listener.Close()
    End Sub

    Private Sub OnRequest(ByVal ar As IAsyncResult)
        Dim ctx As HttpListenerContext
        Try
            ctx = m_listener.EndGetContext(ar)
            m_listener.BeginGetContext(AddressOf OnRequest, Nothing)
        Catch ex As Exception ' stopped
            Return
        End Try
        Dim body As String = ""
        If ctx.Request.Url.AbsolutePath = "/cgi-bin/create" Then body = Create(ctx.Request.QueryString) Else ctx.Response.StatusCode = 404
        Dim b() As Byte = Text.Encoding.UTF8.GetBytes(body)
        ctx.Response.ContentType = "text/plain"
        ctx.Response.ContentLength64 = b.Length
        ctx.Response.OutputStream.Write(b, 0, b.Length)
        ctx.Response.Close()
    End Sub

    ' The service's rules: a login of 3 to 20 letters, digits or "_" starting with a letter, a password of 4 to 20
    ' characters without spaces, an http(s) address and an e-mail address; one account per login.
    Private Function Create(ByVal q As Specialized.NameValueCollection) As String
        Dim login As String = If(q("estat_login"), ""), url As String = If(q("estat_url"), "")
        Dim u As Uri = Nothing
        If Not Regex.IsMatch(login, "^[A-Za-z][A-Za-z0-9_]{2,19}$") Then Return Nok("Wrong format for parameter login")
        If Not Regex.IsMatch(If(q("estat_passwd"), ""), "^\S{4,20}$") Then Return Nok("Wrong format for parameter passwd")
        If Not Uri.TryCreate(url, UriKind.Absolute, u) OrElse (u.Scheme <> "http" AndAlso u.Scheme <> "https") Then Return Nok("Wrong format for parameter url")
        If Not Regex.IsMatch(If(q("estat_email"), ""), "^[^@\s]+@[^@\s]+\.[^@\s]+$") Then Return Nok("Wrong format for parameter email")
        SyncLock m_accounts
            If m_accounts.ContainsKey(login) Then Return Nok("Login already in use")
            Dim serial As String
            Do
                serial = ""
                For i As Integer = 1 To 12 : serial &= "ABCDEFGHJKLMNPQRSTUVWXYZ23456789"(m_rnd.Next(32)) : Next
            Loop While m_accounts.ContainsValue(serial)
            m_accounts.Add(login, serial)
            Return "estat_status=ok&estat_serial=" & serial
        End SyncLock
    End Function

    Private Shared Function Nok(ByVal msg As String) As String
        Return "estat_status=nok&estat_msg=" & Uri.EscapeDataString(msg)
    End Function
End Class

Module Program
    Sub Main(ByVal args() As String)
        Dim s As New Server(If(args.Length > 0, CInt(args(0)), 0))
        s.Start()
        Console.WriteLine(s.Host)
        Console.ReadLine()
        s.Stop()
    End Sub
End Module
