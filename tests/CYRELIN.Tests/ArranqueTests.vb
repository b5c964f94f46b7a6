Imports System.IO

''' <summary>The program's start (FrmSplash, its database and tables) and the login of FrmLoginV2.</summary>
<Collection("Programa")>
Public Class ArranqueTests

    <Fact>
    Public Sub ArrancaNoSplashCriaABaseDeDadosEChegaAoLogin()
        Assert.Null(Programa.ErroArranque)
        Assert.True(Programa.Esperar(Function() Programa.Aberto(Of CYRELIN.FrmLoginV2)() IsNot Nothing OrElse
                                                Programa.Aberto(Of CYRELIN.FrmPrincipalV2)() IsNot Nothing, 5))
        Assert.Null(Programa.Aberto(Of CYRELIN.FrmSplash)())
        ' The splash's first start made the 33 tables and their seed rows.
        Assert.Equal(1, Programa.Consultar("SELECT * FROM OPERADORES WHERE CODOP='ADMIN' AND PASSOP='admin' AND PERFIL='ADMIN'").Rows.Count)
        Assert.Equal(1, Programa.Consultar("SELECT * FROM EMPRESAS WHERE CODEMPRESA='99' AND NOMEEMPRESA='DEMO'").Rows.Count)
        Assert.Equal(1, Programa.Consultar("SELECT * FROM PERFIS WHERE NOMEPERFIL='ADMIN'").Rows.Count)
    End Sub

    <Fact>
    Public Sub LoginRecusaPasswordErradaEEntraComAdmin()
        Dim principal = Programa.Aberto(Of CYRELIN.FrmPrincipalV2)()
        If principal IsNot Nothing Then
            Programa.Fazer(Sub() Programa.Clicar(principal.PBTerminarSessao))
        End If
        Dim login = Programa.Aberto(Of CYRELIN.FrmLoginV2)()
        Assert.NotNull(login)
        Programa.Limpar()
        Programa.Fazer(Sub()
                           login.TxtUtilizador.Text = "ADMIN"
                           login.TxtPassword.Text = "errada"
                           login.BtnLogin.PerformClick()
                       End Sub)
        Assert.Equal("Utilizador e/ou password errados!", Programa.UltimaMensagem())
        Assert.Null(Programa.Aberto(Of CYRELIN.FrmPrincipalV2)())

        Dim aberto = Programa.Entrar()
        Assert.NotNull(aberto)
        Assert.NotNull(Programa.Aberto(Of CYRELIN.FrmOrganigramaV3)())
    End Sub

    ''' <summary>
    ''' A second copy of the program, started beside one that runs (both real processes from a folder of their
    ''' own, as in AtualizacaoTests): it says so and ends, and leaves alone the first one, the backups in
    ''' BD\BACKUPS and the firmware server (its updater does not run).
    ''' </summary>
    <Fact>
    Public Sub SegundaCopiaAvisaQueJaEstaEmExecucaoETermina()
        Dim pasta = AtualizacaoTests.Instalar()
        Dim exe = Path.Combine(pasta, "CYRELIN.exe")
        Dim backups = Path.Combine(pasta, "BD", "BACKUPS")
        Dim pedidos = Path.Combine(Environment.GetEnvironmentVariable("CYRELIN_STATE"), "firmware.log")
        Try
            AtualizacaoTests.Publicar(exe, File.GetLastWriteTime(exe))
            Dim antes = Janelas("CYRELIN - V")
            Dim primeiro = AtualizacaoTests.Iniciar(exe)
            ' The first copy is at its login: its window is shown.
            Assert.True(Programa.Esperar(Function() Janelas("CYRELIN - V").Except(antes).Any(), 180), "login")
            File.WriteAllText(Path.Combine(backups, "CYRELIN_20240101_000000.zip"), "")
            Dim copias = Directory.GetFiles(backups)
            antes = Janelas("CYRELIN - V")
            Dim nPedidos = File.ReadAllLines(pedidos).Length

            Dim segundo = Process.Start(AtualizacaoTests.Arranque(exe))
            Assert.True(Programa.Esperar(Function() AtualizacaoTests.Janela("INFORMA") <> "", 60), "mensagem")
            ' Under the message its splash opens no login.
            Assert.False(Programa.Esperar(Function() Janelas("CYRELIN - V").Except(antes).Any(), 5), "login da segunda")
            AtualizacaoTests.Xdotool("windowfocus --sync " & AtualizacaoTests.Janela("INFORMA"))
            AtualizacaoTests.Xdotool("key Return")

            Assert.True(segundo.WaitForExit(20000), "segunda em execução")
            Assert.False(primeiro.HasExited)
            Assert.Equal(copias, Directory.GetFiles(backups))
            Assert.Equal(nPedidos, File.ReadAllLines(pedidos).Length)
        Finally
            AtualizacaoTests.Terminar(pasta)
        End Try
    End Sub

    Private Shared Function Janelas(Nome As String) As String()
        Return AtualizacaoTests.Xdotool("search --onlyvisible --name """ & Nome & """").Split(ChrW(10)).Where(Function(j) j <> "").ToArray()
    End Function
End Class
