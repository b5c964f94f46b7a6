' Firmware server stand-in: stands in for the update server http://firmware.example that the
' updater (001_DownloadArquivos, OUTROS/UPDATE CYRELIN.exe) downloads the release from,
' http://firmware.example/Cyrelin/CYRELIN.zip. The updater reaches it as its HTTP proxy
' (http_proxy=http://127.0.0.1:8079), so requests come with the whole address:
'   GET http://firmware.example/Cyrelin/CYRELIN.zip HTTP/1.1
' It answers 200 OK with the file <folder>/<path of the address> (here <folder>/Cyrelin/CYRELIN.zip),
' whatever the host; 404 Not Found when that file isn't there, or for any method but GET.
'
' Start: mono Firmware.exe [address:port] [folder]
'        (defaults 127.0.0.1:8079 and the folder "firmware" beside Firmware.exe)
' Publish a release: put its zip (CYRELIN.exe and what goes with it, at the zip's root) at
' <folder>/Cyrelin/CYRELIN.zip. The updater replaces the installed CYRELIN.exe only when the
' CYRELIN.exe in the zip is newer (its date in the zip later than the installed file's, by more
' than the zip's 2-second precision); so a zip of the installed CYRELIN.exe offers no update.
' Each request is logged on the standard output.

Module Program

    Sub Main(args As String())
        Dim endereco = If(args.Length > 0, args(0), "127.0.0.1:8079").Split(":"c)
        Dim pasta = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "firmware"))
        Directory.CreateDirectory(pasta)
        Dim ouvinte As New TcpListener(IPAddress.Parse(endereco(0)), CInt(endereco(1)))
        ouvinte.Start()
        Console.WriteLine("Firmware: http://" & String.Join(":", endereco) & "/ serves " & pasta)
        Do
            Using cliente = ouvinte.AcceptTcpClient(), rede = cliente.GetStream()
                Try
                    Responder(rede, pasta)
                Catch ex As Exception
                    Console.WriteLine("Firmware: " & ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Sub Responder(rede As NetworkStream, pasta As String)
        rede.ReadTimeout = 10000
        Dim leitor As New StreamReader(rede, Encoding.ASCII)
        Dim pedido = leitor.ReadLine().Split(" "c)
        Do Until String.IsNullOrEmpty(leitor.ReadLine()) ' the headers
        Loop
        ' The whole address (as a proxy receives it) or only its path.
        Dim caminho = Uri.UnescapeDataString(New Uri(New Uri("http://localhost/"), pedido(1)).AbsolutePath)
        Dim ficheiro = Path.Combine(pasta, caminho.TrimStart("/"c))
        Dim corpo As Byte() = Nothing
        If pedido(0) = "GET" AndAlso File.Exists(ficheiro) Then corpo = File.ReadAllBytes(ficheiro)
        Dim estado = If(corpo Is Nothing, "404 Not Found", "200 OK")
        If corpo Is Nothing Then corpo = Encoding.ASCII.GetBytes(estado)
        Console.WriteLine(Date.Now.ToString("s") & " " & pedido(0) & " " & pedido(1) & " -> " & estado)
        Dim cabecalho = "HTTP/1.1 " & estado & vbCrLf &
                        "Content-Type: " & If(estado = "200 OK", "application/octet-stream", "text/plain") & vbCrLf &
                        "Content-Length: " & corpo.Length & vbCrLf &
                        "Connection: close" & vbCrLf & vbCrLf
        rede.Write(Encoding.ASCII.GetBytes(cabecalho), 0, cabecalho.Length)
        rede.Write(corpo, 0, corpo.Length)
    End Sub

End Module
