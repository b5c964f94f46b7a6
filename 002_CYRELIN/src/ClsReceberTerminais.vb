Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Classe para Receber os Terminais (caixas) de um servidor
''' </summary>
''' <remarks>Modulo Gestão Lojas - Servidores
''' </remarks>
Public Class ClsReceberTerminais

    ''' <summary>
    ''' Cleared at the start of every call and set to the error description when the server could
    ''' not be read, so FrmServidores3 can retry and then ask the user.
    ''' </summary>
    Public Shared Controlo As String = ""

    ''' <summary>
    ''' Reads the server's cash desks from /year/Tabela (Tabela is "BM5CAIXAIP") in pages of 100
    ''' and writes them into BM5CAIXAIP for the current company, under Servidor = IdServidor
    ''' (IP and port) and TipoServidor = Tipo (0 scale, 1 POS). The rows this server had before
    ''' are replaced once its first page has been read.
    ''' </summary>
    Public Shared Sub Recebe_pedido(IP As String, porta As Integer, Tabela As String, IdServidor As String, Tipo As String)
        Dim StrCaixas As String = ""
        Dim pAtual As String = ""
        Dim pPosicao As Long = 0
        Dim pTamanho As Long = 0
        Dim pPosto As String = ""
        Dim pCashID As String = ""
        Dim pCashIP As String = ""
        Dim pCashDesc As String = ""
        Dim pOnOff As String = ""
        Dim pUltimaCaixa As String = ""
        Dim pAllLimit As String = ""
        Dim pcont As Long = 0
        Dim Apagado As Boolean = False
        Controlo = ""
        On Error GoTo RetKO
RetryPac:
        Dim request As HttpWebRequest = HttpWebRequest.Create("http://" & IP & ":" & porta & "/year/" & Tabela & pAllLimit)
        request.Timeout = 1000
        Dim response As WebResponse = request.GetResponse()
        Application.DoEvents()
        Dim Leitor As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
        StrCaixas = Replace(Leitor.ReadToEnd(), "]", "")
        response.Close()

        ' As caixas que o servidor tinha antes são substituídas pelas que ele devolve agora.
        If Apagado = False Then
            Dim ConApagar As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            Dim CmdApagar As New SqlCommand("DELETE FROM " & Tabela & " WHERE CODEMPRESA = @CodEmpresa AND SERVIDOR = @Servidor AND TIPOSERVIDOR = @TipoServidor", ConApagar)
            CmdApagar.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
            CmdApagar.Parameters.AddWithValue("@Servidor", IdServidor)
            CmdApagar.Parameters.AddWithValue("@TipoServidor", Tipo)
            ConApagar.Open()
            CmdApagar.ExecuteNonQuery()
            ConApagar.Close()
            ConApagar.Dispose()
            Apagado = True
        End If

        pcont = 0
        pPosicao = InStr(1, StrCaixas, "}")
        While pPosicao > 0
            pAtual = Microsoft.VisualBasic.Left(StrCaixas, pPosicao)
            StrCaixas = Mid(StrCaixas, pPosicao + 1)
            pcont += 1
            ' Posto, cash_id, cash_ip e cash_desc vêm entre aspas (+3, -5), onoff sem aspas (+1, -2).
            pPosicao = InStr(1, pAtual, Chr(34) & "posto" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(CInt(pPosicao), pAtual, Chr(10))
            pPosto = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
            pPosicao = InStr(1, pAtual, Chr(34) & "cash_id" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(CInt(pPosicao), pAtual, Chr(10))
            pCashID = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
            pPosicao = InStr(1, pAtual, Chr(34) & "cash_ip" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(CInt(pPosicao), pAtual, Chr(10))
            pCashIP = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
            pPosicao = InStr(1, pAtual, Chr(34) & "cash_desc" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(CInt(pPosicao), pAtual, Chr(10))
            pCashDesc = Trim(Mid(pAtual, pPosicao + 3, pTamanho - pPosicao - 5))
            pPosicao = InStr(1, pAtual, Chr(34) & "onoff" & Chr(34) & ":") : pPosicao = InStr(CInt(pPosicao), pAtual, ":") : pTamanho = InStr(CInt(pPosicao), pAtual, Chr(10))
            pOnOff = Trim(Mid(pAtual, pPosicao + 1, pTamanho - pPosicao - 2))

            If pCashID <> "" Then
                pUltimaCaixa = pCashID
                Dim ConCaixa As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim CmdExiste As New SqlCommand("SELECT COUNT(*) FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND POSTO = @Posto AND CASH_ID = @CashID", ConCaixa)
                CmdExiste.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                CmdExiste.Parameters.AddWithValue("@Posto", pPosto)
                CmdExiste.Parameters.AddWithValue("@CashID", pCashID)
                ConCaixa.Open()
                Dim StrGravar As String
                If CmdExiste.ExecuteScalar() <> 0 Then
                    StrGravar = "UPDATE " & Tabela & " SET CASH_IP = @CashIP, CASH_DESC = @CashDesc, SERVIDOR = @Servidor, TIPOSERVIDOR = @TipoServidor, ONOFF = @OnOff" &
                                " WHERE CODEMPRESA = @CodEmpresa AND POSTO = @Posto AND CASH_ID = @CashID"
                Else
                    StrGravar = "INSERT INTO " & Tabela & " (CodEmpresa, Posto, CASH_ID, CASH_IP, CASH_DESC, Servidor, TipoServidor, OnOff)" &
                                " VALUES (@CodEmpresa, @Posto, @CashID, @CashIP, @CashDesc, @Servidor, @TipoServidor, @OnOff)"
                End If
                Dim CmdGravar As New SqlCommand(StrGravar, ConCaixa)
                CmdGravar.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                CmdGravar.Parameters.AddWithValue("@Posto", pPosto)
                CmdGravar.Parameters.AddWithValue("@CashID", pCashID)
                CmdGravar.Parameters.AddWithValue("@CashIP", pCashIP)
                CmdGravar.Parameters.AddWithValue("@CashDesc", pCashDesc)
                CmdGravar.Parameters.AddWithValue("@Servidor", IdServidor)
                CmdGravar.Parameters.AddWithValue("@TipoServidor", Tipo)
                CmdGravar.Parameters.AddWithValue("@OnOff", pOnOff)
                CmdGravar.ExecuteNonQuery()
                ConCaixa.Close()
                ConCaixa.Dispose()
            End If
            pPosicao = InStr(1, StrCaixas, "}")
        End While

        ' Uma página cheia (100) pede a seguinte a partir da última caixa lida com cash_id.
        If pcont = 100 Then
            pAllLimit = "?seek={""cash_id"":""" & pUltimaCaixa & """}&limit=100"
            GoTo RetryPac
        End If
        Exit Sub
RetKO:
        Controlo = Err().Description
    End Sub

End Class
