Imports System.Data.SqlClient

Public Class ClsEnviarUnidades
    Private Const V As String = """"
    ''' <summary>
    ''' Holds "-100" or "-200" when SendBlock returns one. It is cleared only when a batch is sent,
    ''' so an empty selection keeps the previous run's value.
    ''' </summary>
    Public Shared Controlo As String = ""

    Public Shared Sub Send_Unidades(ByVal IP As String, ByVal porta As Integer, ByVal Tabela As String)
        On Error GoTo errorHandler
        Dim BodyBlock As String = ""
        Dim Vartempo As Long, linha As String = ""
        Dim LengthBodyReaded As Long = 0
        Dim Url As String = "http://" & IP & ":" & porta & "/site/" & Tabela
        Dim Retorno As Integer = 0, Status As String = ""
        Dim Message As String = "", BodyReaded As String = ""
        Dim CmdSql As String
        Dim Codigo As String = ""
        Dim Descricao As String = ""
        Dim Dec As String = ""
        Dim Cont As Long = 0
        Dim st As String
        Dim NomeProd As String = ""
        Dim Ct As Long = 0

        CmdSql = "UNIDADES"

        Dim strCmdSql As New SqlConnection
        strCmdSql.ConnectionString = ClsLigacaoSql.StrQueryLig
        Dim cmd As SqlCommand
        Dim dr As SqlDataReader
        strCmdSql.Open()
        Dim Total As Long
        Dim Str As String = ""

        Str = "SELECT * FROM " & CmdSql & " WITH(NOLOCK) WHERE (ENVIAR = 1 OR SELECTED = 1) AND CODEMPRESA = @CodEmpresa"
        Total = ToTalUnidades()

        cmd = New SqlCommand(Str, strCmdSql)
        cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        dr = cmd.ExecuteReader()

        If dr.HasRows Then
            ' HasRows stays True after the last row, so this loop ends only when reading past the
            ' end raises an error handled at Erro2.
            Do While dr.HasRows
                dr.Read()
                On Error GoTo Erro2
                Codigo = dr("Numero")
                ' A description equal to the previous row's is sent empty, so "Kg","Kg","Kg" go as
                ' "Kg","","Kg".
                If Not Descricao = dr("Descricao") Then
                    Descricao = dr("Descricao")
                Else
                    Descricao = ""
                End If

                Dec = dr("CasasDecimais")

                ' Records are joined by commas with no enclosing brackets, and every value goes as
                ' a JSON string, e.g. {"numero": "7","descricao": "Kg","dec": "2"}.
                If BodyBlock = "" Then
                    BodyBlock += "{"
                Else
                    BodyBlock += ",{"
                End If

                BodyBlock += CHR(34) & "numero" & CHR(34) & ": " & CHR(34) + Codigo + CHR(34)

                linha = Descricao
                BodyBlock += "," + CHR(34) + "descricao" + CHR(34) + ": " + CHR(34) + linha + CHR(34)

                linha = Dec
                BodyBlock += "," + CHR(34) + "dec" + CHR(34) + ": " + CHR(34) + linha + CHR(34)

                BodyBlock += "}"

                Ct = (Ct + 1)

                ' With 250 rows, two batches of 100 are sent here and the last 50 at Continue2.
                If Ct >= 100 Then
                    'marca o tempo
                    Vartempo = 0
                    Status = ""
                    LengthBodyReaded = 0
                    Message = ""
                    BodyReaded = ""
                    Url = "http://" & IP & ":" & porta & "/site/" & Tabela

                    Retorno = 0
                    st = SendBlock(Url, BodyBlock, Retorno, Vartempo, Status, LengthBodyReaded, Message, BodyReaded)
                    Controlo = ""
                    If st = "-100" Or st = "-200" Then
                        Controlo = st
                        Exit Sub
                    End If

                    Ct = 0
                    BodyBlock = ""
                End If
            Loop
Continue2:
            If Not (BodyBlock = "") Then
                LengthBodyReaded = 0
                st = SendBlock(Url, BodyBlock, Retorno, Vartempo, Status, LengthBodyReaded, Message, BodyReaded)
                Controlo = ""
                If st = "-100" Or st = "-200" Then
                    Controlo = st
                    Exit Sub
                End If

                If Status = "OK" Then
                Else
                    Exit Sub
                End If
            End If
        Else
            If MsgBox(ClsIdioma.Traducoes("Não foram enviados registos!"), MsgBoxStyle.Information, "INFORMAÇÃO") Then
                strCmdSql.Close()
                Exit Sub
            End If
        End If

        strCmdSql.Close()

        Exit Sub
errorHandler:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
        Exit Sub
Erro2:
        ' Error 5 resumes at Continue2 to send the partial batch. Any other error only shows its
        ' message.
        If Err.Number = 5 Then
            Resume Continue2
        Else
            MsgBox(Err.Description, MsgBoxStyle.Exclamation, "INFORMAÇÃO")
        End If

    End Sub

End Class
