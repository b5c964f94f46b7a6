Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient
Imports System.Data.OleDb
''' <summary>
''' Sends VAT rates numbered 1 to 4 that are marked by Enviar or Selected to the central server at
''' /year/ivas, as JSON in batches of 100.
''' </summary>
Public Class ClsEnviarIvas

    Const V As String = Chr(34)
    Const VN As String = ""
    Public Shared Controlo As String = ""

    'Enviar IVas
    Public Shared Sub Send_IVAS(ByVal IP As String, porta As Integer, Tabela As String)

        On Error GoTo trataerro

        Dim Json As String = ""
        Dim Json2 As String = ""

        Dim contador As Long
        Dim contadorchegada As Long
        Dim contadorchegada2 As Long
        Dim Link As String

        Link = "http://" & IP & ":" & porta & "/year/ivas"
        Dim xstatus As String = ""
        Dim xCloseConection As String = ""
        Dim contadorerros As Integer = 0
        Dim status As String
        Dim xtoken As String = ""

        Dim NumeroIva As String = ""
        Dim DescricaoIva As String = ""

        Dim Taxa As String = ""

        Dim TotalIvas As Long = 0
        Dim numero As String = ""

        Dim Zona_fiscal As String = ""

        Dim Sqlconn_Enviar As New SqlConnection

        Sqlconn_Enviar.ConnectionString = ClsLigacaoSql.StrQueryLig

        With Sqlconn_Enviar
            .Open()

            Dim QryEnviar As String
            Dim QtdTaxasIva As Long

            QryEnviar = ""

            ' Tabela is placed in the query text as the table name, while the URL path stays fixed
            ' to /year/ivas.
            QryEnviar = "SELECT * FROM " & Tabela & " WITH(NOLOCK) WHERE NUMERO > 0 AND NUMERO < 5 AND (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = @CodEmpresa ORDER BY ZONA_FISCAL DESC"
            QtdTaxasIva = ToTalTaxasIva()

            Dim cmdoEnviar As New SqlCommand(QryEnviar, Sqlconn_Enviar)
            cmdoEnviar.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim readeoEnviar As SqlDataReader
            readeoEnviar = cmdoEnviar.ExecuteReader

            If readeoEnviar.HasRows = True Then

                Do While readeoEnviar.HasRows = True

                    readeoEnviar.Read()

                    On Error GoTo Trata_erro_2

                    ' Each rate goes out under its own row's fiscal zone, so rates of different
                    ' zones stay apart.
                    Zona_fiscal = readeoEnviar("Zona_Fiscal")

                    numero = readeoEnviar("Numero")

                    ' ToString turns a null Descricao into "", so a missing or blank description
                    ' goes out as an empty string.
                    If Trim(readeoEnviar("Descricao").ToString()) <> "" Then
                        DescricaoIva = readeoEnviar("Descricao")
                    Else
                        DescricaoIva = ""
                    End If
                    ' Taxa has no null check. A null stops the send with a message.
                    Taxa = readeoEnviar("Taxa")

                    ' The query already keeps Numero below 5. This check skips any other row
                    ' without adding it to the batch.
                    If numero > 4 Then
                        GoTo 1
                    End If

                    If Json = "" Then
                        Json = Json & "{"
                    Else
                        Json = Json & ",{"
                    End If

                    ' zona_fiscal, numero and taxa are written without quotes, so each must hold a
                    ' number for the JSON to parse. Taxa gets a dot for decimals, so "23,00"
                    ' becomes 23.00.
                    Json = Json & Chr(34) & "zona_fiscal" & Chr(34) & ": " & "" & Zona_fiscal & ""
                    Json2 = numero
                    Json = Json & "," & Chr(34) & "numero" & Chr(34) & ": " & "" & Json2 & ""
                    Json2 = Replace(Replace(DescricaoIva, "\", "\\"), Chr(34), "\" & Chr(34))
                    Json = Json & "," & Chr(34) & "descricao" & Chr(34) & ": " & Chr(34) & Json2 & Chr(34)
                    Json2 = Taxa
                    Json = Json & "," & Chr(34) & "taxa" & Chr(34) & ": " & "" & Replace(Json2, ",", ".") & ""

                    Json = Json & "}"

                    contador = contador + 1


                    If contador >= 100 Then

                        contador = 0

                        contadorchegada = 0
                        xstatus = ""
                        contadorchegada2 = 0
                        xtoken = ""
                        xCloseConection = ""

                        Dim Linksend As String = "http://" & IP & ":" & porta & "/year/ivas"

                        contadorerros = 0

                        status = SendBlock(Link, Json, contadorerros, contadorchegada, xstatus, contadorchegada2, xtoken, xCloseConection)

                        Controlo = ""

                        If status = "-100" Or status = "-200" Then
                            Controlo = status
                            GoTo Trata_erro_4
                        End If

                        Json = ""
                    End If

1:
                Loop

                GoTo Trata_erro_3

            Else
                MsgBox(ClsIdioma.Traducoes("Não foram enviados registos!"), 64, "INFORMAÇÃO")
                Sqlconn_Enviar.Close()
                Exit Sub
            End If

        End With

' Sends the rows left over after the last full batch.
Trata_erro_3:

        If Json <> "" Then

            contadorchegada2 = 0

            status = SendBlock(Link, Json, contadorerros, contadorchegada, xstatus, contadorchegada2, xtoken, xCloseConection)

            Controlo = ""

            If status = "-100" Or status = "-200" Then
                Controlo = status
                GoTo Trata_erro_4
            End If
            If xstatus <> "OK" Then
                GoTo Trata_erro_4

            End If
        End If

Trata_erro_4:

        Sqlconn_Enviar.Close()

        Exit Sub

trataerro:

        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
        If Sqlconn_Enviar IsNot Nothing Then Sqlconn_Enviar.Close()
        Exit Sub

Trata_erro_2:

        ' Error 5 marks the end of the rows. Any other error shows its message, and the last batch
        ' is not sent.
        If Err.Number = 5 Then
            GoTo Trata_erro_3
        End If

        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
        Sqlconn_Enviar.Close()


    End Sub

End Class
