Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Classe para Receber Modos de Pagamento
''' </summary>
''' <remarks>Modulo Gestão Lojas - Configuração
''' </remarks>
Public Class ClsReceberModosPagamento

    ''' <summary>
    ''' Set only by RetKO, to the description of the error that stopped the import. The caller
    ''' clears it before a run.
    ''' </summary>
    Public Shared Controlo As String = ""

    ''' <summary>
    ''' Downloads the terminal's payment modes (GET /year/modospagamento) in pages of 100 and
    ''' inserts or updates the current company's MODOSPAGAMENTO rows: Mpay_number from
    ''' "mpay_number", Descricao from "descricao", Type from "type", one field per line as
    ''' ClsReceberIVAS reads them. Tabela is used only in the existence check and is joined into
    ''' the SQL text, so it must be a plain table name.
    ''' </summary>
    Public Shared Sub Recebe_pedido(IP As String, porta As Integer, Tabela As String)
        Dim StrModos As String = ""
        Dim pTamanho As Long = 0
        Dim pAtual As String = ""
        Dim pPosicao As Long = 0
        Dim pNumero As String = ""
        Dim pDescricao As String = ""
        Dim pTipo As String = ""
        Dim pAllLimit As String = ""
        Dim pcont As Long = 0
        Dim TamanhoLinha2 As Long = 0
        Dim pUltimoNumero As String = ""
        ' Every run-time error, whatever its cause, ends at RetKO with the connection message. The
        ' real cause is kept only in Controlo.
        On Error GoTo RetKO
RetryPac:
        Dim request As HttpWebRequest = HttpWebRequest.Create("http://" & IP & ":" & porta & "/year/" & "modospagamento" & pAllLimit)
        request.Timeout = 1000
        Dim response As WebResponse = request.GetResponse()
        Application.DoEvents()
        Dim responseStream As Stream = response.GetResponseStream()
        ' STREAM DE DADOS PARA VARIAVEL
        Dim my_byte(1000) As Byte
        Dim chunks As New List(Of Byte)
        Dim byte_number As Integer
        byte_number = responseStream.Read(my_byte, 0, my_byte.Length)

        While byte_number <> 0
            For i = 0 To byte_number - 1
                chunks.Add(my_byte(i))
            Next i
            byte_number = responseStream.Read(my_byte, 0, my_byte.Length)
        End While
        response.Close()
        'TRATAMENTO DA MENSAGEM COM OS VALORES OBTIDOS
        StrModos = Replace(Replace(Encoding.UTF8.GetString(chunks.ToArray()), "[", ""), "]", "")
        While StrModos <> ""
            pPosicao = InStr(1, StrModos, "}")
            If pPosicao > 0 Then
                pAtual = Microsoft.VisualBasic.Left(StrModos, pPosicao)
                StrModos = Mid(StrModos, pPosicao + 1)
                pcont += 1
                ' mpay_number and type are read as unquoted values (+1, -2), and descricao as a
                ' quoted one (+3, -5): one field per line, a trailing comma and an LF.
                ' Numero
                pPosicao = InStr(1, pAtual, Chr(34) & "mpay_number" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(CInt(pPosicao), pAtual, Chr(10))
                pNumero = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' A record with an empty number is skipped before any database call.
                If Trim(pNumero) = "" Then GoTo ProximoVolta
                pUltimoNumero = pNumero
                ' Descricao
                pPosicao = InStr(1, pAtual, Chr(34) & "descricao" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(CInt(pPosicao), pAtual, Chr(10))
                pDescricao = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' Tipo
                pPosicao = InStr(1, pAtual, Chr(34) & "type" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(CInt(pPosicao), pAtual, Chr(10))
                pTipo = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))

                Dim ConProcedimentos As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim cmdprocedimentos As New SqlCommand("SELECT COUNT(*) FROM " & Tabela & " WITH(NOLOCK) WHERE MPAY_NUMBER = @Numero AND CODEMPRESA = @CodEmpresa", ConProcedimentos)
                cmdprocedimentos.Parameters.AddWithValue("@Numero", pNumero)
                cmdprocedimentos.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                ConProcedimentos.Open()
                Dim cmdSqlInsert As SqlCommand
                If cmdprocedimentos.ExecuteScalar() <> 0 Then
                    cmdSqlInsert = New SqlCommand("UPDATE MODOSPAGAMENTO SET Descricao = @Descricao, Type = @Type WHERE Mpay_number = @Numero AND CODEMPRESA = @CodEmpresa", ConProcedimentos)
                Else
                    cmdSqlInsert = New SqlCommand("INSERT INTO MODOSPAGAMENTO (CodEmpresa, Mpay_number, Descricao, Type) VALUES (@CodEmpresa, @Numero, @Descricao, @Type)", ConProcedimentos)
                End If
                cmdSqlInsert.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                cmdSqlInsert.Parameters.AddWithValue("@Numero", pNumero)
                cmdSqlInsert.Parameters.AddWithValue("@Descricao", pDescricao)
                cmdSqlInsert.Parameters.AddWithValue("@Type", pTipo)
                'EXECUTA A QUERY
                cmdSqlInsert.ExecuteNonQuery()
                ConProcedimentos.Close()
                ConProcedimentos.Dispose()
                TamanhoLinha2 = TamanhoLinha2 + 1
            Else
                StrModos = ""
            End If
ProximoVolta:
            'QUANDO EXISTIR MAIS QUE 100 modos PARA IMPORTAR
            If pcont = 100 Then
                ' The next page seeks from the last non-empty number read and asks for up to 100
                ' records.
                pAllLimit = "?seek={""mpay_number"":""" & pUltimoNumero & """}&limit=100"
                pcont = 0
                GoTo RetryPac
            End If
        End While
        ' Shows the rows written across all pages. Reached only after the last page has been read
        ' without error.
        FrmReceberModosPagamento2.MyInstance.TxtLoja1OK.Text = TamanhoLinha2
        Exit Sub
RetKO:
        MsgBox(ClsIdioma.Traducoes("Não é possível estabelecer ligação com servidor remoto!"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "INFORMAÇÃO")
        ClsReceberModosPagamento.Controlo = Err().Description
    End Sub

End Class
