Imports System.Data.SqlClient
Imports System.Text
''' <summary>
''' Sends this company's UTILIZADORES rows marked by Enviar or Selected to the shop server, as
''' JSON in batches of 100, in the fields ClsReceberOperadores reads back.
''' </summary>
Public Class ClsEnviarOperadores

    ''' <summary>
    ''' Cleared after each batch is sent, and set to "-100" or "-200" when SendBlock returns one of
    ''' those. It is not cleared when a call starts, so an empty result or a run-time error leaves
    ''' it as it was.
    ''' </summary>
    Public Shared Controlo As String = ""

    ''' <summary>
    ''' Tabela is joined straight after the port, so it carries its own leading "/"
    ''' (FrmEnviarOperadores3 passes "/site/operadores").
    ''' </summary>
    Public Shared Sub Send_Operadores(ByVal IP As String, porta As Integer, Tabela As String)

        ' Any run-time error, whether from the query or from a send, ends at trataerro. There its
        ' description is shown and Controlo is left as it was.
        On Error GoTo trataerro

        Dim Json As String = ""
        Dim contador As Long
        Dim contadorchegada As Long
        Dim contadorchegada2 As Long
        Dim Link As String = "http://" & IP & ":" & porta & Tabela
        Dim xstatus As String = ""
        Dim xCloseConection As String = ""
        Dim contadorerros As Integer = 0
        Dim status As String
        Dim xtoken As String = ""

        Dim Numero As String = ""
        Dim Nome As String = ""
        Dim Password As String = ""
        Dim RemArtlist As String = ""

        Dim Sqlconn_Enviar As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Sqlconn_Enviar.Open()

        ' The CodEmpresa parameter keeps other companies' users out. ORDER BY NUMERO sends the
        ' batches in number order.
        Dim cmdoEnviar As New SqlCommand("SELECT * FROM UTILIZADORES WITH(NOLOCK) WHERE (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = @CodEmpresa ORDER BY NUMERO", Sqlconn_Enviar)
        cmdoEnviar.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim readeoEnviar As SqlDataReader = cmdoEnviar.ExecuteReader

        ' With no rows, a message is shown and nothing is sent.
        If readeoEnviar.HasRows = False Then
            MsgBox(ClsIdioma.Traducoes("Não foram enviados registos!"), 64, "INFORMAÇÃO")
            Sqlconn_Enviar.Close()
            Exit Sub
        End If

        Do While readeoEnviar.Read()

            ' Numero has no DBNull check, so the column must hold a value on every selected row.
            Numero = readeoEnviar("Numero")
            If IsDBNull(readeoEnviar("Nome")) = False Then Nome = readeoEnviar("Nome") Else Nome = ""
            If IsDBNull(readeoEnviar("Password")) = False Then Password = readeoEnviar("Password") Else Password = ""
            If IsDBNull(readeoEnviar("Rem_artlist")) = False Then RemArtlist = readeoEnviar("Rem_artlist") Else RemArtlist = ""

            ' Json holds comma-separated objects with no surrounding brackets. A batch of three
            ' rows reaches SendBlock as "{...},{...},{...}".
            If Json = "" Then
                Json = Json & "{"
            Else
                Json = Json & ",{"
            End If

            ' The terminals keep the password in base64, as ClsReceberOperadores decodes it.
            Json = Json & Chr(34) & "numero" & Chr(34) & ": " & Chr(34) & Numero & Chr(34)
            Json = Json & "," & Chr(34) & "nome" & Chr(34) & ": " & Chr(34) & Nome & Chr(34)
            ' Encoding.ASCII turns every character outside ASCII into "?" before the base64 step.
            Json = Json & "," & Chr(34) & "password" & Chr(34) & ": " & Chr(34) & Convert.ToBase64String(Encoding.ASCII.GetBytes(Password)) & Chr(34)
            Json = Json & "," & Chr(34) & "rem_artlist" & Chr(34) & ": " & Chr(34) & RemArtlist & Chr(34)
            ' The five flags go as quoted "1" or "0" text, not as JSON numbers or booleans.
            Json = Json & "," & Chr(34) & "admin" & Chr(34) & ": " & Chr(34) & Bit(readeoEnviar("Admin")) & Chr(34)
            Json = Json & "," & Chr(34) & "alt_precos" & Chr(34) & ": " & Chr(34) & Bit(readeoEnviar("Alt_precos")) & Chr(34)
            Json = Json & "," & Chr(34) & "sem_preco" & Chr(34) & ": " & Chr(34) & Bit(readeoEnviar("Sem_preco")) & Chr(34)
            Json = Json & "," & Chr(34) & "fecha_contas" & Chr(34) & ": " & Chr(34) & Bit(readeoEnviar("Fecha_contas")) & Chr(34)
            Json = Json & "," & Chr(34) & "no_parc_tran" & Chr(34) & ": " & Chr(34) & Bit(readeoEnviar("No_parc_tran")) & Chr(34)
            Json = Json & "}"

            contador = contador + 1

            ' With 250 rows, two batches of 100 are sent inside the loop, and the remaining 50 are
            ' sent after it.
            If contador >= 100 Then
                ' Each batch starts with an error count of zero.
                contadorerros = 0
                status = SendBlock(Link, Json, contadorerros, contadorchegada, xstatus, contadorchegada2, xtoken, xCloseConection)
                Controlo = ""
                ' A failed batch sets Controlo and stops the send.
                If status = "-100" Or status = "-200" Then
                    Controlo = status
                    Sqlconn_Enviar.Close()
                    Exit Sub
                End If
                ' The counter and the text restart only after a batch that did not fail. A failed
                ' batch has already left the Sub.
                contador = 0
                Json = ""
            End If
        Loop

        ' The rows left over after the last full batch of 100.
        If Json <> "" Then
            contadorerros = 0
            status = SendBlock(Link, Json, contadorerros, contadorchegada, xstatus, contadorchegada2, xtoken, xCloseConection)
            Controlo = ""
            ' The last batch is checked the same way, but the Sub ends here whatever the status.
            If status = "-100" Or status = "-200" Then
                Controlo = status
            End If
        End If

        Sqlconn_Enviar.Close()
        Exit Sub

trataerro:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")

    End Sub

    ''' <summary>
    ''' A bit column as the terminals write it: "1" or "0" (NULL goes as "0").
    ''' </summary>
    Private Shared Function Bit(ByVal Valor As Object) As String
        ' AndAlso stops CBool from being reached with DBNull. Any non-zero value, such as 1 or
        ' True, gives "1".
        If IsDBNull(Valor) = False AndAlso CBool(Valor) = True Then Return "1"
        Return "0"
    End Function

End Class
