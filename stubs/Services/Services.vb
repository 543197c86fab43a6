' Stand-in for the vendor web services the program calls (the quick_admin scripts on
' service.evvofen.example, www.signin-service.example, www.vendor-counter.example,
' www.videoservice.example and the other vendor hosts) and, with S3.vb, for Amazon S3.
' An HTTP proxy on 127.0.0.1: the program reaches it through http_proxy=http://127.0.0.1:PORT,
' so requests arrive with absolute URLs. State is kept in files in the state folder.
' Run: mono Services.exe PORT STATE_FOLDER
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports System.Web

Module Program
    ' The S3 key pair: the access key id is the one S3Controller.vb sends; gskey.php signs with the secret.
    Public Const AccessKeyId As String = "YOUR_ACCESS_KEY_ID"
    Public Const SecretKey As String = "evvofen-stand-in-secret"
    Public StateDir As String
    Private ReadOnly StateLock As New Object

    Public Class Request
        Public Method, Host, UrlPath, Query, ClientIp As String
        Public Headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public Body As Byte()
    End Class

    Public Class Response
        Public Status As Integer = 200
        Public Reason As String = "OK"
        Public ContentType As String = "text/html"
        Public Headers As New List(Of String)
        Public Body As Byte() = New Byte() {}
    End Class

    Sub Main(args As String())
        Dim port = CInt(args(0))
        StateDir = Path.GetFullPath(args(1))
        Directory.CreateDirectory(Path.Combine(StateDir, "s3", "qdrive"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Services on 127.0.0.1:" & port & ", state in " & StateDir)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    Sub Serve(client As TcpClient)
        Try
            Using client
                Dim ns = client.GetStream()
                ns.ReadTimeout = 30000
                Dim rq = ReadRequest(ns)
                If rq Is Nothing Then Return
                rq.ClientIp = CType(client.Client.RemoteEndPoint, IPEndPoint).Address.ToString()
                Dim rs As Response
                SyncLock StateLock
                    rs = Dispatch(rq)
                End SyncLock
                Console.WriteLine(rq.Method & " http://" & rq.Host & rq.UrlPath & If(rq.Query = "", "", "?" & rq.Query) & " -> " & rs.Status)
                WriteResponse(ns, rq, rs)
            End Using
        Catch ex As Exception
            Console.WriteLine("error: " & ex.Message)
        End Try
    End Sub

    Function ReadLine(s As Stream) As String
        Dim b As New List(Of Byte)
        Do
            Dim c = s.ReadByte()
            If c < 0 AndAlso b.Count = 0 Then Return Nothing
            If c < 0 OrElse c = 10 Then Exit Do
            If c <> 13 Then b.Add(CByte(c))
        Loop
        Return Encoding.UTF8.GetString(b.ToArray())
    End Function

    ' Request line with an absolute URL (proxy form) or a path plus Host header.
    Function ReadRequest(s As Stream) As Request
        Dim line = ReadLine(s)
        If String.IsNullOrEmpty(line) Then Return Nothing
        Dim parts = line.Split(" "c)
        Dim rq As New Request With {.Method = parts(0).ToUpperInvariant()}
        Dim target = parts(1)
        Do
            Dim h = ReadLine(s)
            If String.IsNullOrEmpty(h) Then Exit Do
            Dim i = h.IndexOf(":"c)
            If i > 0 Then rq.Headers(h.Substring(0, i).Trim()) = h.Substring(i + 1).Trim()
        Loop
        rq.Host = If(rq.Headers.ContainsKey("Host"), rq.Headers("Host"), "")
        If target.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Then
            target = target.Substring(7)
            Dim slash = target.IndexOf("/"c)
            rq.Host = If(slash < 0, target, target.Substring(0, slash))
            target = If(slash < 0, "/", target.Substring(slash))
        End If
        rq.Host = rq.Host.Split(":"c)(0).ToLowerInvariant()
        Dim q = target.IndexOf("?"c)
        rq.UrlPath = If(q < 0, target, target.Substring(0, q))
        rq.Query = If(q < 0, "", target.Substring(q + 1))
        If rq.Headers.ContainsKey("Expect") AndAlso rq.Headers("Expect").ToLowerInvariant() = "100-continue" Then
            Dim cont = Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
            s.Write(cont, 0, cont.Length)
        End If
        ' Only a Content-Length body is read, so a chunked request body arrives empty, whereas an
        ' HTTP/1.1 server must accept chunked transfer coding.
        Dim length = If(rq.Headers.ContainsKey("Content-Length"), CInt(rq.Headers("Content-Length")), 0)
        rq.Body = New Byte(length - 1) {}
        Dim got = 0
        While got < length
            Dim n = s.Read(rq.Body, got, length - got)
            If n <= 0 Then Exit While
            got += n
        End While
        Return rq
    End Function

    Sub WriteResponse(s As Stream, rq As Request, rs As Response)
        Dim sb As New StringBuilder()
        sb.Append("HTTP/1.1 " & rs.Status & " " & rs.Reason & vbCrLf)
        sb.Append("Date: " & DateTime.UtcNow.ToString("r") & vbCrLf)
        If rs.Status <> 204 Then
            If rs.ContentType <> "" Then sb.Append("Content-Type: " & rs.ContentType & vbCrLf)
            sb.Append("Content-Length: " & rs.Body.Length & vbCrLf)
        End If
        For Each h In rs.Headers
            sb.Append(h & vbCrLf)
        Next
        ' Each connection serves a single request and is then closed, whereas HTTP/1.1 servers
        ' keep connections open by default.
        sb.Append("Connection: close" & vbCrLf & vbCrLf)
        Dim head = Encoding.ASCII.GetBytes(sb.ToString())
        s.Write(head, 0, head.Length)
        If rq.Method <> "HEAD" AndAlso rs.Status <> 204 Then s.Write(rs.Body, 0, rs.Body.Length)
        s.Flush()
    End Sub

    Function Dispatch(rq As Request) As Response
        If rq.Host = "s3.amazonaws.com" Then Return S3.Handle(rq)
        If rq.UrlPath.StartsWith("/quick_admin/") Then
            Dim p = HttpUtility.ParseQueryString(rq.Query)
            Select Case rq.UrlPath.Substring("/quick_admin/".Length)
                Case "getip.php"
                    Return Answer(rq.ClientIp)
                Case "licence.php"
                    ' The licence server always refuses.
                    Return Answer("0,0,0")
                Case "MAJIP.php"
                    If Account(p("id")) Is Nothing Then Return Answer("0")
                    SetValue("majip.txt", p("id"), p("ip") & "," & p("port") & "," & rq.ClientIp)
                    Return Answer("1")
                Case "setstorage.php"
                    ' The callers send storage=<n>; and test that the reply starts with n.
                    Dim storage = If(p("storage"), "").TrimEnd(";"c)
                    If Account(p("id")) Is Nothing OrElse storage = "" Then Return Answer("-1")
                    SetValue("storage.txt", p("id"), storage)
                    Return Answer(storage)
                Case "seturl.php"
                    If Account(p("id")) Is Nothing OrElse String.IsNullOrEmpty(p("url")) Then Return Answer("0")
                    SetValue("urls.txt", p("id"), p("url"))
                    Return Answer("1")
                Case "firstUse.php"
                    Dim a = Accounts().FirstOrDefault(Function(x) String.Equals(x(0), p("login"), StringComparison.OrdinalIgnoreCase))
                    If a Is Nothing Then Return Answer("4")
                    If a(1) <> p("passwd") Then Return Answer("5")
                    Return Answer(a(2))
                Case "getclientinfo.php"
                    ' SignIn.vb cuts the last character of the reply.
                    Dim a = Account(p("id"))
                    If a Is Nothing Then Return Answer("")
                    Return Answer(a(3) & "," & a(4) & "," & a(5) & vbLf)
                Case "mailCounter.php"
                    ' Kept per account: mails sent, recipients (count) in all.
                    If Account(p("id")) Is Nothing Then Return Answer("0")
                    Dim old = If(GetValue("mailcount.txt", p("id")), "0,0").Split(","c)
                    Dim mails = CLng(old(0)) + 1
                    SetValue("mailcount.txt", p("id"), mails & "," & (CLng(old(1)) + CLng(Val(p("count")))))
                    Return Answer(mails.ToString())
                Case "gskey.php"
                    Return Answer(Sign(If(p("data"), "")))
            End Select
        End If
        Return New Response With {.Status = 404, .Reason = "Not Found", .Body = Encoding.UTF8.GetBytes("Not Found")}
    End Function

    Function Answer(text As String) As Response
        Return New Response With {.Body = Encoding.UTF8.GetBytes(text)}
    End Function

    ' S3 signature version 2: Base64 of HMAC-SHA1 of the string to sign with the secret.
    Function Sign(stringToSign As String) As String
        Using h As New HMACSHA1(Encoding.UTF8.GetBytes(SecretKey))
            Return Convert.ToBase64String(h.ComputeHash(Encoding.UTF8.GetBytes(stringToSign)))
        End Using
    End Function

    ' accounts.txt beside the program: e-mail,key,id,first,last,company
    Function Accounts() As List(Of String())
        Return File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "accounts.txt")) _
            .Where(Function(l) l.Trim() <> "" AndAlso Not l.StartsWith("#")) _
            .Select(Function(l) l.Split(New Char() {","c}, 6)).Where(Function(a) a.Length = 6).ToList()
    End Function

    Function Account(id As String) As String()
        Return Accounts().FirstOrDefault(Function(a) a(2) = id)
    End Function

    ' State files: one "id<TAB>value" a line.
    Function GetValue(name As String, id As String) As String
        Dim f = Path.Combine(StateDir, name)
        If Not File.Exists(f) Then Return Nothing
        Return File.ReadAllLines(f).Where(Function(l) l.StartsWith(id & vbTab)).Select(Function(l) l.Substring(id.Length + 1)).FirstOrDefault()
    End Function

    Sub SetValue(name As String, id As String, value As String)
        Dim f = Path.Combine(StateDir, name)
        Dim lines = If(File.Exists(f), File.ReadAllLines(f).Where(Function(l) Not l.StartsWith(id & vbTab)).ToList(), New List(Of String))
        lines.Add(id & vbTab & value)
        File.WriteAllLines(f, lines)
    End Sub
End Module
