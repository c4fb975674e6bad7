' Stand-in for the vendor's update, key and licence servers, which can't be reached from here.
' It listens on 127.0.0.1 as an HTTPS proxy: it answers CONNECT host:443, then speaks TLS as that
' host with a certificate signed by a local CA, reads the GET and answers it. The update host's
' files are served from the www folder (www/<host>/<path>), 404 where there is none; every other
' host, the key and the licence servers among them, answers 404 with an empty body: it always
' refuses.
' Usage: WebServers.exe <port file> <update host> <www folder> <certificate.pfx>
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading

Module WebServers

    Sub Main(args As String())
        Dim updateHost As String = args(1)
        Dim www As String = args(2)
        Dim certificate As New X509Certificate2(args(3), "")
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ' The port is chosen by the system and handed on through a file.
        File.WriteAllText(args(0), CType(listener.LocalEndpoint, IPEndPoint).Port.ToString)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub() Serve(client, updateHost, www, certificate))
        Loop
    End Sub

    Private Sub Serve(client As TcpClient, updateHost As String, www As String, certificate As X509Certificate2)
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                ' "CONNECT vendor.example:443 HTTP/1.1"
                Dim host As String = ReadHead(stream).Split(" "c)(1).Split(":"c)(0)
                WriteText(stream, "HTTP/1.1 200 Connection established" & vbCrLf & vbCrLf)
                Using tls As New SslStream(stream)
                    tls.AuthenticateAsServer(certificate)
                    ' "GET /2x24/sft/updt/updt_cleaningprivacy.html HTTP/1.1"
                    Dim target As String = ReadHead(tls).Split(" "c)(1).Split("?"c)(0)
                    Dim served As String = Path.Combine(www, host, Uri.UnescapeDataString(target).TrimStart("/"c))
                    Dim body As Byte() = {}
                    Dim status As String = "404 Not Found"
                    If host = updateHost AndAlso File.Exists(served) Then
                        body = File.ReadAllBytes(served)
                        status = "200 OK"
                    End If
                    Console.WriteLine(host & target & " " & status)
                    WriteText(tls, "HTTP/1.1 " & status & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    tls.Write(body, 0, body.Length)
                End Using
            End Using
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a request's head up to its blank line and returns its first line.
    ''' </summary>
    Private Function ReadHead(stream As Stream) As String
        Dim head As New StringBuilder
        Do Until head.ToString.EndsWith(vbCrLf & vbCrLf)
            Dim read As Integer = stream.ReadByte()
            If read < 0 Then Exit Do
            head.Append(ChrW(read))
        Loop
        Return head.ToString.Split({vbCrLf}, StringSplitOptions.None)(0)
    End Function

    Private Sub WriteText(stream As Stream, text As String)
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(text)
        stream.Write(bytes, 0, bytes.Length)
    End Sub

End Module
