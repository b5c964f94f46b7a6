Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient
Imports System.Data.OleDb
''' <summary>
''' Sends this company's FAMILIAS rows marked by Enviar or FamiliaSelect to the central server, as
''' JSON in batches of 100.
''' </summary>
Public Class ClsEnviarFamilias

    ''' <summary>
    ''' Double-quote character, the same value the JSON building writes with Chr(34).
    ''' </summary>
    Const V As String = Chr(34)
    ''' <summary>
    ''' Shared result of the last send: emptied before each batch is checked and left as "-100" or
    ''' "-200" when a batch fails, so callers can read it after Send_Familia returns.
    ''' </summary>
    Public Shared Controlo As String = ""


    ''' <summary>
    ''' Reads the selected FAMILIAS rows of the current company and turns each into a JSON object.
    ''' It posts them through SendBlock in batches of 100 to a URL made from IP, porta and Tabela,
    ''' then sends any partial batch that remains. A failure code stops the send and is kept in
    ''' Controlo.
    ''' </summary>
    Public Shared Sub Send_Familia(ByVal IP As String, porta As Integer, Tabela As String)

        ' This handler covers opening the connection, running the query and the first Read; inside
        ' the loop the handler is switched to Trata_erro_2.
        On Error GoTo trataerro

        Dim Json As String = ""
        Dim Json2 As String = ""

        Dim contador As Long
        Dim contadorchegada As Long
        Dim contadorchegada2 As Long
        Dim Link As String

        Link = "http://" & IP & ":" & porta & "/year/" & Tabela
        Dim xstatus As String = ""
        Dim xCloseConection As String = ""
        Dim contadorerros As Integer = 0
        Dim status As String
        Dim xtoken As String = ""

        Dim CodFamilia As String = ""
        Dim DescFamilia As String = ""
        Dim Descricao2 As String = ""
        Dim TipoProduto As String = ""
        Dim Categoria As String = ""
        Dim Seccao As String = ""
        Dim Seccao2 As String = ""
        Dim BlackList As String = ""
        Dim img As String = ""

        ' The table read is always FAMILIAS. Tabela only names the URL path.
        Dim Qry As String = "FAMILIAS"

        Dim Sqlconn_Enviar As New SqlConnection

        ' The connection string comes from ClsLigacaoSql.StrQueryLig, so this sub reads whatever
        ' database that string points to.
        Sqlconn_Enviar.ConnectionString = ClsLigacaoSql.StrQueryLig

        With Sqlconn_Enviar
            .Open()

            Dim QryEnviar As String
            Dim totalfamilia As Long

            QryEnviar = ""

            ' Only the company filter is a parameter; the table name is joined into the text from
            ' the Qry constant.
            QryEnviar = "SELECT * FROM " & Qry & " WITH(NOLOCK) WHERE (ENVIAR = 1 OR FAMILIASELECT = 1) AND CODEMPRESA = @CodEmpresa"

            totalfamilia = ToTalFamilias()

            Dim cmdoEnviar As New SqlCommand(QryEnviar, Sqlconn_Enviar)
            ' NEmpresa() supplies the company code, so another company's rows are never selected.
            cmdoEnviar.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim readeoEnviar As SqlDataReader
            readeoEnviar = cmdoEnviar.ExecuteReader

            If readeoEnviar.HasRows = True Then

                ' As with articles, this loop ends only through the error taken by Trata_erro_2
                ' once the rows run out.
                Do While readeoEnviar.HasRows = True

                    readeoEnviar.Read()

                    ' Set on every pass after Read, so reading past the last row goes to
                    ' Trata_erro_2 rather than the general handler.
                    On Error GoTo Trata_erro_2

                    ' CodFamilia, NomeFamilia, Tipo_produto, Categoria, Seccao, Seccao2 and
                    ' BlackList are read with no null check. A null in any of them stops the whole
                    ' send with a message.
                    CodFamilia = readeoEnviar("CodFamilia")
                    DescFamilia = readeoEnviar("NomeFamilia")

                    If IsDBNull(readeoEnviar("Descricao2")) = False Then
                        Descricao2 = readeoEnviar("Descricao2")
                    Else
                        Descricao2 = ""
                    End If

                    TipoProduto = readeoEnviar("Tipo_produto")
                    Categoria = readeoEnviar("Categoria")
                    Seccao = readeoEnviar("Seccao")
                    Seccao2 = readeoEnviar("Seccao2")
                    BlackList = readeoEnviar("BlackList")

                    If IsDBNull(readeoEnviar("ImagemFamilia")) = False Then
                        img = readeoEnviar("ImagemFamilia")
                    Else
                        img = ""
                    End If

                    ' Objects are joined by commas with no surrounding brackets; after two rows
                    ' Json reads {...},{...}, and SendBlock receives that text as it is.
                    If Json = "" Then
                        Json = Json & "{"
                    Else
                        Json = Json & ",{"
                    End If

                    ' Every value, the code included, goes out as a quoted JSON string.
                    Json = Json & Chr(34) & "codigo" & Chr(34) & ": " & Chr(34) & EscJson(CodFamilia) & Chr(34)
                    Json2 = EscJson(DescFamilia)
                    Json = Json & "," & Chr(34) & "descricao" & Chr(34) & ": " & Chr(34) & Json2 & Chr(34)
                    Json2 = EscJson(Descricao2)
                    Json = Json & "," & Chr(34) & "descricao2" & Chr(34) & ": " & Chr(34) & Json2 & Chr(34)
                    Json2 = EscJson(TipoProduto)
                    Json = Json & "," & Chr(34) & "tipo" & Chr(34) & ": " & Chr(34) & Json2 & Chr(34)
                    Json2 = EscJson(Categoria)
                    Json = Json & "," & Chr(34) & "categoria" & Chr(34) & ": " & Chr(34) & Json2 & Chr(34)
                    Json2 = EscJson(Seccao)
                    Json = Json & "," & Chr(34) & "seccao" & Chr(34) & ": " & Chr(34) & Json2 & Chr(34)
                    Json2 = EscJson(Seccao2)
                    Json = Json & "," & Chr(34) & "seccao2" & Chr(34) & ": " & Chr(34) & Json2 & Chr(34)
                    Json2 = EscJson(img)
                    Json = Json & "," & Chr(34) & "img" & Chr(34) & ": " & Chr(34) & Json2 & Chr(34)
                    Json2 = EscJson(BlackList)
                    Json = Json & "," & Chr(34) & "blacklist" & Chr(34) & ": " & Chr(34) & Json2 & Chr(34)

                    Json = Json & "}"

                    ' Counts the objects in the current batch, not the total rows read.
                    contador = contador + 1


                    ' With 250 rows this branch sends rows 1–100 and 101–200, and the last 50 go
                    ' out at Trata_erro_3.
                    If contador >= 100 Then

                        contadorchegada = 0
                        xstatus = ""
                        contadorchegada2 = 0
                        xtoken = ""
                        xCloseConection = ""

                        Dim Linksend As String = "http://" & IP & ":" & porta & "/year/" & Tabela

                        contadorerros = 0

                        ' The batch text and the status variables go to SendBlock. Only the
                        ' returned status decides here whether the send goes on.
                        status = SendBlock(Link, Json, contadorerros, contadorchegada, xstatus, contadorchegada2, xtoken, xCloseConection)

                        Controlo = ""

                        ' A failed batch sets Controlo and stops the send. Rows after it are not
                        ' sent.
                        If status = "-100" Or status = "-200" Then
                            Controlo = status
                            Sqlconn_Enviar.Close()
                            Exit Sub
                        End If
                        ' The counter and the JSON text are reset only after a batch that did not
                        ' fail, so each batch starts empty.
                        contador = 0
                        Json = ""
                    End If

                Loop
                ' Reached only if the loop test fails; this leads to the same final send as the
                ' end-of-rows path.
                GoTo Trata_erro_3
            Else
                MsgBox(ClsIdioma.Traducoes("Não foram enviados registos!"), 64, "INFORMAÇÃO")
                Sqlconn_Enviar.Close()
                Exit Sub
            End If

        End With

' Sends the rows left over after the last full batch of 100.
Trata_erro_3:

        ' Json is empty when the row count was an exact multiple of 100, so no empty batch is
        ' sent.
        If Json <> "" Then

            contadorchegada2 = 0

            status = SendBlock(Link, Json, contadorerros, contadorchegada, xstatus, contadorchegada2, xtoken, xCloseConection)

            Controlo = ""

            If status = "-100" Or status = "-200" Then
                Controlo = status
                Sqlconn_Enviar.Close()
                Exit Sub
            End If
            ' Any xstatus other than "OK" ends here. That has the same effect as falling through,
            ' because Trata_erro_4 also just closes the connection.
            If xstatus <> "OK" Then
                Sqlconn_Enviar.Close()
                Exit Sub

            End If

        End If

' Normal finish, reached after the final batch or when nothing was left over.
Trata_erro_4:

        Sqlconn_Enviar.Close()

        Exit Sub

' Shows the error text and closes the connection only if the connection object exists.
trataerro:

        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
        If Sqlconn_Enviar IsNot Nothing Then Sqlconn_Enviar.Close()
        Exit Sub

Trata_erro_2:

        ' Error 5 marks the end of the rows. Any other error shows its message, and the last batch
        ' is not sent.
        If Err.Number = 5 Then
            ' Jumps to the leftover send without Resume. The rows already in Json still go out.
            GoTo Trata_erro_3
        End If

        ' Batches already sent stay sent, and Controlo keeps whatever the last batch set.
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
        Sqlconn_Enviar.Close()


    End Sub

    Private Shared Function EscJson(ByVal s As String) As String
        ' The backslash is replaced first. Done the other way, the backslash added before each
        ' quote would then be doubled. Example: a"b\c becomes a\"b\\c.
        Return s.Replace("\", "\\").Replace(Chr(34), "\" & Chr(34))
    End Function


End Class
