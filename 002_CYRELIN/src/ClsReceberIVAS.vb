Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Classe para Receber Ivas
''' </summary>
''' <remarks>Modulo Gestão Lojas - Configuração
''' </remarks>
Public Class ClsReceberIVAS

    ''' <summary>
    ''' Set only by RetKO, to the description of the error that stopped the import. Nothing here
    ''' clears it before a run.
    ''' </summary>
    Public Shared Controlo As String = ""

    ''' <summary>
    ''' Downloads VAT rates from the server in pages and inserts or updates TAXAS rows for the
    ''' current company and fiscal zone. Tabela is used only in the existence check and is joined
    ''' into the SQL text, so it must be a plain table name.
    ''' </summary>
    Public Shared Sub Recebe_pedido(IP As String, porta As Integer, Tabela As String)
        Dim wcFamilias As New WebClient
        Dim par As String = ""
        Dim StrZfiscal As String = ""
        Dim pTamanho As Long = 0
        Dim pAtual As String = ""
        Dim pPosicao As Long = 0
        Dim pPesq As String = ""
        Dim pZonaFiscal As String = ""
        Dim pNumero As String = ""
        Dim pCodTaxa As String = ""
        Dim pDescricao As String = ""
        Dim pTaxa As String = ""
        Dim pAllLimit As String = ""
        Dim pcont As Long = 0
        Dim TamanhoLinha1 As Long = 0
        Dim TamanhoLinha2 As Long = 0
        Dim totalReg As Long = 0
        Dim pUltimoNumero As String = ""
        ' Every run-time error, whatever its cause, ends at RetKO with the connection message. The
        ' real cause is kept only in Controlo.
        On Error GoTo RetKO
