Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient
Imports System.Data.OleDb
''' <summary>
''' Sends this company's ARTIGOS rows that are marked for sending to the central server. Records go
''' as JSON in batches of 100, and the progress circle is updated unless an import is running.
''' </summary>
Public Class ClsEnviarArtigos

    Const V As String = Chr(34)
    ''' <summary>
    ''' Holds the SendBlock status "-100" or "-200" when a batch fails, and "" after a batch that
    ''' went through. Callers read it after the call to see whether the send stopped.
    ''' </summary>
    Public Shared Controlo As String = ""
    ''' <summary>
    ''' Counts the records shown on screen during a send. It is set back to 0 at the normal end and
    ''' when a batch fails.
    ''' </summary>
    Public Shared Registos As Double = 0
    Public Shared ValorG As Integer = 0
    Public Shared ValorT As Integer = 0
    Public Shared ValorP As Integer = 0
    Public Shared ValorF As Integer = 0

    Public Shared Sub Send_Artigos(ByVal IP As String, porta As Integer, Tabela As String)

        ' An error before the first row comes here and only shows a message. Inside the loop the
        ' handler is switched to Trata_erro_2.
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

        Dim CodArtigo As String = ""
        Dim Codigo2 As String = ""
        Dim DescArtigo As String = ""
        Dim DescArtigo2 As String = ""
        Dim Familia As String = ""
        Dim n_iva As String = ""
        Dim Iva As String = ""
        Dim num_unidades As String = ""
        Dim unidades As String = ""
        Dim Preco1 As String = ""
        Dim preco2 As String = ""
        Dim preco3 As String = ""
        Dim preco4 As String = ""
        Dim FLG_preco As Boolean
        Dim SelectedPr As Boolean
        Dim Enviar As Boolean
        Dim SelectedDet As Boolean

        Dim Sqlconn_Enviar As New SqlConnection

        Sqlconn_Enviar.ConnectionString = ClsLigacaoSql.StrQueryLig

        With Sqlconn_Enviar
            .Open()

            Dim QryEnviar As String
            ' A row is picked when any one of the four send flags is set. Which fields go out for
            ' that row is decided further down.
            QryEnviar = "SELECT * FROM ARTIGOS WITH(NOLOCK) WHERE (ENVIAR = 1 OR SELECTEDDET = 1 OR FLG_PRECO = 1 OR SELECTEDPR = 1) AND CODEMPRESA = @CodEmpresa"

            Dim VTotalArtigos As Integer
            VTotalArtigos = ToTalArtigos()

            ' In import mode an empty selection ends quietly, without the "no records" message
            ' shown further down.
            If VTotalArtigos = 0 And FrmImportarArtigos.EnvioImport = True Then
                Exit Sub
            End If

            Dim cmdoEnviar As New SqlCommand(QryEnviar, Sqlconn_Enviar)
            cmdoEnviar.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim readeoEnviar As SqlDataReader
            readeoEnviar = cmdoEnviar.ExecuteReader

            If readeoEnviar.HasRows = True Then

                Dim ContProgresso As Long

                ' HasRows stays True after the last row, so this loop has no exit of its own. Once
                ' Read returns False, reading a field raises an error. Trata_erro_2 takes error
                ' number 5 as the end of the rows and sends what is left.
                Do While readeoEnviar.HasRows = True

                    ContProgresso = ContProgresso + 1

                    readeoEnviar.Read()

                    On Error GoTo Trata_erro_2

                    CodArtigo = readeoEnviar("Codigo")
                    If IsDBNull(readeoEnviar("Codigo2")) = False Then
                        Codigo2 = readeoEnviar("Codigo2")
                    Else
                        Codigo2 = ""
                    End If

                    If IsDBNull(readeoEnviar("Designacao")) = False Then
                        DescArtigo = readeoEnviar("designacao")
                    Else
                        DescArtigo = ""
                    End If

                    If IsDBNull(readeoEnviar("Designacao2")) = False Then
                        DescArtigo2 = readeoEnviar("designacao2")
                    Else
                        DescArtigo2 = ""
                    End If

                    If IsDBNull(readeoEnviar("Familia")) = False Then
                        Familia = readeoEnviar("Familia")
                    Else
                        Familia = ""
                    End If

                    If IsDBNull(readeoEnviar("N_IVA")) = False Then
                        n_iva = readeoEnviar("N_IVA")
                    Else
                        n_iva = ""
                    End If

                    Iva = Get_Taxa(n_iva)

                    If IsDBNull(readeoEnviar("Num_Unidades")) = False Then
                        num_unidades = readeoEnviar("Num_Unidades")
                    Else
                        num_unidades = ""
                    End If

                    If IsDBNull(readeoEnviar("Unidades")) = False Then
                        unidades = readeoEnviar("Unidades")
                    Else
                        unidades = ""
                    End If

                    If IsDBNull(readeoEnviar("Preco1")) = False Then
                        Preco1 = readeoEnviar("Preco1")
                    Else
                        ' A missing price goes out as "0.0", so every price field always holds a
                        ' number.
                        Preco1 = "0.0"
                    End If

                    If IsDBNull(readeoEnviar("Preco2")) = False Then
                        preco2 = readeoEnviar("Preco2")
                    Else
                        preco2 = "0.0"
                    End If

                    If IsDBNull(readeoEnviar("Preco3")) = False Then
                        preco3 = readeoEnviar("Preco3")
                    Else
                        preco3 = "0.0"
                    End If

                    If IsDBNull(readeoEnviar("Preco4")) = False Then
                        preco4 = readeoEnviar("Preco4")
                    Else
                        preco4 = "0.0"
                    End If

                    If IsDBNull(readeoEnviar("Flg_preco")) = False Then
                        FLG_preco = readeoEnviar("Flg_preco")
                    Else
                        FLG_preco = ""
                    End If

                    If IsDBNull(readeoEnviar("SelectedPr")) = False Then
                        SelectedPr = readeoEnviar("SelectedPr")
                    Else
                        SelectedPr = ""
                    End If

                    If IsDBNull(readeoEnviar("Enviar")) = False Then
                        Enviar = readeoEnviar("Enviar")
                    Else
                        Enviar = ""
                    End If

                    If IsDBNull(readeoEnviar("SelectedDet")) = False Then
                        SelectedDet = readeoEnviar("SelectedDet")
                    Else
                        SelectedDet = ""
                    End If

                    ' Objects are separated by commas within a batch. The comma is left out for
                    ' the first object, because Json is emptied after each send.
                    If Json <> "" Then
                        Json = Json & ",{"
                    Else
                        Json = Json & "{"
                    End If

                    If FrmImportarArtigos.EnvioImport = False Then

                        Registos = Registos + 1

                        FrmEnviarArtigos3.MyInstance.TxtLoja1OK.Text = Registos
                        ValorG = VTotalArtigos
                        ValorT = Registos
                        ValorP = 100
                        ValorF = 0

                        ' Whole percent of the total done. For example, 50 of 200 records gives
                        ' (50 * 100) / 200 = 25.
                        ValorF = (ValorT * ValorP) / ValorG
                        FrmEnviarArtigos3.MyInstance.CircularLoja1.RR = ValorF

                        ' The loop runs on the UI thread, so the circle is repainted here at once
                        ' instead of after the loop ends.
                        FrmEnviarArtigos3.MyInstance.CircularLoja1.Invalidate()
                        FrmEnviarArtigos3.MyInstance.CircularLoja1.Update()
                        FrmEnviarArtigos3.MyInstance.CircularLoja1.Refresh()
                    End If

                    ' All four flags set: the full record is sent, with prices.
                    If Enviar = True And SelectedDet = True And FLG_preco = True And SelectedPr = True Then

                        Json = Json & Chr(34) & "codigo" & Chr(34) & ": " & Chr(34) & CodArtigo & Chr(34)
                        Json = Json & "," & Chr(34) & "codigo2" & Chr(34) & ": " & Chr(34) & Codigo2 & Chr(34)
                        Json = Json & "," & Chr(34) & "designacao" & Chr(34) & ": " & Chr(34) & DescArtigo & Chr(34)
                        Json = Json & "," & Chr(34) & "designacao2" & Chr(34) & ": " & Chr(34) & DescArtigo2 & Chr(34)
                        Json = Json & "," & Chr(34) & "familia" & Chr(34) & ": " & Chr(34) & Familia & Chr(34)
                        Json = Json & "," & Chr(34) & "n_iva" & Chr(34) & ": " & Chr(34) & n_iva & Chr(34)
                        Json = Json & "," & Chr(34) & "iva" & Chr(34) & ": " & Chr(34) & Iva & Chr(34)
                        Json = Json & "," & Chr(34) & "num_unidades" & Chr(34) & ": " & Chr(34) & num_unidades & Chr(34)
                        Json = Json & "," & Chr(34) & "unidades" & Chr(34) & ": " & Chr(34) & unidades & Chr(34)
                        ' Prices go out as quoted text with a dot for decimals, whatever the
                        ' culture's separator. For example, "12,50" becomes "12.50".
                        Json = Json & "," & Chr(34) & "preco1" & Chr(34) & ": " & Chr(34) & Preco1.Replace(",", ".") & Chr(34)
                        Json = Json & "," & Chr(34) & "preco2" & Chr(34) & ": " & Chr(34) & preco2.Replace(",", ".") & Chr(34)
                        Json = Json & "," & Chr(34) & "preco3" & Chr(34) & ": " & Chr(34) & preco3.Replace(",", ".") & Chr(34)
                        Json = Json & "," & Chr(34) & "preco4" & Chr(34) & ": " & Chr(34) & preco4.Replace(",", ".") & Chr(34)

                    ElseIf (Enviar = True Or SelectedDet = True) And Not (FLG_preco = True And SelectedPr = False) Then

                        ' Reached when Enviar or SelectedDet is set, unless Flg_preco is set
                        ' without SelectedPr. Only the description fields are sent, no prices.
                        Json = Json & Chr(34) & "codigo" & Chr(34) & ": " & Chr(34) & CodArtigo & Chr(34)
                        Json = Json & "," & Chr(34) & "codigo2" & Chr(34) & ": " & Chr(34) & Codigo2 & Chr(34)
                        Json = Json & "," & Chr(34) & "designacao" & Chr(34) & ": " & Chr(34) & DescArtigo & Chr(34)
                        Json = Json & "," & Chr(34) & "designacao2" & Chr(34) & ": " & Chr(34) & DescArtigo2 & Chr(34)
                        Json = Json & "," & Chr(34) & "familia" & Chr(34) & ": " & Chr(34) & Familia & Chr(34)
                        Json = Json & "," & Chr(34) & "n_iva" & Chr(34) & ": " & Chr(34) & n_iva & Chr(34)
                        Json = Json & "," & Chr(34) & "iva" & Chr(34) & ": " & Chr(34) & Iva & Chr(34)
                        Json = Json & "," & Chr(34) & "num_unidades" & Chr(34) & ": " & Chr(34) & num_unidades & Chr(34)
                        Json = Json & "," & Chr(34) & "unidades" & Chr(34) & ": " & Chr(34) & unidades & Chr(34)

                    Else

                        ' Reached when only the price flags are set, or when Flg_preco is set
                        ' without SelectedPr. Only the code and the four prices are sent.
                        Json = Json & Chr(34) & "codigo" & Chr(34) & ": " & Chr(34) & CodArtigo & Chr(34)
                        Json = Json & "," & Chr(34) & "preco1" & Chr(34) & ": " & Chr(34) & Preco1.Replace(",", ".") & Chr(34)
                        Json = Json & "," & Chr(34) & "preco2" & Chr(34) & ": " & Chr(34) & preco2.Replace(",", ".") & Chr(34)
                        Json = Json & "," & Chr(34) & "preco3" & Chr(34) & ": " & Chr(34) & preco3.Replace(",", ".") & Chr(34)
                        Json = Json & "," & Chr(34) & "preco4" & Chr(34) & ": " & Chr(34) & preco4.Replace(",", ".") & Chr(34)

                    End If

                    Json = Json & "}"

                    Application.DoEvents()

                    contador = contador + 1

                    ' No single request carries more than 100 records.
                    If contador >= 100 Then

                        Application.DoEvents()

                        ' SendBlock fills these values and the status by reference, so they start
                        ' empty for each batch.
                        contadorchegada = 0
                        xstatus = ""
                        contadorchegada2 = 0
                        xtoken = ""
                        xCloseConection = ""

                        Dim Linksend As String = "http://" & IP & ":" & porta & "/year/" & Tabela

                        contadorerros = 0

                        status = SendBlock(Link, Json, contadorerros, contadorchegada, xstatus, contadorchegada2, xtoken, xCloseConection)

                        Controlo = ""

                        ' "-100" and "-200" are the failure statuses. The send stops here and the
                        ' remaining rows are not sent.
                        If status = "-100" Or status = "-200" Then
                            Controlo = status

                            ValorT = 0
                            ValorF = 0

                            ' The on-screen count is put back to 0 only when the very first batch
                            ' failed.
                            If Registos = 100 Then
                                If FrmImportarArtigos.EnvioImport = False Then
                                    FrmEnviarArtigos3.MyInstance.TxtLoja1OK.Text = 0
                                End If
                            End If
                            Registos = 0
                            Exit Sub
                        End If
                        contador = 0
                        Json = ""
                    End If

                Loop

                GoTo Trata_erro_3

            Else
                MsgBox(ClsIdioma.Traducoes("Não foram enviados registos!"), 64, "INFORMAÇÃO")
                Sqlconn_Enviar.Close()
                Exit Sub
            End If

        End With

