' Stand-in for the update server that jb2pro3 downloads its files from (http://updates.example/...),
' which is not to be had here. Usage: UpdateServer <folder> <port>. It listens on 127.0.0.1 and
' answers each GET with the file under the folder at the URL's path, or 404. The updater reaches it
' as its proxy (http_proxy=http://127.0.0.1:<port>), so the request line holds the whole URL.
Imports System
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module UpdateServer

    Sub Main(ByVal args() As String)
        Dim root As String = Path.GetFullPath(args(0))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(1)))
        listener.Start()
        Console.WriteLine("Serving " & root & " on 127.0.0.1:" & args(1))
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Try
                    Answer(root, stream)
                Catch e As IOException
                    Console.WriteLine(e.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal root As String, ByVal stream As NetworkStream)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim request() As String = reader.ReadLine().Split(" "c)
        While reader.ReadLine() <> ""
        End While
        Dim target As String = request(1)
        If target.StartsWith("http://") Then target = New Uri(target).AbsolutePath
        Dim file As String = Path.GetFullPath(Path.Combine(root, Uri.UnescapeDataString(target).TrimStart("/"c)))
        Dim body As Byte() = Encoding.ASCII.GetBytes("Not Found")
        Dim status As String = "404 Not Found"
        If request(0) = "GET" AndAlso file.StartsWith(root) AndAlso System.IO.File.Exists(file) Then
            body = System.IO.File.ReadAllBytes(file)
            status = "200 OK"
        End If
        Console.WriteLine(request(0) & " " & request(1) & " " & status)
        Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf &
                                                     "Content-Type: application/octet-stream" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub
End Module
