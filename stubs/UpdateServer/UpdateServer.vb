' Stand-in for the update server behind updates.example (not to be had here); it answers plain http only.
' UpdateServer.exe FOLDER PORT listens on 127.0.0.1:PORT only and answers
' GET /download?filename=NAME with the bytes of FOLDER/NAME, 404 when that file is missing.
' Requests that come through the http_proxy setting carry the absolute URL in the request line.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module UpdateServer
    Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(1)))
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & args(1))
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Try
                    Answer(args(0), stream)
                Catch ex As IOException
                End Try
            End Using
        Loop
    End Sub

    Sub Answer(folder As String, stream As NetworkStream)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim request As String() = reader.ReadLine().Split(" "c)
        Do While reader.ReadLine() <> ""
        Loop
        Dim url As New Uri(New Uri("http://updates.example"), request(1))
        Dim name As String = Web.HttpUtility.ParseQueryString(url.Query)("filename")
        Dim status As String = "404 Not Found"
        Dim body As Byte() = Encoding.ASCII.GetBytes("not found")
        If request(0) = "GET" AndAlso url.AbsolutePath = "/download" AndAlso name <> "" AndAlso File.Exists(Path.Combine(folder, name)) Then
            status = "200 OK"
            body = File.ReadAllBytes(Path.Combine(folder, name))
        End If
        Console.WriteLine(request(0) & " " & url.ToString() & " -> " & status)
        Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Module
