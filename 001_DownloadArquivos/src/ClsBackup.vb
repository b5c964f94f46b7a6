Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO.Compression

Public Class ClsBackup
    Public Shared NomeBK As String = ""
    ''' <summary>
    ''' Trata_Erro resumes at the next statement, so a failed step never stops the later ones and
    ''' never reaches the caller.
    ''' </summary>
    Public Shared Sub Verificar()
        On Error GoTo Trata_Erro
        Dim NomeBD As String = "CYRELIN"

        Dim CurrentDir = System.Windows.Forms.Application.StartupPath
        ' Backups live beside the startup folder, in its parent folder plus BD\BACKUPS.
        Dim ExeDir1 = Path.GetDirectoryName(CurrentDir)
        Dim PathBK As String = ExeDir1 + "\" + "BD" + "\" + "BACKUPS" + "\"

        ' Empties the folder first, so only the new backup is left for zipping.
        Dim files As String() = Directory.GetFiles(PathBK)
        For Each arquivo As String In files
            File.Delete(arquivo)
        Next

        ClsBackup.NomeBK = "CYRELIN" + "_" + DateTime.Now.ToString("yyyyMMdd_HHmmss") + ".BAK"

        Dim ConexaoMaster = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;" + "database=" + NomeBD
        Dim ConectaMaster As New SqlConnection(ConexaoMaster)
        ConectaMaster.Open()

        Dim comand As New SqlCommand
        comand.CommandType = CommandType.Text
        comand.CommandText = "BACKUP DATABASE " + NomeBD + " TO DISK=@Destino"
        comand.Parameters.AddWithValue("@Destino", PathBK + NomeBK)
        comand.Connection = ConectaMaster

        comand.ExecuteNonQuery()

        ConectaMaster.Close()
        ConectaMaster.Dispose()
        comand.Dispose()
        Exit Sub

Trata_Erro:
        Resume Next

    End Sub

    Public Shared Sub CompressZipBD()
        Dim CurrentDir = System.Windows.Forms.Application.StartupPath
        Dim ExeDir1 = Path.GetDirectoryName(CurrentDir)
        Dim PathBK As String = ExeDir1 + "\" + "BD" + "\" + "BACKUPS" + "\"

        ' Needs NomeBK set by Verificar. On an empty name, Substring throws here, before the error
        ' handler is armed.
        Dim DeleteNomeBK As String = ClsBackup.NomeBK.Substring(0, ClsBackup.NomeBK.Length - 4) + ".zip"

        On Error GoTo Trata_Erro

        Dim Diretorio As String = PathBK
        Dim Arquivo As String = DeleteNomeBK
        ' Only the backup Verificar just wrote goes into the zip, which is written beside it.
        Using Zip As ZipArchive = ZipFile.Open(Diretorio + Arquivo, ZipArchiveMode.Create)
            Zip.CreateEntryFromFile(Diretorio + ClsBackup.NomeBK, ClsBackup.NomeBK, CompressionLevel.Optimal)
        End Using

        If Len(Dir(Diretorio + ClsBackup.NomeBK)) > 0 Then
            File.Delete(Diretorio + ClsBackup.NomeBK)
            Exit Sub
        End If

Trata_Erro:
        ' Only error 57 resumes. Any other error ends the routine without reporting it.
        If Err.Number = 57 Then
            Resume Next
        End If
    End Sub


End Class
