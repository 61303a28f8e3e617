' Stand-in for ColourDock's update server (updates.example), which can't be had here. It answers
' every request over HTTPS on 127.0.0.1:443 with the reply Form1's BackgroundWorker1_DoWork parses,
' built from its command line:
'     mono UpdateServer.exe VERSION LINK [CERTIFICATE.pfx]
' setup.sh makes the certificate, trusts it for Mono and points the host names at this machine.
Module UpdateServer

    Sub Main(args As String())
        Dim reply As String = "<cg>" & args(0) & " </cg>" & vbLf & "<cglink>" & args(1) & "</cglink>" & vbLf
        Dim certificate As New X509Certificate2(If(args.Length > 2, args(2), "/etc/colourdock-update-server/update-server.pfx"), "")
        Dim listener As New TcpListener(IPAddress.Loopback, 443)
        listener.Start()
        Console.WriteLine("serving " & args(0))
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), tls As New SslStream(client.GetStream())
                Try
                    tls.AuthenticateAsServer(certificate)
                    Dim reader As New StreamReader(tls)
                    While reader.ReadLine() <> ""
                    End While
                    Dim body As Byte() = Encoding.UTF8.GetBytes(reply)
                    Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                    tls.Write(head, 0, head.Length)
                    tls.Write(body, 0, body.Length)
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub
End Module