' Sends the last partial batch. When the row count is a multiple of 100, Json is already empty and
' nothing more is sent.
Trata_erro_3:

        If Json <> "" Then

            contadorchegada2 = 0

            status = SendBlock(Link, Json, contadorerros, contadorchegada, xstatus, contadorchegada2, xtoken, xCloseConection)

            Controlo = ""

            If status = "-100" Or status = "-200" Then
                Controlo = status

                ValorT = 0
                ValorF = 0

                If Registos = 100 Then
                    If FrmImportarArtigos.EnvioImport = False Then
                        FrmEnviarArtigos3.MyInstance.TxtLoja1OK.Text = 0
                    End If
                End If

                Registos = 0

                Exit Sub
            End If

            ' Any reply other than OK ends here, before the progress values below are reset.
            If xstatus <> "OK" Then
                Registos = 0
                Exit Sub

            End If

        End If

Trata_erro_4:
        Sqlconn_Enviar.Close()
        Registos = 0

        ValorG = 0
        ValorT = 0
        ValorP = 0
        ValorF = 0
        Exit Sub

trataerro:

        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
        Exit Sub

Trata_erro_2:

        ' Error 5 is taken as the end of the rows. Any other error shows its message and ends the
        ' send without sending the last batch.
        If Err.Number = 5 Then
            GoTo Trata_erro_3
        End If

        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")

    End Sub

End Class
