Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Stand-in for the update server that mUpdate.CheckForUpdates reads, which can't be reached
''' here. It listens on 127.0.0.1 and answers every GET with the update XML file (by default
''' stubs/update.xml), read anew for each request so it can be edited while it runs. The program
''' reaches it as a proxy: http_proxy=http://127.0.0.1:PORT.
''' Usage: UpdateServer [port] [xml file]
''' </summary>
Public Module UpdateServer

    Public Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8080)
        Dim xmlFile As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../update.xml"))
        Dim listener As TcpListener = Start(port)
        Console.WriteLine("Update server stand-in on 127.0.0.1:" & port & " serving " & Path.GetFullPath(xmlFile))
        Serve(listener, xmlFile)
    End Sub

    Public Function Start(ByVal port As Integer) As TcpListener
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
                Dim stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                Dim requestLine As String = reader.ReadLine()
                Do While Not String.IsNullOrEmpty(reader.ReadLine())
                Loop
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

End Module
