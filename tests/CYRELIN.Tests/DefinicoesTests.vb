Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' The program's settings (My.Settings) as its first start keeps them in user.config, and the login's
''' connection to a SQL Server by IP (FrmLoginV2's IP panel, ClsLigacaoSql) when there is no database
''' at the start. A fresh start is a copy of the program installed in a folder of its own and started
''' as its own process (as in AtualizacaoTests): its user.config is a new one, named after that folder.
''' </summary>
<Collection("Programa")>
Public Class DefinicoesTests

    <Fact>
    Public Sub PrimeiroArranqueGuardaOsValoresPorOmissaoEOLoginOfereceADMIN()
        Dim pasta = AtualizacaoTests.Instalar()
        Dim exe = Path.Combine(pasta, "CYRELIN.exe")
        Dim configs = UserConfigs()
        Dim antes = Janelas("CYRELIN - V")
        Dim config As String = Nothing
        Try
            AtualizacaoTests.Publicar(exe, File.GetLastWriteTime(exe))
            AtualizacaoTests.Iniciar(exe)
            ' The copy's login, titled as it loads.
            Assert.True(Programa.Esperar(Function() Janelas("CYRELIN - V").Except(antes).Any(), 180), "login")
            config = Assert.Single(UserConfigs().Except(configs))
            Assert.Equal("1433", Valor(config, "PortaLigacao"))
            Assert.Equal("ADMIN", Valor(config, "NomeLogin"))
            Assert.Equal("7", Valor(config, "ApagarCopias"))
            Assert.Equal("", Valor(config, "Linguagem"))

            ' The login offers ADMIN: the password alone logs in, and the login keeps the operator's language.
            AtualizacaoTests.Xdotool("windowfocus --sync " & Janelas("CYRELIN - V").Except(antes).First())
            AtualizacaoTests.Xdotool("type admin")
            AtualizacaoTests.Xdotool("key Return")
            Assert.True(Programa.Esperar(Function() Valor(config, "Linguagem") = "pt-PT", 60), "entrada")
        Finally
            AtualizacaoTests.Terminar(pasta)
            If config IsNot Nothing Then Directory.Delete(Path.GetDirectoryName(config), True)
        End Try
    End Sub

    <Fact>
    Public Sub SemBaseDeDadosOLoginLigaAoIPIndicadoComOUtilizadorSQLCYRELIN()
        Dim principal = Programa.Aberto(Of CYRELIN.FrmPrincipalV2)()
        If principal IsNot Nothing Then Programa.Fazer(Sub() Programa.Clicar(principal.PBTerminarSessao))
        Dim login As CYRELIN.FrmLoginV2 = Nothing
        Dim servidor = PararSql()
        Try
            ' The login as it opens with no database: the IP panel instead of the user and the password.
            Programa.Fazer(Sub()
                               login = New CYRELIN.FrmLoginV2()
                               login.Show()
                           End Sub)
            Assert.True(Programa.Ler(Function() login.TxtIPLigacao.Visible AndAlso login.BtnLigacao.Visible AndAlso Not login.TxtUtilizador.Visible))

            IniciarSql(servidor)
            Programa.Limpar()
            Programa.Fazer(Sub() login.BtnLigacao.PerformClick())
            Assert.Equal({"Indique um IP!"}, Programa.Mensagens.ToArray())
            Assert.True(Programa.Ler(Function() login.TxtIPLigacao.Visible))

            ' 127.0.0.1 reaches the stand-in by TCP on the port 1433 with the SQL login CYRELIN, and the login shows its fields.
            Programa.Fazer(Sub()
                               login.TxtIPLigacao.Text = "127.0.0.1"
                               login.BtnLigacao.PerformClick()
                           End Sub)
            Assert.Equal("127.0.0.1", CYRELIN.My.MySettings.Default.IPLigacao)
            Assert.Contains("Data Source=127.0.0.1,1433;Initial Catalog=CYRELIN;Pooling=False;User ID=CYRELIN;Password=YOUR_DB_PASSWORD;", CYRELIN.ClsLigacaoSql.StrQueryLig)
            Assert.True(Programa.Ler(Function() login.TxtUtilizador.Visible AndAlso login.TxtPassword.Visible AndAlso Not login.TxtIPLigacao.Visible))
            Assert.Equal("ADMIN", Programa.Ler(Function() login.TxtUtilizador.Text))
            Programa.Fazer(Sub()
                               login.TxtPassword.Text = "admin"
                               login.BtnLogin.PerformClick()
                           End Sub)
            Assert.True(Programa.Esperar(Function() Programa.Aberto(Of CYRELIN.FrmPrincipalV2)() IsNot Nothing, 30))
            Dim entrou = Programa.Aberto(Of CYRELIN.FrmPrincipalV2)()
            Programa.Fazer(Sub() Programa.Clicar(entrou.PBTerminarSessao))
        Finally
            CYRELIN.My.MySettings.Default.IPLigacao = ""
            CYRELIN.My.MySettings.Default.Save()
            If Not Aberta() Then IniciarSql(servidor)
            ' Disposed, not closed: the login's FormClosing ends the program.
            If login IsNot Nothing Then Programa.Fazer(Sub() login.Dispose())
        End Try
        If principal IsNot Nothing Then Programa.Entrar()
    End Sub

    ''' <summary>Every user.config under the user's local application data (one per program and folder).</summary>
    Private Shared Function UserConfigs() As String()
        Dim pasta = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Return If(Directory.Exists(pasta), Directory.GetFiles(pasta, "user.config", SearchOption.AllDirectories), New String() {})
    End Function

    ''' <summary>A setting's value as user.config holds it (Nothing while the file is being written).</summary>
    Private Shared Function Valor(Config As String, Nome As String) As String
        Try
            Dim documento As New Xml.XmlDocument()
            documento.Load(Config)
            Return documento.SelectSingleNode("//setting[@name='" & Nome & "']/value").InnerText.Trim()
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Shared Function Janelas(Nome As String) As String()
        Return AtualizacaoTests.Xdotool("search --onlyvisible --name """ & Nome & """").Split(ChrW(10)).Where(Function(j) j <> "").ToArray()
    End Function

    ''' <summary>Stops the SQL Server stand-in that stubs/start.sh started; returns its command line.</summary>
    Private Shared Function PararSql() As String()
        Dim pid = CInt(File.ReadAllText(Path.Combine(Environment.GetEnvironmentVariable("CYRELIN_STATE"), "sql.pid")).Trim())
        Dim linha = File.ReadAllText("/proc/" & pid & "/cmdline").TrimEnd(ChrW(0)).Split(ChrW(0))
        Using p = Process.GetProcessById(pid)
            p.Kill()
            p.WaitForExit(10000)
        End Using
        Assert.True(Programa.Esperar(Function() Not Aberta(), 10))
        Return linha
    End Function

    ''' <summary>Starts the stand-in again as stubs/start.sh does (its log and pid file) and waits for its port.</summary>
    Private Shared Sub IniciarSql(Linha As String())
        Dim estado = Environment.GetEnvironmentVariable("CYRELIN_STATE")
        Dim comando = String.Join(" ", Linha.Select(Function(a) "'" & a & "'")) &
            " >> '" & estado & "/sql.log' 2>&1 & echo $! > '" & estado & "/sql.pid'"
        Using p = Process.Start(New ProcessStartInfo("bash", "-c ""nohup " & comando & """") With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
        Assert.True(Programa.Esperar(AddressOf Aberta, 30), "servidor SQL")
    End Sub

    Private Shared Function Aberta() As Boolean
        Try
            Using c As New TcpClient("127.0.0.1", 1433)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function
End Class
