Imports System.IO

''' <summary>The program's folders (ClsCriarPastas, from FrmSplash), CYRELIN.ini (FrmLoginV2) and the backups
''' folder under Documents, on the paths the code builds with "\" (run with MONO_IOMAP=all). The program's
''' folder is the tests' folder, where it runs.</summary>
<Collection("Programa")>
Public Class PastasTests

    Private Shared ReadOnly Pastas As String() = {"BD", "BD/BACKUPS", "BD/RESTORE", "DLLS", "DOCS", "DOCS/PT", "DOCS/ES", "DOCS/FR",
                                                  "DOCS/EN", "DOCS/DE", "IMPORT", "JSON", "LOG", "MAPAS", "WEBCAM", "DSR", "IMAGENS",
                                                  "IMAGENS/ERROS", "OUTROS", "FONTES"}

    <Fact>
    Public Sub OArranqueCriaAsPastasEOCYRELINIniNaPastaDoPrograma()
        Dim raiz = Application.StartupPath
        For Each pasta In Pastas
            Assert.True(Directory.Exists(Path.Combine(raiz, pasta)), pasta)
        Next
        Assert.True(File.Exists(Path.Combine(raiz, "CYRELIN.ini")))
        ' Nothing named with a backslash (as "net48\BD") beside or in the program's folder.
        Assert.Empty(Directory.GetFileSystemEntries(Path.GetDirectoryName(raiz)).Concat(Directory.GetFileSystemEntries(raiz)) _
                     .Where(Function(n) Path.GetFileName(n).Contains("\")))
        ' FrmSplash copies BD\BACKUPS under Documents.
        Assert.True(Directory.Exists(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "CYRELIN", "BD", "BACKUPS")))
    End Sub

    <Fact>
    Public Sub CriarRefazAPastaQueFaltaEEsvaziaWebcamEErros()
        Dim raiz = Application.StartupPath
        Directory.Delete(Path.Combine(raiz, "JSON"), True)
        File.WriteAllText(Path.Combine(raiz, "WEBCAM", "foto.jpg"), "x")
        File.WriteAllText(Path.Combine(raiz, "IMAGENS", "ERROS", "erro.jpg"), "x")

        Programa.Fazer(Sub() CYRELIN.ClsCriarPastas.Criar())

        Assert.True(Directory.Exists(Path.Combine(raiz, "JSON")))
        Assert.Empty(Directory.GetFiles(Path.Combine(raiz, "WEBCAM")))
        Assert.Empty(Directory.GetFiles(Path.Combine(raiz, "IMAGENS", "ERROS")))
    End Sub
End Class
