' A stand-in for the program's update server (Help > Ceck latest version), which can't be had here.
' Usage: UpdateServer PORT FOLDER
' It listens on 127.0.0.1:PORT and answers each HTTP request with the file of FOLDER named by the last
' part of the requested path, whatever host the request names, so that it serves as the program's
' HTTP proxy (http_proxy=http://127.0.0.1:PORT/). A missing file gets 404. It stops when its input
' closes or on Ctrl+C.
Module UpdateServer
    Sub Main(ByVal args As String())
        Dim cartella As String = args(1)
        Dim ascolto As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        ascolto.Start()
        Dim servizio As New Thread(Sub()
                                       Try
                                           Do
                                               Rispondi(ascolto.AcceptTcpClient(), cartella)
                                           Loop
                                       Catch ex As SocketException
                                           ' The listener was stopped.
                                       End Try
                                   End Sub)
        servizio.IsBackground = True
        servizio.Start()
        Console.WriteLine("Serving " & cartella & " on 127.0.0.1:" & args(0))
        Console.In.ReadToEnd()
        ascolto.Stop()
    End Sub

    Sub Rispondi(ByVal cliente As TcpClient, ByVal cartella As String)
        Using cliente
            Dim flusso = cliente.GetStream()
            Dim lettore As New StreamReader(flusso)
            ' The request line, e.g. "GET http://www.updates.example/version.pc HTTP/1.1".
            Dim richiesta As String = lettore.ReadLine()
            Do While lettore.ReadLine() <> ""
            Loop
            Dim percorso As String = richiesta.Split(" "c)(1).Split("?"c)(0)
            Dim file As String = Path.Combine(cartella, percorso.Substring(percorso.LastIndexOf("/"c) + 1))
            Dim corpo As Byte()
            Dim stato As String
            If percorso.EndsWith("/") OrElse Not System.IO.File.Exists(file) Then
                stato = "404 Not Found"
                corpo = Text.Encoding.ASCII.GetBytes("Not found")
            Else
                stato = "200 OK"
                corpo = System.IO.File.ReadAllBytes(file)
            End If
            Dim testata = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & stato & vbCrLf & "Content-Length: " & corpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            flusso.Write(testata, 0, testata.Length)
            flusso.Write(corpo, 0, corpo.Length)
        End Using
    End Sub
End Module