RetryPac:
        ' The URL always asks for Ivas, whatever Tabela holds.
        Dim request As HttpWebRequest = HttpWebRequest.Create("http://" & IP & ":" & porta & "/year/" & "Ivas" & pAllLimit)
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
        responseStream.Close()
        response.Close()
        'APOS OBTERMOS OS DADOS SEPARADOS POR OBJETOS
        'TRATAMENTO DA MENSAGEM COM OS VALORES OBTIDOS
        StrZfiscal = Replace((Encoding.UTF8.GetString(chunks.ToArray())), "[", "")
        StrZfiscal = Replace(StrZfiscal, "]", "")
        pPosicao = InStr(1, StrZfiscal, "}")
        While StrZfiscal <> ""
            pPosicao = InStr(1, StrZfiscal, "}")
            If pPosicao > 0 Then
                pAtual = Microsoft.VisualBasic.Left(StrZfiscal, pPosicao)
                StrZfiscal = Mid(StrZfiscal, pPosicao + 1)
                pcont += 1
                TamanhoLinha1 = pcont
                'ENQUANTO HOUVER OBJETOS PARA IMPORTAR
                'IMPORTAR OS OBJETOS DENTRO DAS CHAVETAS
                ' Importar IVAS
                ' Zona Fiscal
                pPosicao = InStr(1, pAtual, Chr(34) & "zona_fiscal" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                ' zona_fiscal, numero and taxa are read as unquoted values (+1, -2), and descricao
                ' as a quoted one (+3, -5). The same one-field-per-line layout applies, with a
                ' trailing comma and an LF. Keys are matched with both quotes and the colon.
                pZonaFiscal = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' Numero
                pPosicao = InStr(1, pAtual, Chr(34) & "numero" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pNumero = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' A record with an empty number is skipped before any database call.
                If Trim(pNumero) = "" Then pAtual = "" : GoTo ProximoVolta
                pUltimoNumero = pNumero
                ' Descricao
                pPosicao = InStr(1, pAtual, Chr(34) & "descricao" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pDescricao = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' Taxa
                pPosicao = InStr(1, pAtual, Chr(34) & "taxa" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pTaxa = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' The existence check matches number, company and fiscal zone.
                Dim ConProcedimentos As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                'INSERT OS PARAMETROS NA QUERY
                Dim StrQueryProcedimentos As String = "SELECT TOP 1 * FROM " & Tabela & " WITH(NOLOCK) " &
                                                          "WHERE NUMERO = @Numero " &
                                                          "AND CODEMPRESA = @CodEmpresa" &
                                                          " AND ZONA_FISCAL = @ZonaFiscal"
                ConProcedimentos.Open()
                'EXECUTA NO SERVIDOR A QUERY 
                Dim cmdprocedimentos As New SqlCommand(StrQueryProcedimentos, ConProcedimentos)
                cmdprocedimentos.Parameters.AddWithValue("@Numero", pNumero)
                cmdprocedimentos.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                cmdprocedimentos.Parameters.AddWithValue("@ZonaFiscal", pZonaFiscal)
                'QUERY A EXECUTAR
                If cmdprocedimentos.ExecuteScalar() <> 0 Then
                    ' Records for any zone other than ClsReceberZonaFiscal.ZFiscal are skipped in
                    ' both branches. They still count toward pcont, and the paging check below
                    ' still runs for them.
                    If pZonaFiscal <> ClsReceberZonaFiscal.ZFiscal Then ConProcedimentos.Close() : ConProcedimentos.Dispose() : GoTo ProximoVolta
                    ConProcedimentos.Close()
                    Dim cmdSqlInsert As New SqlCommand("UPDATE TAXAS SET " &
                                                        "CodEmpresa = @CodEmpresa" &
                                                        " ,Descricao = @Descricao" &
                                                        " ,Taxa = @Taxa" &
                                                        " WHERE Numero = @Numero" &
                                                        " AND CODEMPRESA = @CodEmpresa" &
                                                        " AND ZONA_FISCAL = @ZonaFiscal",
                                                    ConProcedimentos)
                    cmdSqlInsert.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                    cmdSqlInsert.Parameters.AddWithValue("@Descricao", pDescricao)
                    cmdSqlInsert.Parameters.AddWithValue("@Taxa", pTaxa)
                    cmdSqlInsert.Parameters.AddWithValue("@Numero", pNumero)
                    cmdSqlInsert.Parameters.AddWithValue("@ZonaFiscal", pZonaFiscal)
                    ConProcedimentos.Open()
                    'EXECUTA A QUERY 
                    cmdSqlInsert.ExecuteNonQuery()
                    ConProcedimentos.Close()
                    ConProcedimentos.Dispose()
                    TamanhoLinha2 = TamanhoLinha2 + 1

                Else
                    If pZonaFiscal <> ClsReceberZonaFiscal.ZFiscal Then ConProcedimentos.Close() : ConProcedimentos.Dispose() : GoTo ProximoVolta
                    ConProcedimentos.Close()
                    ' The zone inserted is the one received, which at this point equals ZFiscal.
                    Dim cmdSqlInsert As New SqlCommand("INSERT INTO TAXAS(" &
                                                        "Numero," &
                                                        "CodEmpresa," &
                                                        "Zona_Fiscal," &
                                                        "Descricao," &
                                                        "Taxa)" &
                                                        "Values (" &
                                                        "@Numero," &
                                                        "@CodEmpresa," &
                                                        "@ZonaFiscal," &
                                                        "@Descricao," &
                                                        "@Taxa )", ConProcedimentos)
                    cmdSqlInsert.Parameters.AddWithValue("@Numero", pNumero)
                    cmdSqlInsert.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                    cmdSqlInsert.Parameters.AddWithValue("@ZonaFiscal", pZonaFiscal)
                    cmdSqlInsert.Parameters.AddWithValue("@Descricao", pDescricao)
                    cmdSqlInsert.Parameters.AddWithValue("@Taxa", pTaxa)
                    ConProcedimentos.Open()
                    'EXECUTA A QUERY 
                    cmdSqlInsert.ExecuteNonQuery()
                    ConProcedimentos.Close()
                    ConProcedimentos.Dispose()
                    TamanhoLinha2 = TamanhoLinha2 + 1
                End If
            Else
                StrZfiscal = ""
                pAtual = ""
                pNumero = ""
                pcont = pcont
            End If
ProximoVolta:
            'QUANDO EXISTIR MAIS QUE 100 taxas PARA IMPORTAR
            While pcont = 100
                ' The next page seeks from the last non-empty number read and asks for up to 100
                ' records.
                pAllLimit = "?seek={""numero"":""" & pUltimoNumero & """}&limit=100"
                pcont = 0
                totalReg = totalReg + TamanhoLinha1
                GoTo RetryPac
            End While
        End While
        ' Shows the rows written across all pages. Reached only after the last page has been read
        ' without error.
        FrmReceberTaxas2.MyInstance.TxtLoja1OK.Text = TamanhoLinha2
        response.Close()
        responseStream.Close()
        Exit Sub
RetKO:
        If response IsNot Nothing Then response.Close()
        MsgBox(ClsIdioma.Traducoes("Não é possível estabelecer ligação com servidor remoto!"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "INFORMAÇÃO")
        ClsReceberIVAS.Controlo = Err().Description
    End Sub

End Class
