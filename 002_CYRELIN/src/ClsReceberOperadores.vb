Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
''' <summary>
''' Downloads operator records from a remote HTTP service one page at a time and writes each one
''' into the UTILIZADORES table for the current company, updating or inserting as needed.
''' Recebe_pedido reads the whole response and strips the square brackets. It then cuts the text
''' into records at each closing brace and pulls each field by finding its quoted key, the colon
''' after it and the next line feed. Each record is looked up by number and company, then updated or
''' inserted, with its password decoded from Base64. When a page reaches 100 records, the request is
''' sent again, seeking from the last number read. Errors end the run, are shown to the user and
''' leave their description in Controlo.
''' </summary>
Public Class ClsReceberOperadores
    ''' <summary>
    ''' Holds the description of the last error caught in Recebe_pedido; it is only ever assigned
    ''' here, so a caller can compare it before and after a call to detect failure.
    ''' </summary>
    Public Shared Controlo As String = ""
    ''' <summary>
    ''' Tabela is appended straight after the port, so it must carry the leading slash of the path;
    ''' Seek_art is empty on the first request and holds the paging query afterwards.
    ''' </summary>
    Public Shared Sub Recebe_pedido(IP As String, porta As Integer, Tabela As String)
        Dim wClient As New System.Net.WebClient()
        Dim LerUtChave As String = ""
        Dim TextoSelecionadoAux As String = ""
        Dim PosAux As Long = 0
        Dim TextoSelecionado As String = ""
        Dim PosAux1 As Long = 0
        Dim Seek_art As String = ""
        Dim RespostaServidor As String = ""
        Dim TotalRegOperadores As Long = 0
        Dim SharpNumero As Long = 0
        Dim contlote As Long = 0
        Dim contlote1 As Long = 0
        Dim Numero_Dev As String = ""
        Dim UltimoNumero As String = ""
        Dim Nome As String = ""
        Dim password As String = ""
        Dim rem_artlist As String = ""
        Dim admin As String = ""
        Dim alt_precos As String = ""
        Dim sem_preco As String = ""
        Dim fecha_contas As String = ""
        Dim no_parc_tran As String = ""

        ' Any runtime error jumps to trata_erro and ends the run; records already written before
        ' the error stay in the database.
        On Error GoTo trata_erro
