Imports System.IO
Imports System.IO.Compression

''' <summary>
''' The updater (OUTROS/UPDATE CYRELIN.exe) as FrmSplash runs it at every start: a copy of the program in a
''' folder of its own is started as its own process (mono CYRELIN.exe); its splash starts the updater and
''' waits for it; the firmware stand-in (stubs/Firmware, reached through http_proxy) serves the release from
''' its folder. The updater replaces CYRELIN.exe only when the CYRELIN.exe in the zip is newer (later dated)
''' than the installed one. Those processes' windows are found and answered with xdotool.
''' </summary>
<Collection("Programa")>
Public Class AtualizacaoTests

    ' Where the firmware stand-in serves http://firmware.example/Cyrelin/CYRELIN.zip from (stubs/start.sh).
    Private Shared ReadOnly Lancamento As String = Path.Combine(If(Environment.GetEnvironmentVariable("CYRELIN_FIRMWARE"),
        Path.Combine(Environment.GetEnvironmentVariable("CYRELIN_STATE"), "firmware")), "Cyrelin", "CYRELIN.zip")

    <Fact>
    Public Sub ArranqueComAVersaoInstaladaFazBackupESegueParaOLogin()
        Dim pasta = Instalar()
        Dim exe = Path.Combine(pasta, "CYRELIN.exe")
        Dim data = File.GetLastWriteTime(exe)
        Try
            Publicar(exe, data)
            ' A reinstall wrote a new uninstaller beside the one an earlier start renamed.
            File.WriteAllText(Path.Combine(pasta, "unins000.exe"), "nova")
            File.WriteAllText(Path.Combine(pasta, "Uninstall CYRELIN.exe"), "antiga")
            Dim cyrelin = Iniciar(exe)
            Assert.True(Programa.Esperar(Function() File.Exists(Path.Combine(pasta, "CYRELIN.ini")), 180), "login")
            Assert.Equal("nova", File.ReadAllText(Path.Combine(pasta, "Uninstall CYRELIN.exe")))
            Assert.False(File.Exists(Path.Combine(pasta, "unins000.exe")))

            ' Nothing replaced: the same CYRELIN.exe, no _OLD, no zip left, the program that waited goes on.
            Assert.Equal(data, File.GetLastWriteTime(exe))
            Assert.Empty(Directory.GetFiles(pasta, "*_OLD"))
            Assert.False(File.Exists(Path.Combine(pasta, "CYRELIN.zip")))
            Assert.False(cyrelin.HasExited)
            ' The database backup, zipped alone, and the splash's copy of it under Documents.
            Dim zip = Assert.Single(Directory.GetFiles(Path.Combine(pasta, "BD", "BACKUPS")))
            Using arquivo = ZipFile.OpenRead(zip)
                Dim entrada = Assert.Single(arquivo.Entries)
                Assert.Equal(Path.GetFileNameWithoutExtension(zip) & ".BAK", entrada.Name)
                Assert.True(entrada.Length > 0)
            End Using
            Assert.True(File.Exists(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "CYRELIN", "BD", "BACKUPS", Path.GetFileName(zip))))
        Finally
            Terminar(pasta)
        End Try
    End Sub

    <Fact>
    Public Sub ArranqueComVersaoNovaSubstituiOCYRELINReiniciaUmaVezEChegaAoLogin()
        Dim pasta = Instalar()
        Dim exe = Path.Combine(pasta, "CYRELIN.exe")
        Dim nova = File.GetLastWriteTime(exe).AddHours(1)
        Try
            ' The release: a CYRELIN.exe built an hour after the installed one.
            Publicar(exe, nova)
            Dim primeiro = Iniciar(exe)

            ' Before its message the updater ended the CYRELIN that waited for it, kept the old exe beside
            ' (CYRELIN.exe_<date>_OLD) and put the new one in place.
            Assert.True(Programa.Esperar(Function() Janela("UPDATE CYRELIN") <> "", 180), "mensagem")
            Assert.True(primeiro.WaitForExit(10000))
            Assert.True(File.Exists(exe & "_" & Date.Now.ToString("yyyyMMdd") & "_OLD"))
            Assert.True(Math.Abs((File.GetLastWriteTime(exe) - nova).TotalSeconds) <= 2)
            Xdotool("windowfocus --sync " & Janela("UPDATE CYRELIN"))
            Xdotool("key Return")

            ' It starts CYRELIN again, once; that start's updater finds nothing newer (and clears the _OLD)
            ' and the program reaches the login.
            Assert.True(Programa.Esperar(Function() File.Exists(Path.Combine(pasta, "CYRELIN.ini")), 180), "login")
            Assert.Single(Processos(Function(a) a = exe))
            Assert.Empty(Directory.GetFiles(pasta, "*_OLD"))
            Assert.True(Math.Abs((File.GetLastWriteTime(exe) - nova).TotalSeconds) <= 2)
        Finally
            Terminar(pasta)
        End Try
    End Sub

    ''' <summary>A copy of the program as installed: CYRELIN.exe with what it loads, OUTROS with the updater,
    ''' and BD\BACKUPS as an earlier start left it. The login (FrmLoginV2) writes CYRELIN.ini there as it opens.</summary>
    Friend Shared Function Instalar() As String
        Dim pasta = Path.Combine(Path.GetTempPath(), "cyrelin-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(pasta, "OUTROS"))
        Directory.CreateDirectory(Path.Combine(pasta, "BD", "BACKUPS"))
        For Each f In {"CYRELIN.exe", "CYRELIN.exe.config", "Microsoft.VisualBasic.PowerPacks.Vs.dll"}
            File.Copy(Path.Combine(Application.StartupPath, f), Path.Combine(pasta, f))
        Next
        For Each f In Directory.GetFiles(Path.Combine(Application.StartupPath, "OUTROS"))
            File.Copy(f, Path.Combine(pasta, "OUTROS", Path.GetFileName(f)))
        Next
        Return pasta
    End Function

    ''' <summary>Publishes a release on the firmware stand-in: a zip holding Exe as CYRELIN.exe, dated Data.</summary>
    Friend Shared Sub Publicar(Exe As String, Data As Date)
        Directory.CreateDirectory(Path.GetDirectoryName(Lancamento))
        File.Delete(Lancamento)
        Using zip = ZipFile.Open(Lancamento, ZipArchiveMode.Create)
            Dim entrada = zip.CreateEntry("CYRELIN.exe")
            entrada.LastWriteTime = Data
            Using destino = entrada.Open(), origem = File.OpenRead(Exe)
                origem.CopyTo(destino)
            End Using
        End Using
    End Sub

    Friend Shared Function Iniciar(Exe As String) As Process
        ' The splash stops at "already running" and the updater ends every CYRELIN it sees: another CYRELIN
        ' on this machine (a run beside this one that shares its process list) makes the test meaningless.
        Assert.False(Processos(Function(a) Path.GetFileName(a) = "CYRELIN.exe").Any(), "outro CYRELIN em execução nesta máquina")
        Return Process.Start(Arranque(Exe))
    End Function

    ' The display kept for the copies started as processes of their own (CYRELIN_PROCESSOS, see .ci/run), where
    ' there is one: Mono's pointer query (the forms' tooltip timers) grabs the X server and never ends when a
    ' window under the pointer goes with a process that ends meanwhile, so the runner's own forms stay apart.
    Private Shared ReadOnly Ecra As String = Environment.GetEnvironmentVariable("CYRELIN_PROCESSOS")

    ''' <summary>mono CYRELIN.exe from its folder, on that display.</summary>
    Friend Shared Function Arranque(Exe As String) As ProcessStartInfo
        Dim info As New ProcessStartInfo("mono", """" & Exe & """") With {.UseShellExecute = False, .WorkingDirectory = Path.GetDirectoryName(Exe)}
        If Ecra <> "" Then info.EnvironmentVariables("DISPLAY") = Ecra
        Return info
    End Function

    ''' <summary>Ends what runs from the copy, deletes it and publishes the installed release again.</summary>
    Friend Shared Sub Terminar(Pasta As String)
        For Each p In Processos(Function(a) a.StartsWith(Pasta))
            p.Kill()
            p.WaitForExit(5000)
        Next
        Directory.Delete(Pasta, True)
        Dim instalado = Path.Combine(Application.StartupPath, "CYRELIN.exe")
        Publicar(instalado, File.GetLastWriteTime(instalado))
    End Sub

    ''' <summary>The processes with an argument that matches (mono runs a program as "mono ... CYRELIN.exe").</summary>
    Private Shared Function Processos(Argumento As Func(Of String, Boolean)) As List(Of Process)
        Dim lista As New List(Of Process)
        For Each p In Process.GetProcesses()
            Try
                If File.ReadAllText("/proc/" & p.Id & "/cmdline").Split(ChrW(0)).Skip(1).Any(Argumento) Then lista.Add(p)
            Catch ex As IOException
            End Try
        Next
        Return lista
    End Function

    ''' <summary>The first visible window whose name holds Nome, or "".</summary>
    Friend Shared Function Janela(Nome As String) As String
        Return Xdotool("search --onlyvisible --name """ & Nome & """").Split(ChrW(10)).First()
    End Function

    Friend Shared Function Xdotool(Argumentos As String) As String
        Dim info As New ProcessStartInfo("xdotool", Argumentos) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        If Ecra <> "" Then info.EnvironmentVariables("DISPLAY") = Ecra
        Using x = Process.Start(info)
            Dim saida = x.StandardOutput.ReadToEnd()
            x.WaitForExit()
            Return saida.Trim()
        End Using
    End Function
End Class
