''' <summary>
''' Stand-in for Ruleta's web server, which can't be had here: an HTTP proxy on 127.0.0.1 that
''' answers every request, whatever its path or host, with the bytes of the version file. Set
''' http_proxy to it and FormHlavni's download of verzeRu.txt gets that file.
''' Usage: VerzeServer.exe port file
''' </summary>
Module VerzeServer

    Sub Main(ByVal args() As String)
        Dim server As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        server.Start()
        Do
            Using klient As TcpClient = server.AcceptTcpClient(), proud As NetworkStream = klient.GetStream()
                ' The request line and the headers end with an empty line; nothing in them matters.
                Dim ctenar As New IO.StreamReader(proud)
                Do While ctenar.ReadLine() <> ""
                Loop
                Dim telo As Byte() = IO.File.ReadAllBytes(args(1))
                Dim hlavicka As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf & _
                    "Content-Length: " & telo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                proud.Write(hlavicka, 0, hlavicka.Length)
                proud.Write(telo, 0, telo.Length)
            End Using
        Loop
    End Sub
End Module
