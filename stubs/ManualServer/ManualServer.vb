' Stand-in for the maker's web server (clDorriFenWebClient.WebUrl) that GenePro asks for its
' manual: HTTPS on 127.0.0.1:443, reached through a hosts entry that maps the server's name to
' 127.0.0.1, with a self-signed certificate (see setup.sh). It answers the two functions of
' client.php that the Manual item calls, from a folder of manuals that holds one folder per
' module and language (<folder>/gn/eng/...pdf); the newest PDF there is the current manual:
'   function=getmanualname  "ok[eol]<file name>", or "error[eol]..." when there is none
'   function=getmanual      the file's bytes
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading

Public Class ManualServer
    Private pFolder As String
    Private pCert As X509Certificate2
    Private pListener As TcpListener
    Private pThread As Thread

    Public Sub New(ByVal ManualFolder As String, ByVal CertificateFile As String)
        pFolder = ManualFolder
        pCert = New X509Certificate2(CertificateFile, "")
    End Sub

    Public Sub Start(Optional ByVal Port As Integer = 443)
        pListener = New TcpListener(IPAddress.Loopback, Port)
        pListener.Start()
        pThread = New Thread(AddressOf Serve) With {.IsBackground = True}
        pThread.Start()
    End Sub

    Public Sub [Stop]()
        pListener.Stop()
        pThread.Join()
    End Sub

    Private Sub Serve()
        Do
            Dim conn As TcpClient
            Try
                conn = pListener.AcceptTcpClient()
            Catch ex As SocketException
                Exit Do ' stopped
            End Try
            Try
                conn.ReceiveTimeout = 10000
                Using ssl As New SslStream(conn.GetStream())
                    ssl.AuthenticateAsServer(pCert, False, SslProtocols.Tls12, False)
                    Answer(ssl, ReadRequestLine(ssl))
                End Using
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            Finally
                conn.Close()
            End Try
        Loop
    End Sub

    ' The request line ("GET /admin/client.php?... HTTP/1.1"); the headers after it are read
    ' and left.
    Private Shared Function ReadRequestLine(ByVal s As Stream) As String
        Dim head As New StringBuilder
        Do Until head.ToString().EndsWith(vbCrLf & vbCrLf)
            Dim b As Integer = s.ReadByte()
            If b < 0 Then Exit Do
            head.Append(ChrW(b))
        Loop
        Return head.ToString().Split({vbCrLf}, StringSplitOptions.None)(0)
    End Function

    Private Sub Answer(ByVal s As Stream, ByVal requestLine As String)
        Dim parts As String() = requestLine.Split(" "c)
        Dim target As String = If(parts.Length > 1, parts(1), "")
        Dim q As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim at As Integer = target.IndexOf("?"c)
        If at >= 0 Then
            For Each pair As String In target.Substring(at + 1).Split("&"c)
                Dim kv As String() = pair.Split({"="c}, 2)
                q(Uri.UnescapeDataString(kv(0))) = If(kv.Length > 1, Uri.UnescapeDataString(kv(1).Replace("+", " ")), "")
            Next
            target = target.Substring(0, at)
        End If
        Console.WriteLine(requestLine)

        Dim manual As String = Nothing
        If parts(0) = "GET" AndAlso target = "/admin/client.php" Then manual = CurrentManual(Value(q, "module"), Value(q, "lang"))
        Select Case If(target = "/admin/client.php", Value(q, "function"), "")
            Case "getmanualname"
                Send(s, "200 OK", "text/plain", Encoding.UTF8.GetBytes(If(manual Is Nothing, "error[eol]no manual", "ok[eol]" & Path.GetFileName(manual))))
            Case "getmanual"
                If manual Is Nothing Then
                    Send(s, "404 Not Found", "text/plain", Encoding.UTF8.GetBytes("no manual"))
                Else
                    Send(s, "200 OK", "application/pdf", File.ReadAllBytes(manual))
                End If
            Case Else
                Send(s, "404 Not Found", "text/plain", Encoding.UTF8.GetBytes("unknown function"))
        End Select
    End Sub

    Private Shared Function Value(ByVal q As Dictionary(Of String, String), ByVal key As String) As String
        Dim v As String = Nothing
        Return If(q.TryGetValue(key, v), v, "")
    End Function

    ' The newest PDF in <folder>/<module>/<lang>, or Nothing.
    Private Function CurrentManual(ByVal moduleName As String, ByVal lang As String) As String
        Dim dir As String = Path.Combine(pFolder, moduleName, lang)
        If moduleName = "" OrElse lang = "" OrElse Not Directory.Exists(dir) Then Return Nothing
        Return New DirectoryInfo(dir).GetFiles("*.pdf").OrderByDescending(Function(f) f.LastWriteTimeUtc).Select(Function(f) f.FullName).FirstOrDefault()
    End Function

    Private Shared Sub Send(ByVal s As Stream, ByVal status As String, ByVal contentType As String, ByVal body As Byte())
        Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: " & contentType & vbCrLf &
                                                     "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        s.Write(head, 0, head.Length)
        s.Write(body, 0, body.Length)
        s.Flush()
    End Sub
End Class

Module modMain
    ' ManualServer.exe <folder of manuals> [<certificate.pfx>]; the certificate defaults to
    ' manualserver.pfx beside the program, which setup.sh makes.
    Sub Main(ByVal args As String())
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: ManualServer.exe <folder of manuals> [<certificate.pfx>]")
            Environment.Exit(2)
        End If
        Dim cert As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "manualserver.pfx"))
        Dim server As New ManualServer(Path.GetFullPath(args(0)), cert)
        server.Start()
        Console.WriteLine("Standing in for the manual server https://www.farmclient.example/admin/ on 127.0.0.1:443, manuals from " & Path.GetFullPath(args(0)))
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
