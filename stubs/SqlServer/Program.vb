' Stand-in for Microsoft SQL Server Express, instance SQLEXPRESS, and its SQL Browser service.
' It answers what CYRELIN's System.Data.SqlClient connections send: the SQL Browser instance
' query on UDP 1434, and TDS (PRELOGIN, LOGIN7, SQL batches, RPC sp_executesql) on TCP.
' Each database is one SQLite file in the data folder named on the command line.
'
' Usage: mono SqlServer.exe <datadir> [tcp-port] [login=password ...]
'   tcp-port defaults to 1433; each login=password pair is a SQL Server login that SQL
'   authentication accepts. Integrated Security (Kerberos on Mono) is accepted as handed.
Module Program
    Public DataDir As String
    Public TcpPort As Integer = 1433
    Public Logins As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Sub Main(args As String())
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: SqlServer.exe <datadir> [tcp-port] [login=password ...]")
            Environment.Exit(2)
        End If
        DataDir = Path.GetFullPath(args(0))
        For Each a In args.Skip(1)
            If a.Contains("=") Then
                Logins(a.Substring(0, a.IndexOf("="c))) = a.Substring(a.IndexOf("="c) + 1)
            Else
                TcpPort = CInt(a)
            End If
        Next
        Databases.Init()
        Dim listener As New TcpListener(IPAddress.Loopback, TcpPort)
        listener.Start(500)
        Dim browser As New Thread(AddressOf RunBrowser) With {.IsBackground = True}
        browser.Start()
        Console.WriteLine("SQL Server stand-in: TDS on 127.0.0.1:" & TcpPort & ", SQL Browser on UDP 1434, data in " & DataDir)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() RunSession(client)) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Private Sub RunSession(client As TcpClient)
        Try
            client.NoDelay = True
            Using client
                Dim s As New TdsSession(client.GetStream())
                s.Run()
            End Using
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As Exception
            Console.Error.WriteLine("session: " & ex.ToString())
        End Try
    End Sub

    ' SQL Server Resolution Protocol: CLNT_UCAST_INST (4) names one instance, CLNT_UCAST_EX (3)
    ' and CLNT_BCAST_EX (2) ask for all. The answer is SVR_RESP (5), its length, then the text.
    Private Sub RunBrowser()
        Dim udp As UdpClient
        Try
            udp = New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
        Catch ex As SocketException
            Console.Error.WriteLine("SQL Browser not started (UDP 1434): " & ex.Message)
            Return
        End Try
        Do
            Try
                Dim from As New IPEndPoint(IPAddress.Any, 0)
                Dim req = udp.Receive(from)
                If req.Length = 0 Then Continue Do
                If req(0) = 4 Then
                    Dim inst = Encoding.ASCII.GetString(req, 1, req.Length - 1).TrimEnd(ChrW(0))
                    If Not String.Equals(inst, "SQLEXPRESS", StringComparison.OrdinalIgnoreCase) Then Continue Do
                ElseIf req(0) <> 2 AndAlso req(0) <> 3 Then
                    Continue Do
                End If
                Dim text = "ServerName;" & Dns.GetHostName().ToUpperInvariant() & ";InstanceName;SQLEXPRESS;IsClustered;No;Version;15.0.2000.5;tcp;" & TcpPort & ";;"
                Dim body = Encoding.ASCII.GetBytes(text)
                Dim resp(body.Length + 2) As Byte
                resp(0) = 5
                resp(1) = CByte(body.Length And &HFF)
                resp(2) = CByte(body.Length >> 8)
                Array.Copy(body, 0, resp, 3, body.Length)
                udp.Send(resp, resp.Length, from)
            Catch ex As SocketException
            End Try
        Loop
    End Sub
End Module
