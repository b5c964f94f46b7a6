Imports System.IO
Imports System.Net
Imports System.Text

''' <summary>
''' Classe para Receber a Zona Fiscal da empresa do servidor
''' </summary>
''' <remarks>Modulo Gestão Lojas - Configuração
''' </remarks>
Public Class ClsReceberZonaFiscal

    ''' <summary>
    ''' The fiscal zone of the last server asked, as the text of a number ("1"). FrmTaxasV2 gives
    ''' it to new rates and ClsReceberIVAS keeps only the rates of this zone.
    ''' </summary>
    Public Shared ZFiscal As String = ""

    ''' <summary>
    ''' Set to the error description when the server could not be asked.
    ''' </summary>
    Public Shared Controlo As String = ""

    ''' <summary>
    ''' Asks the server for its company record (Tabela is "year/empresas", without the leading
    ''' "/") and keeps its zona_fiscal in ZFiscal. The reply has the one-field-per-line layout
    ''' the other ClsReceber* classes read.
    ''' </summary>
    Public Shared Sub Recebe_pedido(IP As String, porta As Integer, Tabela As String)
        Dim StrEmpresa As String = ""
        Dim pPosicao As Long = 0
        Dim pTamanho As Long = 0
        Controlo = ""
        On Error GoTo RetKO
        Dim request As HttpWebRequest = HttpWebRequest.Create("http://" & IP & ":" & porta & "/" & Tabela)
        request.Timeout = 1000
        Dim response As WebResponse = request.GetResponse()
        Application.DoEvents()
        Dim responseStream As Stream = response.GetResponseStream()
        Dim Leitor As New StreamReader(responseStream, Encoding.UTF8)
        StrEmpresa = Leitor.ReadToEnd()
        response.Close()
        ' Zona Fiscal do primeiro objeto, lida sem aspas (+1, -2) como em ClsReceberIVAS.
        pPosicao = InStr(1, StrEmpresa, Chr(34) & "zona_fiscal" & Chr(34) & ":")
        If pPosicao > 0 Then
            pPosicao = InStr(CInt(pPosicao), StrEmpresa, ":") : pTamanho = InStr(CInt(pPosicao), StrEmpresa, Chr(10))
            ZFiscal = Trim(Mid(StrEmpresa, pPosicao + 1, pTamanho - pPosicao - 2))
        End If
        Exit Sub
RetKO:
        MsgBox(ClsIdioma.Traducoes("Não é possível estabelecer ligação com servidor remoto!"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "INFORMAÇÃO")
        Controlo = Err().Description
    End Sub

End Class
