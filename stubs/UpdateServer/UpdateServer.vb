' Stand-in for the update servers that the program asks for radiover.txt, which can't be had here.
' It listens on 127.0.0.1 and answers as an HTTP proxy, so the program reaches it through the
' http_proxy setting with its own addresses unchanged. A request for radiover.txt, on any host, gets
' the text of the version file, read afresh each time; anything else gets 404.
' Usage: mono UpdateServer.exe PORT VERSIONFILE
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module UpdateServer

    Public Sub Main(ByVal args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("Update server on 127.0.0.1:" & args(0) & ", serving " & args(1))
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Answer(client.GetStream(), args(1))
                Catch ex As IOException
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal stream As NetworkStream, ByVal versionFile As String)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim requestLine As String = reader.ReadLine()
        Do While reader.ReadLine() <> ""
        Loop
        Dim status As String = "404 Not Found"
        Dim body As String = ""
        If requestLine IsNot Nothing AndAlso requestLine.Split(" "c)(1).EndsWith("/radiover.txt") Then
            status = "200 OK"
            body = File.ReadAllText(versionFile)
        End If
        Dim content As Byte() = Encoding.UTF8.GetBytes(body)
        Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: text/plain" & vbCrLf &
            "Content-Length: " & content.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(content, 0, content.Length)
    End Sub
End Module