' Re-entered by GoTo for each further page, with Seek_art set and the page counter reset to zero.
SICRONIZA_Operadores:

        Dim webRequest1 As System.Net.HttpWebRequest
        Dim header As System.Net.WebResponse
        webRequest1 = System.Net.WebRequest.Create("http://" & IP & ":" & porta & Tabela & Seek_art)
        ' One-second timeout; a slower server raises an error that is handled by trata_erro.
        webRequest1.Timeout = 1000
        Dim responseStream As Stream
        header = webRequest1.GetResponse
        Application.DoEvents()
        responseStream = header.GetResponseStream()
        ' A VB array bound is the upper index, so this buffer holds 1001 bytes.
        Dim buffer As Byte() = New [Byte](1000) {}
        Dim bytes As New List(Of Byte)()
        Dim count As Integer = responseStream.Read(buffer, 0, buffer.Length)

        ' Reads until Read returns 0 and decodes only once at the end, so a UTF-8 character split
        ' across two reads is still decoded correctly.
        Do While count <> 0
            For i As Integer = 0 To count - 1
                bytes.Add(buffer(i))
            Next
            count = responseStream.Read(buffer, 0, buffer.Length)
        Loop
        ' Removing the brackets of the JSON array leaves a run of objects; any bracket inside a
        ' value is removed too.
        LerUtChave = Replace(System.Text.Encoding.UTF8.GetString(bytes.ToArray()), "[", "")
        LerUtChave = Replace(LerUtChave, "]", "")
        PosAux = InStr(1, LerUtChave, "}")

        ' Inicio do ciclo de leitura
        While Not LerUtChave = ""
            ' A record is everything up to and including the first closing brace still left in
            ' LerUtChave.
            PosAux = InStr(1, LerUtChave, "}")

            ' When no closing brace remains, Case Else empties LerUtChave, and this ends the While
            ' loop.
            Select Case PosAux
                Case > 0
                    TextoSelecionado = Microsoft.VisualBasic.Left(LerUtChave, PosAux)
                    LerUtChave = Mid(LerUtChave, PosAux + 1)
                    ' Counts records in the current page only; the check at label 1 compares it
                    ' with 100.
                    TotalRegOperadores = TotalRegOperadores + 1
                    SharpNumero = TotalRegOperadores
                    ' extrair numero documento
                    PosAux1 = InStr(1, TextoSelecionado, Chr(34) & "numero" & Chr(34) & ":")
                    PosAux1 = InStr(CInt(PosAux1), TextoSelecionado, ":")
                    PosAux = InStr(PosAux1, TextoSelecionado, Chr(10))
                    ' Parsing relies on each field sitting on its own line that ends in Chr(10).
                    ' For unquoted values, length PosAux-PosAux1-2 drops the comma and the line
                    ' feed. Example: colon at 10 and line feed at 15 in "numero": 42, gives
                    ' Mid(...,11,3) = " 42", which Trim turns into "42".
                    Numero_Dev = Trim(Mid(TextoSelecionado, PosAux1 + 1, PosAux - PosAux1 - 2))
                    'extrair_nome
                    If Trim(Numero_Dev) = "" Then
                        TextoSelecionado = ""
                        GoTo 1
                    Else
                        ' Kept as the seek key for the next page.
                        UltimoNumero = Numero_Dev
                        PosAux1 = InStr(1, TextoSelecionado, Chr(34) & "nome" & Chr(34) & ":")
                        PosAux1 = InStr(CInt(PosAux1), TextoSelecionado, ":")
                        PosAux = InStr(PosAux1, TextoSelecionado, Chr(10))
                        ' Quoted values start at colon+3 (skipping one space and the opening
                        ' quote), and length -5 also drops the closing quote, comma and line feed.
                        ' Example: "nome": "Ana", with colon at 7 and line feed at 15 gives
                        ' Mid(...,10,3) = "Ana".
                        Nome = Trim(Mid(TextoSelecionado, PosAux1 + 3, PosAux - PosAux1 - 5))

                        'extrair_password

                        PosAux1 = InStr(1, TextoSelecionado, Chr(34) & "password" & Chr(34) & ":")
                        PosAux1 = InStr(CInt(PosAux1), TextoSelecionado, ":")
                        PosAux = InStr(PosAux1, TextoSelecionado, Chr(10))
                        password = Trim(Mid(TextoSelecionado, PosAux1 + 3, PosAux - PosAux1 - 5))
                        Dim utilstring As [String] = password
                        ' FromBase64String throws on invalid input, which sends control to
                        ' trata_erro and stops all remaining records; ASCII decoding turns bytes
                        ' above 127 into "?".
                        Dim data As Byte() = Convert.FromBase64String(utilstring)
                        Dim decodedString As String = Encoding.ASCII.GetString(data)


                        'extrair_rem_artlist
                        PosAux1 = InStr(1, TextoSelecionado, Chr(34) & "rem_artlist" & Chr(34) & ":")
                        PosAux1 = InStr(CInt(PosAux1), TextoSelecionado, ":")
                        PosAux = InStr(PosAux1, TextoSelecionado, Chr(10))
                        rem_artlist = Trim(Mid(TextoSelecionado, PosAux1 + 3, PosAux - PosAux1 - 5))

                        'extrair_admin
                        PosAux1 = InStr(1, TextoSelecionado, Chr(34) & "admin" & Chr(34) & ":")
                        PosAux1 = InStr(CInt(PosAux1), TextoSelecionado, ":")
                        PosAux = InStr(PosAux1, TextoSelecionado, Chr(10))
                        ' admin and the flags that follow are read as unquoted values, using the
                        ' same offsets as numero.
                        admin = Trim(Mid(TextoSelecionado, PosAux1 + 1, PosAux - PosAux1 - 2))

                        'extrair_alt_precos
                        PosAux1 = InStr(1, TextoSelecionado, Chr(34) & "alt_precos" & Chr(34) & ":")
                        PosAux1 = InStr(CInt(PosAux1), TextoSelecionado, ":")
                        PosAux = InStr(PosAux1, TextoSelecionado, Chr(10))
                        alt_precos = Trim(Mid(TextoSelecionado, PosAux1 + 1, PosAux - PosAux1 - 2))

                        'extrair_sem_preco
                        PosAux1 = InStr(1, TextoSelecionado, Chr(34) & "sem_preco" & Chr(34) & ":")
                        PosAux1 = InStr(CInt(PosAux1), TextoSelecionado, ":")
                        PosAux = InStr(PosAux1, TextoSelecionado, Chr(10))
                        sem_preco = Trim(Mid(TextoSelecionado, PosAux1 + 1, PosAux - PosAux1 - 2))

                        'extrair_fecha_contas
                        PosAux1 = InStr(1, TextoSelecionado, Chr(34) & "fecha_contas" & Chr(34) & ":")
                        PosAux1 = InStr(CInt(PosAux1), TextoSelecionado, ":")
                        PosAux = InStr(PosAux1, TextoSelecionado, Chr(10))
                        fecha_contas = Trim(Mid(TextoSelecionado, PosAux1 + 1, PosAux - PosAux1 - 2))

                        'extrair_no_parc_tran
                        PosAux1 = InStr(1, TextoSelecionado, Chr(34) & "no_parc_tran" & Chr(34) & ":")
                        PosAux1 = InStr(CInt(PosAux1), TextoSelecionado, ":")
                        PosAux = InStr(PosAux1, TextoSelecionado, Chr(10))
                        no_parc_tran = Trim(Mid(TextoSelecionado, PosAux1 + 1, PosAux - PosAux1 - 2))


                        ''---------------------------------------------------------------
                        Dim Cn As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                        Dim queryString As String =
                                "SELECT TOP 1 * FROM UTILIZADORES WITH(NOLOCK) " &
                                "WHERE NUMERO = @Numero AND CODEMPRESA = @CodEmpresa"
                        Cn.Open()

                        Dim command As SqlCommand = New SqlCommand(queryString, Cn)
                        command.Parameters.AddWithValue("@Numero", Numero_Dev)
                        command.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                        ' An existing row makes its first column non-zero, so the record is
                        ' updated. When no row matches, ExecuteScalar returns Nothing, which
                        ' compares as zero, so the record is inserted.
                        If command.ExecuteScalar() <> 0 Then
                            ' Closed here and reopened before the write command runs.
                            Cn.Close()
                            Dim cmd As SqlCommand = New SqlCommand(("UPDATE UTILIZADORES SET Numero = @Numero " _
                                            & ",CodEmpresa = @CodEmpresa " _
                                            & ",Nome = @Nome " _
                                            & ",Password = @Password " _
                                            & ",Admin = @Admin " _
                                            & ",Rem_artlist = @Rem_artlist " _
                                            & ",Alt_precos = @Alt_precos " _
                                            & ",Sem_preco = @Sem_preco " _
                                            & ",Fecha_contas = @Fecha_contas " _
                                            & ",No_parc_tran = @No_parc_tran " _
                                            & "WHERE Numero = @Numero " _
                                            & "AND CODEMPRESA = @CodEmpresa"),
                                     Cn)
                            cmd.Parameters.AddWithValue("@Numero", Numero_Dev)
                            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                            cmd.Parameters.AddWithValue("@Nome", Nome)
                            cmd.Parameters.AddWithValue("@Password", decodedString)
                            cmd.Parameters.AddWithValue("@Admin", admin)
                            cmd.Parameters.AddWithValue("@Rem_artlist", rem_artlist)
                            cmd.Parameters.AddWithValue("@Alt_precos", alt_precos)
                            cmd.Parameters.AddWithValue("@Sem_preco", sem_preco)
                            cmd.Parameters.AddWithValue("@Fecha_contas", fecha_contas)
                            cmd.Parameters.AddWithValue("@No_parc_tran", no_parc_tran)
                            Cn.Open()
                            cmd.ExecuteNonQuery()
                            Cn.Close()
                            Cn.Dispose()
                            ' contlote1 counts rows written, whether updated or inserted.
                            contlote1 = contlote1 + 1
                        Else
                            Cn.Close()
                            Dim insertASD As New SqlCommand("INSERT INTO UTILIZADORES" _
                                    & "(Numero,CodEmpresa,Nome,Password,Admin,Rem_artlist,Alt_precos,Sem_preco,Fecha_contas,No_parc_tran)" _
                                    & "Values " _
                                    & "(@Numero,@CodEmpresa,@Nome" _
                                    & ",@Password,@Admin,@Rem_artlist,@Alt_precos" _
                                    & ",@Sem_preco,@Fecha_contas,@No_parc_tran )", Cn)
                            insertASD.Parameters.AddWithValue("@Numero", Numero_Dev)
                            insertASD.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                            insertASD.Parameters.AddWithValue("@Nome", Nome)
                            insertASD.Parameters.AddWithValue("@Password", decodedString)
                            insertASD.Parameters.AddWithValue("@Admin", admin)
                            insertASD.Parameters.AddWithValue("@Rem_artlist", rem_artlist)
                            insertASD.Parameters.AddWithValue("@Alt_precos", alt_precos)
                            insertASD.Parameters.AddWithValue("@Sem_preco", sem_preco)
                            insertASD.Parameters.AddWithValue("@Fecha_contas", fecha_contas)
                            insertASD.Parameters.AddWithValue("@No_parc_tran", no_parc_tran)
                            Cn.Open()
                            insertASD.ExecuteNonQuery()
                            Cn.Close()
                            Cn.Dispose()
                            contlote1 = contlote1 + 1
                        End If

                    End If


                ' Any text left after the last closing brace is discarded, and the loop ends.
                Case Else
                    LerUtChave = ""
                    TextoSelecionado = ""
                    Numero_Dev = "" ' gestão de numeros 
                    SharpNumero = TotalRegOperadores
            End Select

            'Processo de verificar para continuar a ler mais dados do registro || 100 é o limite de registro definido no query do servidor
