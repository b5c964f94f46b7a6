Partial Public Class ClsCriarBD
    ''' <summary>
    ''' Returns True only. When the database is missing it shows a message and ends the process, so
    ''' False never reaches the caller. A connection failure throws instead.
    ''' </summary>
    Public Shared Function VerificaBDExiste(ByVal database As String) As Boolean
        Dim con As String = ClsLigacaoSql.StrQueryLig
        Dim sql = "SELECT * from master.dbo.sysdatabases where name=@name"
        Dim ExistsDB As Boolean = False

        ' Check in database
        Using conexao As New System.Data.SqlClient.SqlConnection(con)
            conexao.Open()
            Using cmd As New System.Data.SqlClient.SqlCommand(sql, conexao)
                cmd.Parameters.AddWithValue("@name", If(database, String.Empty))
                Using dr = cmd.ExecuteReader
                    ExistsDB = dr.HasRows
                End Using
            End Using
        End Using

        If ExistsDB = False Then

            MsgBox(ClsIdioma.Traducoes("A BASE DE DADOS NÃO EXISTE!") + vbNewLine + ClsIdioma.Traducoes("O Software CYRELIN não irá ser iniciado!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

            ' Exit ends the process at once with code 0, without the normal form closing events.
            System.Environment.Exit(0)

        End If

        Return ExistsDB

    End Function
End Class
