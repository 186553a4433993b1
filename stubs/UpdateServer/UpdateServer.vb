' Stand-in for the update server that jb2pro3 downloads its files from (http://updates.example/...),
' which is not to be had here. Usage: UpdateServer <folder> <port> [<certificate.pfx>]. It listens on
' 127.0.0.1 and answers each GET with the file under the folder at the URL's path, or 404. The
' updater reaches it as its proxy (http_proxy=http://127.0.0.1:<port>), so the request line holds the
' whole URL; an https URL comes as a CONNECT, answered over TLS with the certificate given.
Imports System
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text

Module UpdateServer

    Sub Main(ByVal args() As String)
        Dim root As String = Path.GetFullPath(args(0))
        Dim certificate As X509Certificate2 = If(args.Length > 2, New X509Certificate2(args(2)), Nothing)
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(1)))
        listener.Start()
        Console.WriteLine("Serving " & root & " on 127.0.0.1:" & args(1))
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Try
                    Answer(root, stream, certificate)
                Catch e As Exception When TypeOf e Is IOException OrElse TypeOf e Is Security.Authentication.AuthenticationException
                    Console.WriteLine(e.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal root As String, ByVal stream As Stream, ByVal certificate As X509Certificate2)
        Dim reader As New StreamReader(stream, Encoding.ASCII)
        Dim request() As String = reader.ReadLine().Split(" "c)
        While reader.ReadLine() <> ""
        End While
        If request(0) = "CONNECT" AndAlso certificate IsNot Nothing Then
            Console.WriteLine("CONNECT " & request(1))
            Dim established As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
            stream.Write(established, 0, established.Length)
            Using tls As New SslStream(stream)
                tls.AuthenticateAsServer(certificate)
                Answer(root, tls, Nothing)
            End Using
            Return
        End If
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
