' Shows the splash screen and prepares the program before login. Load first checks for another
' running copy, and if one exists it disposes the timers and closes. Otherwise it resets several
' settings and creates the documents backup folder. If the SQL connection test succeeds, it also
' runs the updater and waits for it, then prepares folders, the uninstaller, the database and the
' backups. Afterwards three designer timers animate the screen. TimerBarra also runs three
' one-time setup calls, then hands over to FrmLoginV2.
Imports System.Data.SqlClient
Imports System.IO
Public Class FrmSplash

    ''' <summary>
    ''' Public, so other code can read or set these message texts; this form never uses them.
    ''' </summary>
    Public msgLicenca As String
    Public caixalicenca As String
    Public msgLicInativa As String
    Public msgFecharLogin As String
    Public msgFecharLoginInfoTipo As String
    Public msgBD As String

    ''' <summary>
    ''' Flags that make each setup call in TimerBarra_Tick run on one tick only, even though the
    ''' timer keeps firing.
    ''' </summary>
    Public Traducoes As Boolean = False
    Public Intancias As Boolean = False
    Public AlteraEstruturas As Boolean = False

    Private Sub FrmSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim Prc As Process = Process.GetCurrentProcess()
        ' Another process with the same name but a different Id counts as a running copy.
        Dim running As Boolean = Process.GetProcessesByName(Prc.ProcessName).Any(Function(P) P.Id <> Prc.Id)
        ' Under Mono the other programs are named after mono: there CYRELIN is known by its command line (mono ... CYRELIN.exe).
        running = running OrElse Process.GetProcesses().Any(Function(P) P.Id <> Prc.Id AndAlso File.Exists("/proc/" & P.Id & "/cmdline") AndAlso
            File.ReadAllText("/proc/" & P.Id & "/cmdline").Split(ChrW(0)).Skip(1).Any(Function(A) Path.GetFileName(A) = "CYRELIN.exe"))

        My.Settings.VersaoAposFree = True
        My.Settings.VrsFREE = True
        My.Settings.IPLigacao = ""

        ' Saves the three forced values at once, before the single-copy check can close the form.
        My.Settings.Save()

        ' An empty demo-file path resets every demo import setting to its default, with TempoDemos
        ' set to 9.
        If My.Settings.PathFileDemos = "" Then
            My.Settings.PathFileDemos = ""
            My.Settings.TempoDemos = "9"
            My.Settings.ChkDemo = False
            My.Settings.VCodigoDemo = ""
            My.Settings.VCEAN = ""
            My.Settings.VCPreco = ""
            My.Settings.VCDesignacao1 = ""
            My.Settings.VCDesignacao2 = ""
            My.Settings.VCUnidade = ""
            My.Settings.VCSeparador = ""
            My.Settings.VCFamilia = ""
            My.Settings.VCIva = ""
            My.Settings.VCPreco2 = ""
            My.Settings.VCPreco3 = ""
            My.Settings.VCPreco4 = ""
            My.Settings.ExtensionFileImport = ""
            My.Settings.VCInformacao = False
            My.Settings.Save()
        End If

        If My.Settings.IPLigacao = "127.0.0.1" Then
            My.Settings.IPLigacao = ""
            My.Settings.Save()
        End If

        If running Then
            ' A second copy does nothing else: the designer's timers (all in components) would tick under the
            ' message and open its login, and the rest of this Load would run the updater and the backups.
            components.Dispose()
            MsgBox(ClsIdioma.Traducoes("O Software CYRELIN já está em execução!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
            Me.Close()
            Exit Sub
        Else
        End If

        Dim diretoria As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim caminhoComSubdiretorios As String

        Dim item As String = "\CYRELIN\BD\BACKUPS"

        caminhoComSubdiretorios = IO.Path.Combine(diretoria, item)

        ' A failed create for lack of access is swallowed, so Load goes on without the folder.
        If (IO.Directory.Exists(caminhoComSubdiretorios) = False) Then
            Try
                IO.Directory.CreateDirectory(diretoria & caminhoComSubdiretorios)
            Catch ex As UnauthorizedAccessException

            End Try
        End If

        ' When the connection test fails, the splash only gets its image and rounded shape; the
        ' updater, database and backup steps are skipped.
        If (ClsLigacaoSql.TestarLigacao = False) Then
            PBQORE.Image = My.Resources.CYRELIN_splash_screen_load
            ClsRoundForms.ArredondaForm(Me)
        Else

            ' The full path has only "/" under Mono (MONO_IOMAP): a program started by a path with "\" can't load the DLLs beside it.
            Dim UpdateCYRELIN As String = IO.Path.GetFullPath(Application.StartupPath & "\OUTROS\UPDATE CYRELIN.exe")

            Dim startInfo As New ProcessStartInfo(UpdateCYRELIN)

            ' Not redirected: nothing reads the updater's output, and the CYRELIN it starts after an update inherits it
            ' under Mono; with this program (the reader) ended by the updater, that start's first write ended it.
            startInfo.RedirectStandardError = False
            startInfo.RedirectStandardOutput = False
            startInfo.CreateNoWindow = False
            startInfo.WindowStyle = ProcessWindowStyle.Hidden
            startInfo.UseShellExecute = False

            Dim processoUpdate As Process = Process.Start(startInfo)

            ' Blocks Load, and so the UI thread, until the updater ends; the timer ticks are
            ' handled only after that.
            processoUpdate.WaitForExit()

            PBQORE.Image = My.Resources.CYRELIN_splash_screen_load
            ClsRoundForms.ArredondaForm(Me)
            ClsCriarPastas.Criar()
            ' A reinstall's new uninstaller replaces the one an earlier start renamed.
            If File.Exists(Application.StartupPath & "\unins000.exe") Then
                My.Computer.FileSystem.MoveFile(Application.StartupPath & "\unins000.exe", Application.StartupPath & "\Uninstall CYRELIN.exe", True)
            End If
            If File.Exists(Application.StartupPath & "\unins000.dat") Then
                My.Computer.FileSystem.MoveFile(Application.StartupPath & "\unins000.dat", Application.StartupPath & "\Uninstall CYRELIN.dat", True)
            End If
            ' The database and tables are created before UpdateNullImage and UpdatePerfilNull run;
            ' the flag is then cleared and saved.
            If My.Settings.VersaoAposFree = True Then
                ClsCriarBD.Criar_Base_de_Dados()
                ClsCriarTabelas.Criar_Tabelas()
                My.Settings.VersaoAposFree = False
                My.Settings.Save()
            End If

            UpdateNullImage()
            UpdatePerfilNull()

            ' The final True overwrites files with the same names in the documents backup folder.
            My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\BD\BACKUPS\", diretoria & caminhoComSubdiretorios & "\", True)

        End If

    End Sub

    Private Sub TimerBarra_Tick(sender As Object, e As EventArgs) Handles TimerBarra.Tick

        ' Grows 2 pixels per tick; a bar starting at width 0 would pass 600 on tick 301, at width
        ' 602.
        PB_Barra.Width += 2

        If PB_Barra.Width > 600 Then
            ' All three timers are disposed before the form is hidden, so no tick can run again or
            ' show the login twice.
            TimerBarra.Dispose()
            TimerCarrinho.Dispose()
            TimerAguarde.Dispose()
            Me.Hide()
            FrmLoginV2.Show()
        Else
            ' On the first tick that doesn't finish the bar, all three flags are false, so all
            ' three calls run together on that tick.
            If Traducoes = False Then
                ClsIdioma.Traducoes("")
                Traducoes = True
            End If
            If Intancias = False Then
                ClsVerificarSQLInstalado.Verifica_Instancias()
                Intancias = True
            End If
            If AlteraEstruturas = False Then
                ClsAlterarEstruturas.Alterar_Tabelas()
                AlteraEstruturas = True

            End If

        End If

    End Sub

    Private Sub TimerAguarde_Tick(sender As Object, e As EventArgs) Handles TimerAguarde.Tick
        ' Flips visibility on each tick, so one full blink takes two ticks.
        If LblAguarde.Visible = True Then
            LblAguarde.Visible = False
        Else
            LblAguarde.Visible = True
        End If
    End Sub

    Private Sub TimerCarrinho_Tick(sender As Object, e As EventArgs) Handles TimerCarrinho.Tick
        ' Moves 2 pixels right per tick with no limit; it stops only when TimerBarra disposes this
        ' timer.
        PBCarrinho.Location = New Point(PBCarrinho.Location.X + 2, PBCarrinho.Location.Y)
        ' Handles pending window messages so the moved image is redrawn at once.
        Application.DoEvents()
    End Sub

End Class
