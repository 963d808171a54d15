' Stand-in for the update site (stubs/update-server): the site StartUpdateCheck asks cannot be
' reached here, so this small server on loopback answers every HTTP request with the text of an
' Update.txt file. The program reaches it through the http_proxy setting, so the URL in the code
' stays as it is.
' Start: update-server.exe [port, default 8790] [file, default stubs/Update.txt from the repository]
Public Module UpdateServer

    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8790)
        Dim file As String = If(args.Length > 1, args(1), "stubs/Update.txt")
        Serve(New TcpListener(IPAddress.Loopback, port), file)
    End Sub

    ''' <summary>
    ''' Answers each request, read up to the blank line after its headers, with the file's text as
    ''' it is at that moment.
    ''' </summary>
    Public Sub Serve(ByVal listener As TcpListener, ByVal file As String)
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New IO.StreamReader(stream)
                Do While reader.ReadLine() <> ""
                Loop
                Dim body As Byte() = Text.Encoding.UTF8.GetBytes(IO.File.ReadAllText(file))
                Dim head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub
End Module
