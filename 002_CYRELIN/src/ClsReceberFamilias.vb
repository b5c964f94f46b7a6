Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Classe para Receber Familias
''' </summary>
''' <remarks>Modulo Gestão Lojas - Configuração
''' </remarks>
Public Class ClsReceberFamilias

    ''' <summary>
    ''' Set only by the error handler, to the description of the error that stopped the import.
    ''' Nothing here clears it before a run.
    ''' </summary>
    Public Shared Controlo As String = ""

    ''' <summary>
    ''' Downloads the records of Tabela from the shop server in pages, splits the reply on "}" and
    ''' inserts or updates one FAMILIAS row per object for the current company. Tabela is joined
    ''' into the URL and into the SELECT text rather than passed as a parameter, so it must be a
    ''' plain table name.
    ''' </summary>
    Public Shared Sub Recebe_pedido(IP As String, porta As Integer, Tabela As String)
        Dim wcFamilias As New WebClient
        Dim par As String = ""
        Dim StrFamilia As String = ""
        Dim pTamanho As Long = 0
        Dim pAtual As String = ""
        Dim pPosicao As Long = 0
        Dim pPesq As String = ""
        Dim pCodfamilia As String = ""
        Dim pNomefamilia As String = ""
        Dim pDescricao2 As String = ""
        Dim pTipoProduto As String = ""
        Dim pCategoria As String = ""
        Dim pSeccao As String = ""
        Dim pSeccao2 As String = ""
        Dim pDepartamento As String = ""
        Dim pImagemFamilia As String = ""
        Dim pGrupo As String = ""
        Dim pBtn_fnt As String = ""
        Dim pBtn_plt As String = ""
        Dim pBtn_rgb As String = ""
        Dim pBlacklist As String = ""
        Dim pEnviar As String = ""
        Dim pAllLimit As String = ""
        Dim pcont As Long = 0
        Dim TamanhoLinha1 As Long = 0
        Dim TamanhoLinha2 As Long = 0
        Dim totalReg As Long = 0
        Dim pUltimoCodigo As String = ""
        Dim ConAtual As SqlConnection = Nothing
        ' Any run-time error from here on jumps to ErroLinha, on any page and in any database
        ' call. Rows written before the error are kept, since nothing runs in a transaction.
        On Error GoTo ErroLinha
RetryPac:
        ' pAllLimit is empty for the first request, so the first URL has no query string. After a
        ' full page of 100 it holds the seek from the last code read.
        Dim request As HttpWebRequest = HttpWebRequest.Create("http://" & IP & ":" & porta & "/year/" & Tabela & pAllLimit)
        ' Timeout is in milliseconds, so a server that takes longer than one second to answer
        ' raises an error handled at ErroLinha.
        request.Timeout = 1000
        Dim response As WebResponse = request.GetResponse()
        ' Lets the form process pending messages after the blocking request returns.
        Application.DoEvents()
        Dim responseStream As Stream = response.GetResponseStream()
        ' STREAM DE DADOS PARA VARIAVEL
        Dim my_byte(1000) As Byte
        ' The whole body is buffered as bytes and decoded once, so a UTF-8 character split across
        ' two reads still decodes correctly. my_byte(1000) holds 1001 bytes per read.
        Dim chunks As New List(Of Byte)
        Dim byte_number As Integer
        byte_number = responseStream.Read(my_byte, 0, my_byte.Length)

        ' Read returns 0 only at the end of the stream. A shorter count is normal, and only the
        ' first byte_number bytes of my_byte are valid.
        While byte_number <> 0
            For i = 0 To byte_number - 1
                chunks.Add(my_byte(i))
            Next i
            byte_number = responseStream.Read(my_byte, 0, my_byte.Length)
        End While
        'APOS OBTERMOS OS DADOS SEPARADOS POR OBJETOS
        'TRATAMENTO DA MENSAGEM COM OS VALORES OBTIDOS
        'OBTENÇÃO DOS VALORES PARA UTILIZAR NAS FAMILIAS 
        StrFamilia = Replace((Encoding.UTF8.GetString(chunks.ToArray())), "[", "")
        StrFamilia = Replace(StrFamilia, "]", "")
        pPosicao = InStr(1, StrFamilia, "}")
        ' Each pass takes the text up to and including the next "}" as one object, so an object
        ' must not contain nested braces or a "}" inside a value.
        While StrFamilia <> ""
            pPosicao = InStr(1, StrFamilia, "}")
            If pPosicao > 0 Then
                pAtual = Microsoft.VisualBasic.Left(StrFamilia, pPosicao)
                StrFamilia = Mid(StrFamilia, pPosicao + 1)
                pcont += 1
                ' TamanhoLinha1 mirrors pcont, the objects taken from the current page including
                ' skipped ones.
                TamanhoLinha1 = pcont
                'ENQUANTO HOUVER OBJETOS PARA IMPORTAR
                'IMPORTAR OS OBJETOS DENTRO DAS CHAVETAS
                Application.DoEvents()
                ' Importar familiaS
                ' Codigo
                pPosicao = InStr(1, pAtual, Chr(34) & "codigo" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                ' A field is found by its key with both quotes and the colon, then that colon,
                ' then the next line feed. Matching the closing quote keeps "descricao" from
                ' hitting "descricao2" and "seccao" from hitting "seccao2". The layout assumed is
                ' one field per line ending in a comma and an LF, and every key must be present:
                ' if a key is absent, the first InStr gives 0 and InStr(0, ...) raises run-time
                ' error 5. For quoted values, +3 skips the colon, the space and the opening quote,
                ' and -5 drops the closing quote and the comma. With "codigo": "AB", and then an
                ' LF, the colon is at 9 and the LF at 16, so Mid(pAtual, 12, 2) gives AB.
                pCodfamilia = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' An object with an empty code is skipped without touching the database. It still
                ' counts toward the 100 that trigger the next page, and the paging check below
                ' still runs for it.
                If Trim(pCodfamilia) = "" Then pAtual = "" : GoTo VerificaPagina
                pUltimoCodigo = pCodfamilia
                ' Descricao
                pPosicao = InStr(1, pAtual, Chr(34) & "descricao" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pNomefamilia = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' Descricao 2
                pPosicao = InStr(1, pAtual, Chr(34) & "descricao2" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pDescricao2 = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' Imagem
                pPosicao = InStr(1, pAtual, Chr(34) & "img" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pImagemFamilia = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' Tipo produto
                pPosicao = InStr(1, pAtual, Chr(34) & "tipo" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pTipoProduto = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' Categoria
                pPosicao = InStr(1, pAtual, Chr(34) & "categoria" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pCategoria = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' Seccao
                pPosicao = InStr(1, pAtual, Chr(34) & "seccao" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                ' For unquoted values, +1 starts at the space after the colon, which Trim removes,
                ' and -2 drops the comma. With "seccao": 12, and then an LF, the colon is at 9 and
                ' the LF at 14, so Mid(pAtual, 10, 3) is " 12" and the value is 12.
                pSeccao = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' Seccao2
                pPosicao = InStr(1, pAtual, Chr(34) & "seccao2" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pSeccao2 = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' Departamento
                pPosicao = InStr(1, pAtual, Chr(34) & "dep" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pDepartamento = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' Botao Fonte
                pPosicao = InStr(1, pAtual, Chr(34) & "btn_fnt" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pBtn_fnt = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' Botao Pallete
                pPosicao = InStr(1, pAtual, Chr(34) & "btn_plt" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pBtn_plt = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' Botao Cor de Fundo
                pPosicao = InStr(1, pAtual, Chr(34) & "btn_rgb" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pBtn_rgb = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' Grupo 
                pPosicao = InStr(1, pAtual, Chr(34) & "grupo" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pGrupo = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))
                ' Blacklist
                pPosicao = InStr(1, pAtual, Chr(34) & "blacklist" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(pPosicao, pAtual, Chr(10))
                pBlacklist = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
                ' A new connection is made per object. It is opened for the existence check,
                ' closed, then reopened for the write.
                Dim ConProcedimentos As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ConAtual = ConProcedimentos
                'INSERT OS PARAMETROS NA QUERY
                Dim StrQueryProcedimentos As String = "SELECT TOP 1 * FROM " & Tabela & " WITH(NOLOCK) " &
                                                      "WHERE CODFAMILIA = @CodFamilia " &
                                                      "AND CODEMPRESA = @CodEmpresa"
                ConProcedimentos.Open()
                'EXECUTA NO SERVIDOR A QUERY 
                Dim cmdprocedimentos As New SqlCommand(StrQueryProcedimentos, ConProcedimentos)
                cmdprocedimentos.Parameters.AddWithValue("@CodFamilia", pCodfamilia)
                cmdprocedimentos.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                'QUERY A EXECUTAR
                If cmdprocedimentos.ExecuteScalar() <> 0 Then
                    ConProcedimentos.Close()
                    ' Writes always go to FAMILIAS, whatever table Tabela names for the check.
                    ' Enviar is not in the SET list, so an update keeps its current value.
                    Dim cmdSqlInsert As New SqlCommand("UPDATE FAMILIAS SET CodFamilia = @CodFamilia" &
                                                        " ,CodEmpresa = @CodEmpresa" &
                                                        " ,NomeFamilia = @NomeFamilia" &
                                                        " ,Descricao2 = @Descricao2" &
                                                        " ,Tipo_produto = @TipoProduto" &
                                                        " ,Categoria = @Categoria" &
                                                        " ,Seccao = @Seccao" &
                                                        " ,Seccao2 = @Seccao2" &
                                                        " ,Departamento = @Departamento" &
                                                        " ,ImagemFamilia = @ImagemFamilia" &
                                                        " ,Btn_fnt = @BtnFnt" &
                                                        " ,Btn_plt = @BtnPlt" &
                                                        " ,Btn_rgb = @BtnRgb" &
                                                        " ,Grupo = @Grupo" &
                                                        " ,Blacklist = @Blacklist" &
                                                        " WHERE CodFamilia = @CodFamilia" &
                                                        " AND CODEMPRESA = @CodEmpresa",
                                                        ConProcedimentos)
                    cmdSqlInsert.Parameters.AddWithValue("@CodFamilia", pCodfamilia)
                    cmdSqlInsert.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                    cmdSqlInsert.Parameters.AddWithValue("@NomeFamilia", pNomefamilia)
                    cmdSqlInsert.Parameters.AddWithValue("@Descricao2", pDescricao2)
                    cmdSqlInsert.Parameters.AddWithValue("@TipoProduto", pTipoProduto)
                    cmdSqlInsert.Parameters.AddWithValue("@Categoria", pCategoria)
                    cmdSqlInsert.Parameters.AddWithValue("@Seccao", pSeccao)
                    cmdSqlInsert.Parameters.AddWithValue("@Seccao2", pSeccao2)
                    cmdSqlInsert.Parameters.AddWithValue("@Departamento", pDepartamento)
                    cmdSqlInsert.Parameters.AddWithValue("@ImagemFamilia", pImagemFamilia)
                    cmdSqlInsert.Parameters.AddWithValue("@BtnFnt", pBtn_fnt)
                    cmdSqlInsert.Parameters.AddWithValue("@BtnPlt", pBtn_plt)
                    cmdSqlInsert.Parameters.AddWithValue("@BtnRgb", pBtn_rgb)
                    cmdSqlInsert.Parameters.AddWithValue("@Grupo", pGrupo)
                    cmdSqlInsert.Parameters.AddWithValue("@Blacklist", pBlacklist)
                    ConProcedimentos.Open()
                    'EXECUTA A QUERY 
                    cmdSqlInsert.ExecuteNonQuery()
                    ConProcedimentos.Close()
                    ConProcedimentos.Dispose()
                    ' TamanhoLinha2 counts rows written across all pages and is the number shown
                    ' on the form.
                    TamanhoLinha2 = TamanhoLinha2 + 1

                Else

                    ConProcedimentos.Close()
                    ' New rows always start with Enviar = 0.
                    Dim cmdSqlInsert As New SqlCommand("INSERT INTO FAMILIAS(" &
                                                        "CodFamilia," &
                                                        "CodEmpresa," &
                                                        "NomeFamilia," &
                                                        "Descricao2," &
                                                        "Tipo_produto," &
                                                        "Categoria," &
                                                        "Seccao," &
                                                        "Seccao2," &
                                                        "Departamento," &
                                                        "ImagemFamilia," &
                                                        "Btn_fnt," &
                                                        "Btn_plt," &
                                                        "Btn_rgb," &
                                                        "Grupo," &
                                                        "Blacklist," &
                                                        "Enviar)" &
                                                        " Values (" &
                                                        "@CodFamilia," &
                                                        "@CodEmpresa," &
                                                        "@NomeFamilia," &
                                                        "@Descricao2," &
                                                        "@TipoProduto," &
                                                        "@Categoria," &
                                                        "@Seccao," &
                                                        "@Seccao2," &
                                                        "@Departamento," &
                                                        "@ImagemFamilia," &
                                                        "@BtnFnt," &
                                                        "@BtnPlt," &
                                                        "@BtnRgb," &
                                                        "@Grupo," &
                                                        "@Blacklist," &
                                                        "0" & ")", ConProcedimentos)
                    cmdSqlInsert.Parameters.AddWithValue("@CodFamilia", pCodfamilia)
                    cmdSqlInsert.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                    ' Apostrophes are removed from the two descriptions only on insert. The UPDATE
                    ' stores them as received.
                    cmdSqlInsert.Parameters.AddWithValue("@NomeFamilia", pNomefamilia.Replace("'", ""))
                    cmdSqlInsert.Parameters.AddWithValue("@Descricao2", pDescricao2.Replace("'", ""))
                    cmdSqlInsert.Parameters.AddWithValue("@TipoProduto", pTipoProduto)
                    cmdSqlInsert.Parameters.AddWithValue("@Categoria", pCategoria)
                    cmdSqlInsert.Parameters.AddWithValue("@Seccao", pSeccao)
                    cmdSqlInsert.Parameters.AddWithValue("@Seccao2", pSeccao2)
                    cmdSqlInsert.Parameters.AddWithValue("@Departamento", pDepartamento)
                    cmdSqlInsert.Parameters.AddWithValue("@ImagemFamilia", pImagemFamilia)
                    cmdSqlInsert.Parameters.AddWithValue("@BtnFnt", pBtn_fnt)
                    cmdSqlInsert.Parameters.AddWithValue("@BtnPlt", pBtn_plt)
                    cmdSqlInsert.Parameters.AddWithValue("@BtnRgb", pBtn_rgb)
                    cmdSqlInsert.Parameters.AddWithValue("@Grupo", pGrupo)
                    cmdSqlInsert.Parameters.AddWithValue("@Blacklist", pBlacklist)
                    ConProcedimentos.Open()
                    'EXECUTA A QUERY 
                    cmdSqlInsert.ExecuteNonQuery()
                    ConProcedimentos.Close()
                    ConProcedimentos.Dispose()
                    TamanhoLinha2 = TamanhoLinha2 + 1
                End If
            Else
                ' With no "}" left, whatever remains after the last object is dropped and the loop
                ' ends.
                StrFamilia = ""
                pAtual = ""
                pCodfamilia = ""
                pcont = pcont
            End If
VerificaPagina:
            'QUANDO EXISTIR MAIS QUE 100 familiaS PARA IMPORTAR
            While pcont = 100
                pAllLimit = "?seek={""codigo"":""" & pUltimoCodigo & """}&limit=100"
                pcont = 0
                totalReg = totalReg + TamanhoLinha1
                responseStream.Close()
                response.Close()
                GoTo RetryPac
            End While
ProximoVolta:
        End While
        ' Reached only when the last page has been consumed without error. The form must already
        ' have an instance.
        FrmReceberFamilias2.MyInstance.TxtLoja1OK.Text = TamanhoLinha2
        response.Close()
        responseStream.Close()
        Exit Sub
ErroLinha:
        ' Error 5 gets the translated connection message, and every other error shows its own
        ' description. InStr and Mid also raise error 5 on a missing key or a bad line layout, so
        ' it is not only a network failure. Both branches store the description in Controlo.
        If Err().Number = "5" Then
            MsgBox(ClsIdioma.Traducoes("Não é possível estabelecer ligação com servidor remoto!"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "INFORMAÇÃO")
            ClsReceberFamilias.Controlo = Err().Description
        Else
            MsgBox(Err().Description, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "INFORMAÇÃO")
            ClsReceberFamilias.Controlo = Err().Description
        End If
        If ConAtual IsNot Nothing Then ConAtual.Dispose()
        If responseStream IsNot Nothing Then responseStream.Close()
        If response IsNot Nothing Then response.Close()
    End Sub

End Class
