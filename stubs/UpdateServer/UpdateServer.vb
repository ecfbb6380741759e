Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text

''' <summary>
''' Stand-in for the update server that mUpdate.CheckForUpdates reads, which can't be reached
''' here. It listens on 127.0.0.1 and answers every GET with the update XML file (by default
''' stubs/update.xml), read anew for each request so it can be edited while it runs. The program
''' reaches it as a proxy: http_proxy=http://127.0.0.1:PORT. The program asks for an https
''' address, so the proxy's CONNECT is answered as the server itself, over TLS with a
''' self-signed certificate for updates.example that openssl makes on the first start
''' (updates.example.crt beside this program; Mono trusts it after cert-sync --user).
''' Usage: UpdateServer [port] [xml file]
''' </summary>
Public Module UpdateServer

    Public Certificate As X509Certificate2

    Public Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8080)
        Dim xmlFile As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../update.xml"))
        Dim listener As TcpListener = Start(port)
        Console.WriteLine("Update server stand-in on 127.0.0.1:" & port & " serving " & Path.GetFullPath(xmlFile))
        Serve(listener, xmlFile)
    End Sub

    Public Function Start(ByVal port As Integer) As TcpListener
        If Certificate Is Nothing Then Certificate = MakeCertificate()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Return listener
    End Function

    ''' <summary>
    ''' Answers one connection after another until the listener is stopped.
    ''' </summary>
    Public Sub Serve(ByVal listener As TcpListener, ByVal xmlFile As String)
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As SocketException
                Return
            Catch ex As ObjectDisposedException
                Return
            End Try
            Using client
                Dim stream As Stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim requestLine As String = reader.ReadLine()
                Do While Not String.IsNullOrEmpty(reader.ReadLine())
                Loop
                If requestLine IsNot Nothing AndAlso requestLine.StartsWith("CONNECT ") Then
                    Dim established As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                    stream.Write(established, 0, established.Length)
                    Dim tls As New SslStream(stream)
                    Try
                        tls.AuthenticateAsServer(Certificate)
                    Catch ex As Exception
                        Console.WriteLine(requestLine & " -> TLS refused: " & ex.Message)
                        Continue Do
                    End Try
                    stream = tls
                    reader = New StreamReader(stream, Encoding.ASCII)
                    requestLine = reader.ReadLine()
                    Do While Not String.IsNullOrEmpty(reader.ReadLine())
                    Loop
                End If
                Dim status As String = "200 OK"
                Dim body As Byte() = New Byte() {}
                If requestLine Is Nothing OrElse Not requestLine.StartsWith("GET ") Then
                    status = "405 Method Not Allowed"
                ElseIf File.Exists(xmlFile) Then
                    body = File.ReadAllBytes(xmlFile)
                Else
                    status = "404 Not Found"
                End If
                Console.WriteLine(requestLine & " -> " & status)
                Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: text/xml" & vbCrLf & _
                                                             "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' Loads the stand-in's certificate and key beside this program, made with openssl if absent.
    ''' </summary>
    Private Function MakeCertificate() As X509Certificate2
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim pfx As String = Path.Combine(folder, "updates.example.pfx")
        If Not File.Exists(pfx) Then
            For Each arguments In {"req -x509 -newkey rsa:2048 -nodes -days 3650 -subj /CN=updates.example -addext subjectAltName=DNS:updates.example -keyout updates.example.key -out updates.example.crt",
                                   "pkcs12 -export -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1 -passout pass: -inkey updates.example.key -in updates.example.crt -out updates.example.pfx"}
                Using openssl As Process = Process.Start(New ProcessStartInfo("openssl", arguments) With {.WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardError = True})
                    openssl.StandardError.ReadToEnd()
                    openssl.WaitForExit()
                End Using
            Next
        End If
        Return New X509Certificate2(pfx, "")
    End Function

End Module
