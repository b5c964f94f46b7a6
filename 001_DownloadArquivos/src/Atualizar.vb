Imports System.ComponentModel
Imports System.IO
Imports System.IO.Compression
Imports System.Net
Imports System.Threading
Imports Microsoft.Win32

Public Class Atualizar
    Private uriOrigem As Uri
    Private arquivoDestino As String
    Private ReadOnly downloading As WebClient = New WebClient
    Private timerID As IntPtr = 0
    Private velocidadeDownload As Integer = 0, velocidadeMaxima As Integer = 1
    Private BytesAtuais As Long, BytesAnteriores As Long
    Private tamanhoDownload As Long = 0
    Private tempoInicio As Long
    Private tempoDecorrido As TimeSpan
    Private tempoRestante As TimeSpan
    Private tempoRestanteMedia As Double

    Public Sub DefineTratamentoEventos()
        'Adiciona o tratamento de eventos ao objeto downloading(WebClient)

        Try
            AddHandler downloading.DownloadProgressChanged, AddressOf Me.PegaDownloadEmProgresso
            AddHandler downloading.DownloadFileCompleted, AddressOf Me.DownloadTerminou

            'Adiciona o tratamento de eventos ao objeto SystemEvents do Namespace Microsoft.Win32.
            'Necessário para disparar atualizações de tempo para executar cálculos para exibição
            AddHandler SystemEvents.TimerElapsed, AddressOf Me.AtualizaDownload
        Catch ex As Exception
            MessageBox.Show(ex.Message, "  Info!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            RollBack()
        End Try
    End Sub

    Private Sub Atualizar_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ClsRoundObjetos.ArredondaObjetos(Me)
        ClsRoundObjetos.ArredondaObjetos(pgbarDownload)

        LblDesc.Text = ClsIdioma.Traducoes("Aguarde enquanto se processa a atualização do")
        LblDesc1.Text = ClsIdioma.Traducoes("software")
        LblDesc2.Text = ClsIdioma.Traducoes("para a nova versão") & "."
        lblEstado.Text = ClsIdioma.Traducoes("Atualização de Software") + "!"
        lblTempoDecorrido.Text = ClsIdioma.Traducoes("Tempo Decorrido") & " : "
        lblTempoRestante.Text = ClsIdioma.Traducoes("Tempo Restante") & " : "

        'Define o método para tratar cada tipo de evento do objeto WebClient downloading
        DefineTratamentoEventos()

        Try
            Dim PastaRede As String = Application.StartupPath
            Dim PastaLocalDISCO As String = Application.StartupPath
            Dim FirmWare As String = String.Empty

            'Indentifica o disco local de alocação do software CYRELIN
            FirmWare = Path.GetDirectoryName(PastaLocalDISCO)

            'Limpa todos os ficheiros *.EXE_OLD  numa pasta onde foi alocado o software CYRELIN
            For Each found As String In Directory.GetFiles(FirmWare, "*_OLD")
                File.Delete(found)
            Next

            'Efectua Backup da Base de Dados Automaticamente Antes da Actualizacao
            ClsBackup.Verificar()
            ClsBackup.CompressZipBD()

            'Permite o refresh da interface gráfica na WIndow Forms durante o processamento de eventos.
            Call Application.DoEvents()

            'Inicializações de variáveis usados para exibição de velocidade e tempo
            BytesAtuais = 0
            BytesAnteriores = 0
            velocidadeDownload = 0
            velocidadeMaxima = 0
            pgbarDownload.Value = 0

            'Executa o download
            uriOrigem = New Uri(txtOrigemDownload.Text)

            'Cria um temporizador para SystemEvents.
            'Este cronômetro será usado para disparar nossos eventos de clock
            timerID = SystemEvents.CreateTimer(1000)

            'Faz uma pausa para assegurar que o objeto "SystemEvents" tem tempo de realizar a inicialização,
            'antes de chamar os seus métodos e propriedades.
            Call Thread.Sleep(1000)

            FazDownload()

            'Inicializações de variáveis para exibição de estatísticas
            tempoInicio = Now.Ticks
        Catch ex As Exception
            MessageBox.Show(ex.Message, "  Info!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            RollBack()
        End Try
    End Sub


    Public Sub AtualizaDownload(ByVal sender As Object, ByVal e As TimerElapsedEventArgs)
        'Exibe o tempo decorrido e o tempo restante 
        'Exibe velocidade com base no timer do SystemEvents
        'Note que a taxa de atualização real é definida no valor criado no pelo Systemt events

        Try
            velocidadeDownload = CInt(BytesAtuais - BytesAnteriores)

            'Calcula o Tempo Decorrido de Execução e mostra
            tempoDecorrido = TimeSpan.FromTicks(Now.Ticks - tempoInicio)
            lblTempoDecorrido.Text = ClsIdioma.Traducoes("Tempo Decorrido") & " : "
            LblTempo1.Text = String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(tempoDecorrido.TotalHours), tempoDecorrido.Minutes, tempoDecorrido.Seconds)

            If velocidadeDownload > velocidadeMaxima Then
                velocidadeMaxima = velocidadeDownload
            End If

            'Calcula o Tempo Restante de Execução e mostra somente se velocidade >=1
            If (velocidadeDownload >= 1) Then
                tempoRestanteMedia = tempoDecorrido.TotalSeconds / BytesAtuais
                tempoRestante = TimeSpan.FromSeconds(tempoRestanteMedia * (tamanhoDownload - BytesAtuais))
                lblTempoRestante.Text = ClsIdioma.Traducoes("Tempo Restante") & " : "
                LblTempo2.Text = String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(tempoRestante.TotalHours), tempoRestante.Minutes, tempoRestante.Seconds)
            End If

            'Atualiza a variável com o Último Valor obtido
            BytesAnteriores = BytesAtuais

            'Eventualmente Não Tenha sido possível, mostra a mensagem de erro descida
        Catch ex As Exception
            MessageBox.Show(ex.Message, "  Info!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            RollBack()

        End Try
    End Sub

    Public Sub FazDownload()
        Try
            'Para nos assegurar que a pasta para onde se ira efectuar o download seja sempre unica,
            'é melhor ir a aplicação que abre o download, do que escrever um valor fixo

            Dim localPath As String = Application.StartupPath
            Dim FirmWare As String = String.Empty

            FirmWare = Path.GetDirectoryName(localPath)

            txtDestinoDownload.Text = FirmWare & "\CYRELIN.zip"

            'Guarda em memória para ser utilizado no case TerminouDownload
            arquivoDestino = txtDestinoDownload.Text

            'Executa o download.

            downloading.DownloadFileAsync(uriOrigem, arquivoDestino)

            'Possiveis causas de exceção; Não possuir acesso à Net Cabo por Fora -; Net ON - mas server FTP/VPN Timeout

        Catch ex As Exception
            MessageBox.Show(ex.Message, "  Info!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            RollBack()
        End Try
    End Sub

    Public Sub DownloadTerminou(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

        Try
            If timerID <> IntPtr.Zero Then
                'Termina o Temporizador de SystemEvents quando terminar o download.
                'Isso é realmente importante porque seus disparos de eventos podem
                'interromper um segmento UI que está processando tarefas pode causar
                'problemas se o usuário quiser fechar o aplicativo
                'Win32.KillTimer exige que passemos o ID do temporizador que nos é fornecido
                'através de "SystemEvents"
                SystemEvents.KillTimer(timerID)
                timerID = Nothing
            End If

            Dim PastaLocalDISCO As String = Application.StartupPath
            Dim FirmWare As String = String.Empty

            FirmWare = Path.GetDirectoryName(PastaLocalDISCO)

            If e.Error IsNot Nothing Then Throw e.Error

            Dim FicheiroZip As String = FirmWare & "\CYRELIN.zip"
            Dim VersaoNova As Boolean

            Using Zip As ZipArchive = ZipFile.OpenRead(FicheiroZip)
                'Só atualiza quando o CYRELIN.exe do ZIP é mais recente do que o instalado (data do ficheiro; o ZIP guarda-a ao par de segundos)
                VersaoNova = Zip.GetEntry("CYRELIN.exe").LastWriteTime.DateTime > File.GetLastWriteTime(FirmWare & "\CYRELIN.exe").AddSeconds(2)

                If VersaoNova = True Then
                    'Renomeia o processo principal CYRELIN.exe com "* .exe_OLD"
                    My.Computer.FileSystem.RenameFile(FirmWare & "\CYRELIN.exe", "CYRELIN.exe" & "_" & System.DateTime.Now.ToString("yyyyMMdd") & "_" & "OLD")

                    'Se o processo de UPDATE estiver a ser executado então termina as aplicações CYRELIN que poderão  estar abertas, 
                    'libertando o . EXE para ser substituído pelo novo
                    'Em Mono os programas .NET têm o nome do mono: aí o CYRELIN reconhece-se pela linha de comando (mono ... CYRELIN.exe)
                    Dim Processos() As Process = Process.GetProcessesByName("CYRELIN").Concat(Process.GetProcesses().Where(
                        Function(P) File.Exists("/proc/" & P.Id & "/cmdline") AndAlso
                            File.ReadAllText("/proc/" & P.Id & "/cmdline").Split(ChrW(0)).Skip(1).Any(Function(A) Path.GetFileName(A) = "CYRELIN.exe"))).ToArray()
                    For Each ndx In Processos
                        ndx.Kill()
                    Next

                    'Extrai o conteúdo do ficheiro ZIP para listagem de ficheiros para EXE, substituindo os que já existem
                    For Each Entrada As ZipArchiveEntry In Zip.Entries
                        Directory.CreateDirectory(Path.GetDirectoryName(FirmWare & "\" & Entrada.FullName))
                        If Entrada.Name <> "" Then Entrada.ExtractToFile(FirmWare & "\" & Entrada.FullName, True)
                    Next
                End If
            End Using

            If File.Exists(FicheiroZip) = True Then
                File.Delete(FicheiroZip)
            End If

            'Sem versão mais recente termina, e o CYRELIN que o chamou continua
            If VersaoNova = False Then End

            'Mensagem de Informação que informa o utilizador para proceder à atuailziçao do programa
            MessageBox.Show(ClsIdioma.Traducoes("O software CYRELIN foi atualizado com sucesso") & "!", ClsIdioma.Traducoes("Update").ToUpper() & " CYRELIN", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Process.Start(Path.Combine(Path.GetDirectoryName(PastaLocalDISCO), "CYRELIN.exe"))

            End 'Termina a aplicação
        Catch ex As Exception
            MessageBox.Show(If(e.Error IsNot Nothing, e.Error.Message, ex.Message), "  Info!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            RollBack()
        End Try
    End Sub

    Public Sub PegaDownloadEmProgresso(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
        'exibe o andamento do download
        Try
            pgbarDownload.Value = e.ProgressPercentage
            lblProgresso.Text = ClsIdioma.Traducoes("Progresso") & " : " & e.ProgressPercentage.ToString() + "%"
            tamanhoDownload = e.TotalBytesToReceive
            BytesAtuais = e.BytesReceived
        Catch ex As Exception
            MessageBox.Show(ex.Message, "  Info!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            RollBack()

        End Try
    End Sub
    Public Sub RollBack()
        'Rotina que faz o roll Back das ações de actualização em caso de falha
        Dim FirmWare As String = Application.StartupPath
        Dim FirmWareAUX As String = Path.GetDirectoryName(FirmWare) + "\" + "CYRELIN.zip"

        If File.Exists(FirmWareAUX) = True Then
            File.Delete(FirmWareAUX)
        End If
        Dim PastaLocalDISCO As String = Application.StartupPath : Dim FirmWareRAIZ As String = String.Empty
        FirmWareRAIZ = Path.GetDirectoryName(PastaLocalDISCO)

        If File.Exists(FirmWareRAIZ + "\CYRELIN.exe" & "_" & System.DateTime.Now.ToString("yyyyMMdd") & "_" & "OLD") Then
            My.Computer.FileSystem.RenameFile(FirmWareRAIZ + "\CYRELIN.exe" & "_" & System.DateTime.Now.ToString("yyyyMMdd") & "_" & "OLD", "CYRELIN.exe")

            'Só reinicia o CYRELIN que a atualização terminou; antes disso, o que espera por este programa continua
            Process.Start(Path.Combine(FirmWareRAIZ, "CYRELIN.exe"))
        End If

        End
    End Sub

End Class
