Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Compression
Public Class ClsBackup

    ''' <summary>
    ''' Set by Verificar and read by CompressZipBD, so Verificar must run first. While this is
    ''' empty, the Substring in CompressZipBD throws before its error handler is active.
    ''' </summary>
    Public Shared NomeBK As String = ""
    ''' <summary>
    ''' Empty after a successful backup, "Erro" after a failed one.
    ''' </summary>
    Public Shared BK As String = ""

    Public Shared Sub ApagarCopias()

        Dim intmin As Long
        Dim pasta, backup As String

        intmin = My.Settings.ApagarCopias
        pasta = System.IO.Path.GetDirectoryName(System.Environment.GetCommandLineArgs(0))
        backup = pasta & "\BD\BACKUPS\"


        ' Deletes every top-level file older than ApagarCopias days, whatever its extension. With
        ' 7, a file last written eight days ago is removed. A missing folder throws.
        For Each ficheiro In New DirectoryInfo(backup).GetFiles("*.*", SearchOption.TopDirectoryOnly) _
.Where(Function(file) file.LastWriteTime < DateTime.Now.AddDays(-intmin)).Select(Function(file) file.FullName).ToArray()

            File.Delete(ficheiro)
        Next

    End Sub

    Public Shared Sub Verificar()
        On Error GoTo ERRO

        Dim nomeDaBase = "CYRELIN"
        Dim pasta = System.IO.Path.GetDirectoryName(System.Environment.GetCommandLineArgs(0))
        Dim barra = "\"

        ' The stamp has only the day, so a second backup on the same day reuses the name and WITH
        ' INIT overwrites it.
        NomeBK = "CYRELIN_" & DateTime.Now.ToString("yyyyMMdd") & ".BAK"

        Dim StrQueryLig = ClsLigacaoSql.StrQueryLig

        Dim myConnection As New System.Data.SqlClient.SqlConnection(StrQueryLig)
        Dim myCommand As SqlCommand

        myConnection.Open()

        Dim myQueryy As New SqlCommand
        myQueryy.CommandType = CommandType.Text
        ' The SQL Server service resolves the TO DISK path on its own machine.
        myQueryy.CommandText = "BACKUP DATABASE " & nomeDaBase & " TO DISK='" & barra & NomeBK & "' WITH INIT"

        myQueryy.Connection = myConnection
        myCommand = myQueryy

        myCommand.ExecuteNonQuery()

        myConnection.Close()

        MsgBox(ClsIdioma.Traducoes("BACKUP EFETUADO COM SUCESSO"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

        BK = ""

        Exit Sub
ERRO:
        MsgBox(Err.Number & " " & Err.Description)
        BK = "Erro"
    End Sub

    Public Shared Sub CompressZipBD()
        ' Drops ".BAK" (4 characters), so CYRELIN_yyyyMMdd.BAK becomes CYRELIN_yyyyMMdd.zip.
        Dim NomeBK As String = ClsBackup.NomeBK.Substring(0, ClsBackup.NomeBK.Length - 4) & ".zip"

        On Error GoTo ERRO

        ' Only the backup Verificar just wrote goes into the zip, which is written beside it.
        Using Zip As ZipArchive = ZipFile.Open("\" & NomeBK, ZipArchiveMode.Create)
            Zip.CreateEntryFromFile("\" & ClsBackup.NomeBK, ClsBackup.NomeBK, CompressionLevel.Optimal)
        End Using


        If Len(Dir("\" & ClsBackup.NomeBK)) > 0 Then
            File.Delete("\" & ClsBackup.NomeBK)


        End If

        Exit Sub
ERRO:
        ' Only error 57 resumes. Any other error ends the sub silently and the .BAK stays.
        If Err.Number = 57 Then
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Restores CYRELIN from the last backup recorded in BACKUPS for the current company, the one
    ''' FrmConfBackupRestore shows as "Último backup". The file is read where Verificar writes it,
    ''' the root of the SQL Server host's drive, and the database is taken over from master as
    ''' ReporFabrica does.
    ''' </summary>
    Public Shared Sub Restore()
        On Error GoTo ERRO

        Dim nomeDaBase = "CYRELIN"
        Dim barra = "\"
        Dim NomeRestauro As String = ""

        Dim myConnection As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        myConnection.Open()
        Dim myQuery As New SqlCommand("SELECT TOP 1 NomeBK FROM BACKUPS WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY CONVERT(DATETIME, DATABK, 103) DESC, HORABK DESC", myConnection)
        myQuery.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim myReader As SqlDataReader = myQuery.ExecuteReader
        If myReader.Read() Then NomeRestauro = "" & myReader("NomeBK")
        myConnection.Close()

        If NomeRestauro = "" Then
            MsgBox(ClsIdioma.Traducoes("Não existem backups para restaurar") & "!", MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
            Exit Sub
        End If

        Dim myRestore As New SqlCommand("USE master; " &
                                        "ALTER DATABASE " & nomeDaBase & " SET SINGLE_USER WITH ROLLBACK IMMEDIATE; " &
                                        "RESTORE DATABASE " & nomeDaBase & " FROM DISK = @Disco WITH REPLACE; " &
                                        "ALTER DATABASE " & nomeDaBase & " SET MULTI_USER;", myConnection)
        myRestore.Parameters.AddWithValue("@Disco", barra & NomeRestauro)
        myConnection.Open()
        myRestore.ExecuteNonQuery()
        myConnection.Close()

        MsgBox(ClsIdioma.Traducoes("RESTAURO EFETUADO COM SUCESSO"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

        Exit Sub
ERRO:
        MsgBox(Err.Number & " " & Err.Description)
    End Sub

    Public Shared Sub ReporFabrica()

        Dim SqlConn As SqlConnection = New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim ip As String = My.Settings.IPLigacao
        Dim porta As String = My.Settings.PortaLigacao
        Dim utilizador As String = My.Settings.UserLigacao
        Dim pw As String = My.Settings.PwdLigacao

        Dim SqlConn2 As SqlConnection

        If ip <> "" Then
            SqlConn2 = New SqlConnection("Data Source=" & ip & "," & porta & ";Network Library=DBMSSOCN;Pooling=False;User ID=" & utilizador & ";Password=" & pw & ";Connect Timeout=5")
        Else
            SqlConn2 = New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & MdlGeral.BaseDados & ";Connect Timeout=5")
        End If

        Dim StrBase = "CYRELIN"

        Dim SqlConn3 As SqlConnection = New SqlConnection(ClsLigacaoSql.StrQueryLig)

        Dim sql3 = "USE master; "
        sql3 += "ALTER DATABASE " & StrBase & " "
        sql3 += "SET SINGLE_USER "
        ' ROLLBACK IMMEDIATE ends other sessions so the database in use does not block DROP.
        sql3 += "WITH ROLLBACK IMMEDIATE; "
        sql3 += "DROP DATABASE " & StrBase & ";"

        Dim cmd As SqlCommand = New SqlCommand(sql3, SqlConn3)
        cmd.Connection.Open()
        cmd.ExecuteNonQuery()
        cmd.Connection.Close()
        cmd.Connection.Dispose()

        ' Runs only if the drop succeeded. An exception leaves these settings unchanged.
        My.Settings.VersaoAposFree = True
        My.Settings.IPLigacao = ""
        My.Settings.Save()


    End Sub


End Class
