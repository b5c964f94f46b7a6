Imports System.Data.SqlClient
Imports System.IO

Partial Public Class ClsCriarBD
    'CRIAR BASE DE DADOS
    Public Shared Sub Criar_Base_de_Dados()
        Dim Con As SqlConnection
        Con = New SqlConnection(ClsLigacaoSql.StrQueryLig)

        Dim StrNome_da_BaseDB As String
        StrNome_da_BaseDB = "CYRELIN"

        ' IRÁ BUSCAR O CAMINHO DA BASE DE DADOS DENTRO DA PASTA DE INSTALAÇÃO DA APP
        Dim strLocalExecucao As String
        strLocalExecucao = IO.Path.GetDirectoryName(System.Environment.GetCommandLineArgs(0))

        'STRING PARA CRIAR AS BASES
        Dim StrScriptCreateDB As String

        StrScriptCreateDB = "USE MASTER; "

        ' No file clause is given, so SQL Server places the data and log files in its default data
        ' folder.
        StrScriptCreateDB = StrScriptCreateDB & "CREATE database " & StrNome_da_BaseDB

        Dim cmd As New SqlCommand(StrScriptCreateDB, Con)
        ' Every failure is swallowed, including CYRELIN already existing, so the call can be
        ' repeated. Use VerificaBDExiste to learn whether the database is there.
        Try
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        Finally
            cmd.Connection.Close()
            cmd.Connection.Dispose()
        End Try

    End Sub
End Class
