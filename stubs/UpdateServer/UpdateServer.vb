' Stand-in for TalneVia's update server (downloads.example over HTTPS; plain HTTP, as
' updates.example, only shows that nothing asks there any more). Serves the files of a folder under /instadl/ai/cgui/ on ports 80 and 443:
'   infdev/latest.txt                                  the latest version
'   infdev/<version>/latest.txt                        its date
'   infdev/<version>/<date>/latest.txt                 its build
'   infdev/<version>/<date>/<build>/talnevia.exe       the program
'   cguiaupd32/v1.0.0/11042020/0154/CGUIAUPD32.exe     the updater
' Usage: mono UpdateServer.exe FOLDER CERTIFICATE.pfx (the HTTPS certificate with its key, no
' password). Anything else is answered 404. Each request, and each failure, is printed.
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates

Module UpdateServer
    Const Base As String = "/instadl/ai/cgui/"
    Private root As String

    Function Main(args As String()) As Integer
        If args.Length <> 2 OrElse Not Directory.Exists(args(0)) OrElse Not File.Exists(args(1)) Then
            Console.Error.WriteLine("usage: UpdateServer.exe FOLDER CERTIFICATE.pfx")
            Return 2
        End If
        root = Path.GetFullPath(args(0))
        Dim cert As New X509Certificate2(args(1), "")
        Dim http As New TcpListener(IPAddress.Any, 80)
        Dim https As New TcpListener(IPAddress.Any, 443)
        http.Start()
        https.Start()
        Dim tls As New Threading.Thread(Sub() Listen(https, cert)) With {.IsBackground = True}
        tls.Start()
        Console.WriteLine("UpdateServer: serving " & root & " on 80 and 443")
        Listen(http, Nothing)
        Return 0
    End Function

    ''' <summary>Each connection gets a thread of its own; cert is Nothing for plain HTTP.</summary>
    Sub Listen(listener As TcpListener, cert As X509Certificate2)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Threading.Thread(Sub() Serve(client, cert)) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    ''' <summary>Answers the GET requests of one connection until the client closes it.</summary>
    Sub Serve(client As TcpClient, cert As X509Certificate2)
        Try
            Using client
                Dim stream As Stream = client.GetStream()
                If cert IsNot Nothing Then
                    Dim ssl As New SslStream(stream)
                    ssl.AuthenticateAsServer(cert, False, SslProtocols.Tls12, False)
                    stream = ssl
                End If
                Dim reader As New StreamReader(stream, Text.Encoding.ASCII)
                Do
                    Dim request = reader.ReadLine()
                    If String.IsNullOrEmpty(request) Then Exit Do
                    Dim host = ""
                    Dim header = reader.ReadLine()
                    Do While Not String.IsNullOrEmpty(header)
                        If header.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then host = header.Substring(5).Trim()
                        header = reader.ReadLine()
                    Loop
                    Dim parts = request.Split(" "c)
                    Dim data As Byte() = Nothing
                    If parts.Length = 3 AndAlso parts(0) = "GET" AndAlso parts(1).StartsWith(Base) Then
                        Dim file = Path.GetFullPath(Path.Combine(root, Uri.UnescapeDataString(parts(1).Substring(Base.Length))))
                        If file.StartsWith(root & "/") AndAlso IO.File.Exists(file) Then data = IO.File.ReadAllBytes(file)
                    End If
                    Dim status = If(data Is Nothing, "404 Not Found", "200 OK")
                    If data Is Nothing Then data = New Byte() {}
                    Dim head = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: application/octet-stream" & vbCrLf & "Content-Length: " & data.Length & vbCrLf & vbCrLf)
                    stream.Write(head, 0, head.Length)
                    stream.Write(data, 0, data.Length)
                    stream.Flush()
                    Console.WriteLine("UpdateServer: " & status & " " & If(cert Is Nothing, "http://", "https://") & host & " " & request)
                Loop
            End Using
        Catch ex As Exception
            Console.WriteLine("UpdateServer: connection failed: " & ex.Message)
        End Try
    End Sub
End Module