1:
            ' Runs after each record, so it fires straight after the 100th record of a page. The
            ' loop body never repeats: it jumps back to request the next page, and any text left
            ' in the current response is dropped. Example: with the last number "250", the next
            ' URL ends in ?seek={"numero":"250"}&limit=100.
            Do While TotalRegOperadores = 100
                Seek_art = "?seek={" & Chr(34) & "numero" & Chr(34) & ":" & Chr(34) & UltimoNumero & Chr(34) & "}&limit=100"
                TotalRegOperadores = 0
                ' Adds the finished page's record count to the running total across all pages.
                contlote = contlote + SharpNumero
                GoTo SICRONIZA_Operadores

            Loop

            '----------------------------------------------------------------------
        End While

' Reached only when the While loop ends with no full page pending.
SAIR:
        'Processo de Desligar envio de informação do Cliente para o Servidor
        header.Close()
        responseStream.Close()
        Exit Sub

trata_erro:

        ' Error 5 is reported with a translated no-connection message from ClsIdioma.Traducoes,
        ' while other errors show their raw description; in both cases Controlo receives the
        ' description.
        If Err.Number = "5" Then
            MsgBox(ClsIdioma.Traducoes("Não é possível estabelecer ligação com servidor remoto!"), MsgBoxStyle.Exclamation, "INFORMAÇÃO")
            Controlo = Err.Description

        Else
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
            Controlo = Err.Description
        End If


    End Sub

End Class
