Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class FrmServidores3
    Inherits System.Windows.Forms.Form

    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click
        ' When ToTalServidoresMAXFREE returns True, both free-edition limits are shown together,
        ' the name and IP boxes are cleared, and nothing is written.
        If ToTalServidoresMAXFREE() = True Then
            MsgBox(ClsIdioma.Traducoes("A versão FREE só permite 1 Servidor Balança") & "!" & vbNewLine &
                   ClsIdioma.Traducoes("A versão FREE só permite 1 Servidor POS") & "!",
                   vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            TxtNome.Text = ""
            TxtIp.Text = ""
            Exit Sub
        Else
            LblSemTerminais.Visible = False

            If Trim(TxtNome.Text) = "" Then
                MsgBox(ClsIdioma.Traducoes("Indique o nome do Servidor") & "!",
                       vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                TxtNome.Select()
                Exit Sub
            End If


            If Trim(TxtIp.Text) = "" Then
                MsgBox(ClsIdioma.Traducoes("Indique o IP do Servidor") & "!",
                       vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                TxtIp.Select()
                Exit Sub
            End If
            Dim PortaNum As Integer
            If Trim(TxtPorta.Text) = "" OrElse Not Integer.TryParse(Trim(TxtPorta.Text), PortaNum) Then
                MsgBox(ClsIdioma.Traducoes("Indique a Porta do Servidor") & "!",
                       vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                TxtPorta.Select()
                Exit Sub
            End If
            ' The per-type limits apply only in create mode, detected by comparing the left label
            ' with the translated "Criar Novo Servidor". That label must be set through
            ' ClsIdioma.Traducoes with the same key, or the comparison never matches. Index 0 is
            ' the scale (Balança) type and index 1 is POS.
            If ToTalServidoresBAL(My.Settings.IDDepLoja) > 0 And CmbTipos.SelectedIndex = 0 And LblServidorEsq.Text = ClsIdioma.Traducoes("Criar Novo Servidor") Then
                MsgBox(ClsIdioma.Traducoes("A versão FREE só permite 1 Servidor Balança") & "!",
                       vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            ElseIf ToTalServidoresPOS(My.Settings.IDDepLoja) > 0 And
                CmbTipos.SelectedIndex = 1 And
                LblServidorEsq.Text = ClsIdioma.Traducoes("Criar Novo Servidor") Then
                MsgBox(ClsIdioma.Traducoes("A versão FREE só permite 1 Servidor POS") & "!",
                       vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                Exit Sub
            Else

                ' The trimmed name must not already exist. Any count above zero stops the save
                ' before a connection is opened.
                If GETNAMESERVERS(TxtNome.Text.Trim) > 0 Then
                    MsgBox(ClsIdioma.Traducoes("O Nome já existe") & "!" & vbNewLine &
                                 ClsIdioma.Traducoes("Altere o mesmo para um não existente") & "!", vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                    TxtNome.Select()
                    Exit Sub
                End If

                Dim Titulo As String = "SERVIDORES"
                Dim ConnectionServer As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ConnectionServer.Open()

                Dim Sdados, sdados2 As String
                Sdados = ""
                sdados2 = ""
                ' Both branches store the combo index, so STipoServER always holds "0" or "1" as
                ' text from here on. VB converts it implicitly in the numeric comparison below.
                If STipoServER = "" Then
                    STipoServER = CmbTipos.SelectedIndex
                Else
                    STipoServER = CmbTipos.SelectedIndex
                End If

                ' Scale servers are matched on IP/TIPOSERVIDOR and POS servers on
                ' ServidorPOS/TIPOSERVIDORPOS. The type value is concatenated into the SQL text,
                ' while company, IP and name go in as parameters.
                If STipoServER = 0 Then
                    Sdados = " IP "
                    sdados2 = " TIPOSERVIDOR "
                Else
                    Sdados = " ServidorPOS "
                    sdados2 = " TIPOSERVIDORPOS "
                End If
                ' The port is fixed at 7878 in the lookup, whatever TxtPorta holds.
                Dim SelectQueryServer As New SqlCommand("SELECT * FROM " & Titulo & " WITH(NOLOCK) " &
                                               "WHERE CODEMPRESA = @CodEmpresa " &
                                               "AND " & Sdados & " = @IP " &
                                               "AND PORTA = 7878 " &
                                               "AND " & sdados2 & "= " & STipoServER & " " &
                                               "AND NOME = @Nome", ConnectionServer)
                SelectQueryServer.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
                SelectQueryServer.Parameters.Add("@IP", SqlDbType.VarChar).Value = TxtIp.Text
                SelectQueryServer.Parameters.Add("@Nome", SqlDbType.VarChar).Value = TxtNome.Text
                ' No matching row leads to an insert. An existing row with the same company,
                ' address, type and name leads to the update branch.
                Dim DataReaderServer As SqlDataReader = SelectQueryServer.ExecuteReader
                If DataReaderServer.HasRows = False Then
                    ' Closing the connection also ends the open reader, so the same connection can
                    ' be reopened for the insert.
                    ConnectionServer.Close()
                    Dim InsertQueryServer As New SqlCommand("INSERT INTO " & Titulo &
                                              " (TipoServidor,Nome,IP,Porta,CodEmpresa,Codigo,TipoServidorPOS,ServidorPOS,ID)" &
                                              " Values (@TipoServidor,@Nome,@IP,@Porta,@CodEmpresa,@Codigo,@TipoServidorPOS,@ServidorPOS,@ID)", ConnectionServer)
                    ' Posix goes into a bit column: 0 for scale, 1 for POS. In this path both IP
                    ' and ServidorPOS receive the typed address for either type.
                    Dim Posix As Integer
                    If CmbTipos.SelectedIndex = 0 Then
                        Posix = 0
                        InsertQueryServer.Parameters.Add("@TipoServidor", SqlDbType.VarChar).Value = 0
                        InsertQueryServer.Parameters.Add("@IP", SqlDbType.VarChar).Value = Trim(TxtIp.Text)
                        InsertQueryServer.Parameters.Add("@TipoServidorPOS", SqlDbType.Bit).Value = Posix
                        InsertQueryServer.Parameters.Add("@ServidorPOS", SqlDbType.VarChar).Value = Trim(TxtIp.Text)
                    Else
                        Posix = 1
                        InsertQueryServer.Parameters.Add("@TipoServidorPOS", SqlDbType.Bit).Value = Posix
                        InsertQueryServer.Parameters.Add("@ServidorPOS", SqlDbType.VarChar).Value = Trim(TxtIp.Text)
                        InsertQueryServer.Parameters.Add("@TipoServidor", SqlDbType.VarChar).Value = "1"
                        InsertQueryServer.Parameters.Add("@IP", SqlDbType.VarChar).Value = Trim(TxtIp.Text)
                    End If
                    InsertQueryServer.Parameters.Add("@Nome", SqlDbType.VarChar).Value = Trim(TxtNome.Text)
                    InsertQueryServer.Parameters.Add("@Porta", SqlDbType.VarChar).Value = 7878
                    InsertQueryServer.Parameters.Add("@CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
                    InsertQueryServer.Parameters.Add("@Codigo", SqlDbType.NVarChar).Value = Trim(TxtIp.Text) & 7878
                    InsertQueryServer.Parameters.Add("@ID", SqlDbType.NVarChar).Value = My.Settings.IDDepLoja
                    Codigo = Trim(TxtIp.Text) & 7878
                    ConnectionServer.Open()
                    InsertQueryServer.ExecuteNonQuery()
                    ConnectionServer.Close()
                    ConnectionServer.Dispose()

                    ' The terminal request key is TxtIp & TxtPorta, which equals the stored Codigo
                    ' only when the port box holds 7878 and the IP has no surrounding spaces. A
                    ' non-empty Controlo after a call counts as a failed contact, so the request
                    ' is tried a second time before the user is asked.
                    ClsReceberTerminais.Recebe_pedido(TxtIp.Text, CInt(TxtPorta.Text), "BM5CAIXAIP", TxtIp.Text & TxtPorta.Text, STipoServER)
                    If ClsReceberTerminais.Controlo <> "" Then
                        ClsReceberTerminais.Recebe_pedido(TxtIp.Text, CInt(TxtPorta.Text), "BM5CAIXAIP", TxtIp.Text & TxtPorta.Text, STipoServER)

                        If ClsReceberTerminais.Controlo <> "" Then
                            Controlo = True
                            CControl = True
                            ' Yes keeps the inserted row and marks it through UpdateTServidor. No
                            ' removes the row that was just inserted.
                            Select Case MsgBox(ClsIdioma.Traducoes("Não foi possível estabelecer ligação com o servidor") & "!" & vbNewLine &
                                   ClsIdioma.Traducoes("Pretende gravar os dados") & "?", vbCritical + vbYesNo + vbQuestion, ClsIdioma.Traducoes("INFORMAÇÃO"))
                                Case vbYes
                                    UpdateTServidor(Trim(TxtIp.Text) & Trim(TxtPorta.Text), CmbTipos.SelectedIndex)
                                    MsgBox(ClsIdioma.Traducoes("Dados alterados com sucesso") & "!",
                                       vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                                Case vbNo
                                    DeleteAfterInsertServer()
                            End Select
                        End If
                    End If

                    ' Controlo is still non-empty after the Yes answer, so UpdateTServidor is not
                    ' called twice for the same failed contact.
                    If ClsReceberTerminais.Controlo = "" Then
                        UpdateTServidor(Trim(TxtIp.Text) & Trim(TxtPorta.Text), CmbTipos.SelectedIndex)
                    End If

                    Alterar = False
                Else
                    ConnectionServer.Close()
                    ' When a previous name is held, the box is put back to it so the UPDATE's
                    ' WHERE finds the stored row. The typed name moves to NomeDepois and is
                    ' written as the new Nome.
                    If NomeAnte.Trim = "" Then
                        TxtNome.Text = TxtNome.Text
                    Else
                        NomeDepois = TxtNome.Text
                        If Not NomeDepois = "" Then
                            TxtNome.Text = NomeAnte
                        Else
                            NomeDepois = TxtNome.Text
                        End If
                    End If

                    ' Same swap for the address: IpAnte is restored into the box before the UPDATE
                    ' runs.
                    If IpAnte.Trim = "" Then
                        TxtIp.Text = TxtIp.Text
                    Else
                        IpDepois = TxtIp.Text
                        If Not IpDepois = "" Then
                            TxtIp.Text = IpAnte
                        Else
                            IpDepois = TxtIp.Text
                        End If
                    End If
                    Dim UpdateQuery As New SqlCommand("UPDATE " & Titulo & " SET Nome = @Nome, IP = @IP, " &
                                                      "Porta = @Porta, CodEmpresa = @CodEmpresa, Codigo = @Codigo " &
                                                      " WHERE CODEMPRESA = @WCodEmpresa " &
                                                      "AND NOME = @WNome " &
                                                      "AND " & Sdados & " = @WIP " &
                                                      "AND PORTA = 7878 " &
                                                      "AND TIPOSERVIDOR = " & STipoServER, ConnectionServer)
                    ' Taken after the swap, so it holds the name the row is stored under, for the
                    ' lookups below.
                    Dim NomeanteChamada As String = TxtNome.Text
                    If NomeDepois = "" Then
                        NomeDepois = TxtNome.Text
                    End If
                    UpdateQuery.Parameters.Add("@Nome", SqlDbType.NVarChar).Value = NomeDepois
                    UpdateQuery.Parameters.Add("@IP", SqlDbType.VarChar).Value = Trim(TxtIp.Text)
                    UpdateQuery.Parameters.Add("@Porta", SqlDbType.VarChar).Value = 7878
                    UpdateQuery.Parameters.Add("@CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
                    UpdateQuery.Parameters.Add("@Codigo", SqlDbType.NVarChar).Value = Trim(TxtIp.Text) & 7878
                    UpdateQuery.Parameters.Add("@WCodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
                    UpdateQuery.Parameters.Add("@WNome", SqlDbType.VarChar).Value = TxtNome.Text
                    UpdateQuery.Parameters.Add("@WIP", SqlDbType.VarChar).Value = TxtIp.Text
                    Codigo = Trim(TxtIp.Text) & 7878
                    ConnectionServer.Open()
                    UpdateQuery.ExecuteNonQuery()
                    ConnectionServer.Close()
                    ConnectionServer.Dispose()

                    ' The message and UpdateServidores run only when both the stored name and the
                    ' stored type differ from the current values.
                    If Not Get_NomeServer(NomeanteChamada, TxtIp.Text, STipoServER) = TxtNome.Text And
                        Not Get_STipo(NomeanteChamada, TxtIp.Text, STipoServER) = STipoServER Then
                        MsgBox(ClsIdioma.Traducoes("Dados alterados com sucesso") & "!",
                       vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        UpdateServidores(NomeanteChamada, TxtIp.Text, STipoServER)
                    End If

                    ' This path makes a single attempt with no prompt. A failure only sets the two
                    ' flags, and the terminal list is still loaded from the database.
                    ClsReceberTerminais.Recebe_pedido(TxtIp.Text, CInt(TxtPorta.Text), "BM5CAIXAIP", TxtIp.Text & TxtPorta.Text, STipoServER)
                    If ClsReceberTerminais.Controlo <> "" Then
                        If ClsReceberTerminais.Controlo <> "" Then
                            Controlo = True
                            CControl = True
                        End If
                    End If

                    Dim Posi As Integer = 0
                    Dim TabelaPesquisa As String = "BM5CAIXAIP"
                    Dim Connectionstring As String = ClsLigacaoSql.StrQueryLig
                    ' Only SERVIDOR is a parameter here. It is bound to Codigo, set just above
                    ' from the trimmed IP plus 7878.
                    Dim Sql As String = "SELECT TIPOSERVIDOR, CASH_DESC, CASH_ID, ONOFF, SERVIDOR" &
                                      " FROM " & TabelaPesquisa & " WITH (NOLOCK)" &
                                      " WHERE CODEMPRESA = " & NEmpresa() & " AND SERVIDOR = @Servidor" &
                                      " AND TIPOSERVIDOR = " & STipoServER
                    Dim sqlconnection1 As New SqlConnection(Connectionstring)
                    Dim cmd1 As SqlCommand
                    Dim dr1 As SqlDataReader
                    Dim adaptador As SqlDataAdapter
                    Dim comandBuilder As SqlCommandBuilder
                    Dim ds As DataSet
                    Dim Transporte As DataTable
                    Dim Indice As Integer
                    sqlconnection1.Open()
                    cmd1 = New SqlCommand(Sql, sqlconnection1)
                    cmd1.Parameters.Add("@Servidor", SqlDbType.VarChar).Value = Codigo
                    adaptador = New SqlDataAdapter(cmd1)
                    comandBuilder = New SqlCommandBuilder(adaptador)
                    ds = New DataSet()
                    adaptador.Fill(ds, TabelaPesquisa)
                    Transporte = ds.Tables(TabelaPesquisa)
                    sqlconnection1.Close()
                    sqlconnection1.Dispose()
                    Me.DGVTerminais.DataSource = ds.Tables(TabelaPesquisa)
                    DGVTerminais.ReadOnly = True
                    DGVTerminais.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DGVTerminais.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGVTerminais.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    DGVTerminais.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                    ' The empty-list label replaces the grid message when the server has no
                    ' terminals stored.
                    If DGVTerminais.RowCount > 0 Then
                        LblSemTerminais.Visible = False
                    Else
                        LblSemTerminais.Visible = True
                    End If
                    If ClsReceberTerminais.Controlo = "" Then
                        UpdateTServidor(Trim(TxtIp.Text) & Trim(TxtPorta.Text), STipoServER)
                    End If
                    Alterar = False

                    ' The height is set per row after binding, so it applies only to rows loaded
                    ' by this fill.
                    For Each row As DataGridViewRow In DGVTerminais.Rows
                        row.Height = 45
                    Next
                End If
                ' Names are collected first and removed afterwards, so the panel's Controls
                ' collection is not changed while it is being enumerated. The array starts with
                ' one empty slot, and Contador stays 0 when the panel has no controls, which skips
                ' the removal.
                Dim ControlArray As String() = {""}
                Dim Contador As Integer = 0
                For Each item In FrmPrincipalV2.PnlGlobal.Controls
                    ReDim Preserve ControlArray(Contador)
                    ControlArray(Contador) = item.name
                    Contador = Contador + 1
                Next

                If Contador > 0 Then
                    For Contador = LBound(ControlArray) To UBound(ControlArray)
                        ' Find searches nested controls. RemoveByKey acts on the panel's direct
                        ' children, which is where the hosted forms are added.
                        If FrmPrincipalV2.PnlGlobal.Controls.Find(ControlArray(Contador), True).Length > 0 Then
                            Dim ControloAntigo As Control = FrmPrincipalV2.PnlGlobal.Controls(ControlArray(Contador))
                            FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ControlArray(Contador))
                            If TypeOf ControloAntigo Is Form AndAlso ControloAntigo IsNot Me Then ControloAntigo.Dispose()
                        End If
                    Next
                End If
                ' Both branches do the same thing: a fresh FrmServidores3 replaces the cleared
                ' panel content. The screen reloads with empty boxes, and this instance's Codigo,
                ' Alterar and flags are dropped.
                If FormIsOpen(Application.OpenForms, GetType(FrmServidores3)) Then
                    Dim newChildForm As New FrmServidores3 With {.TopLevel = False, .AutoSize = True}
                    newChildForm.Dock = DockStyle.Fill

                    FrmPrincipalV2.PnlGlobal.Controls.Add(newChildForm)
                    newChildForm.Show()
                Else
                    Dim newChildForm As New FrmServidores3 With {.TopLevel = False, .AutoSize = True}
                    newChildForm.Dock = DockStyle.Fill

                    FrmPrincipalV2.PnlGlobal.Controls.Add(newChildForm)
                    newChildForm.Show()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes a server row by company, name, address (IP for a scale, ServidorPOS for a POS), port
    ''' and type, with the type taken from the combo index. Port is compared with the box text, and
    ''' the insert always stored 7878, so a row is removed only when the box holds 7878.
    ''' </summary>
    Private Sub DeleteAfterInsertServer()
        Dim ConnectionServer As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim DeleteQuery As New SqlCommand("DELETE FROM SERVIDORES " &
                                          "WHERE CODEMPRESA = @CodEmpresa " &
                                          "AND NOME = @Nome " &
                                          "AND " & If(CmbTipos.SelectedIndex = 0, "IP", "ServidorPOS") & " = @IP " &
                                          "AND PORTA = @Porta " &
                                          "AND TIPOSERVIDOR= " & CmbTipos.SelectedIndex, ConnectionServer)
        DeleteQuery.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
        DeleteQuery.Parameters.Add("@Nome", SqlDbType.VarChar).Value = Trim(TxtNome.Text)
        DeleteQuery.Parameters.Add("@IP", SqlDbType.VarChar).Value = Trim(TxtIp.Text)
        DeleteQuery.Parameters.Add("@Porta", SqlDbType.VarChar).Value = TxtPorta.Text
        ConnectionServer.Open()
        DeleteQuery.ExecuteNonQuery()
        ConnectionServer.Close()
        ConnectionServer.Dispose()
    End Sub

    ''' <summary>
    ''' Registers the typed server if no row exists for the company, address, port 7878 and type,
    ''' ignoring the name. It then contacts the server and lists its terminals. An existing row is
    ''' not updated here; only its terminals are reloaded.
    ''' </summary>
    Private Sub ControloInfo()
        LblSemTerminais.Visible = False
        Dim Titulo As String = "SERVIDORES"
        Dim ConnectionServer As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        ConnectionServer.Open()

        Dim Sdados, sdados2 As String
        Sdados = ""
        sdados2 = ""
        If STipoServER = "" Then

            STipoServER = CmbTipos.SelectedIndex
        Else
            STipoServER = CmbTipos.SelectedIndex
        End If

        ' Index 0 matches on IP/TIPOSERVIDOR; any other index matches on
        ' ServidorPOS/TIPOSERVIDORPOS.
        If STipoServER = 0 Then
            Sdados = " IP "
            sdados2 = " TIPOSERVIDOR "
        Else
            Sdados = " ServidorPOS "
            sdados2 = " TIPOSERVIDORPOS "
        End If
        Dim SelectQueryServer As New SqlCommand("SELECT * FROM " & Titulo & " WITH(NOLOCK) " &
                                           "WHERE CODEMPRESA = @CodEmpresa " &
                                           "AND " & Sdados & " = @IP " &
                                           "AND PORTA = 7878 " &
                                           "AND " & sdados2 & "= " & STipoServER, ConnectionServer)
        SelectQueryServer.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
        SelectQueryServer.Parameters.Add("@IP", SqlDbType.VarChar).Value = TxtIp.Text

        Dim DataReaderServer As SqlDataReader = SelectQueryServer.ExecuteReader
        If DataReaderServer.HasRows = False Then
            ConnectionServer.Close()
            Dim InsertQueryServer As New SqlCommand("INSERT INTO " & Titulo &
                                          " (TipoServidor,Nome,IP,Porta,CodEmpresa," &
                                          "Codigo,TipoServidorPOS,ServidorPOS,ID)" &
                                          " Values (@TipoServidor,@Nome,@IP,@Porta," &
                                          "@CodEmpresa,@Codigo,@TipoServidorPOS,@ServidorPOS,@ID)", ConnectionServer)
            ' Unlike the save path, the address column of the other type is left empty:
            ' ServidorPOS for scale, IP for POS. TipoServidorPOS is sent as text here rather than
            ' as a bit.
            If CmbTipos.SelectedIndex = 0 Then
                InsertQueryServer.Parameters.Add("@TipoServidor", SqlDbType.VarChar).Value = 0
                InsertQueryServer.Parameters.Add("@IP", SqlDbType.VarChar).Value = Trim(TxtIp.Text)
                InsertQueryServer.Parameters.Add("@TipoServidorPOS", SqlDbType.VarChar).Value = "0"
                InsertQueryServer.Parameters.Add("@ServidorPOS", SqlDbType.VarChar).Value = ""
            Else
                InsertQueryServer.Parameters.Add("@TipoServidorPOS", SqlDbType.VarChar).Value = 1
                InsertQueryServer.Parameters.Add("@ServidorPOS", SqlDbType.VarChar).Value = Trim(TxtIp.Text)
                InsertQueryServer.Parameters.Add("@TipoServidor", SqlDbType.VarChar).Value = "1"
                InsertQueryServer.Parameters.Add("@IP", SqlDbType.VarChar).Value = ""
            End If
            InsertQueryServer.Parameters.Add("@Nome", SqlDbType.VarChar).Value = Trim(TxtNome.Text)
            InsertQueryServer.Parameters.Add("@Porta", SqlDbType.VarChar).Value = 7878
            InsertQueryServer.Parameters.Add("@CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
            InsertQueryServer.Parameters.Add("@Codigo", SqlDbType.NVarChar).Value = Trim(TxtIp.Text) & 7878
            InsertQueryServer.Parameters.Add("@ID", SqlDbType.NVarChar).Value = My.Settings.IDDepLoja
            Codigo = Trim(TxtIp.Text) & 7878
            ConnectionServer.Open()
            InsertQueryServer.ExecuteNonQuery()
            ConnectionServer.Close()
            ConnectionServer.Dispose()
            ' Same two attempts and prompt as on save. No deletes the row inserted just above.
            ClsReceberTerminais.Recebe_pedido(TxtIp.Text, CInt(TxtPorta.Text), "BM5CAIXAIP", TxtIp.Text & TxtPorta.Text, STipoServER)
            If ClsReceberTerminais.Controlo <> "" Then
                ClsReceberTerminais.Recebe_pedido(TxtIp.Text, CInt(TxtPorta.Text), "BM5CAIXAIP", TxtIp.Text & TxtPorta.Text, STipoServER)

                If ClsReceberTerminais.Controlo <> "" Then
                    Controlo = True
                    CControl = True
                    Select Case MsgBox(ClsIdioma.Traducoes("Não foi possível estabelecer ligação com o servidor") & "!" & vbNewLine &
                           ClsIdioma.Traducoes("Pretende gravar os dados") & "?", vbCritical + vbYesNo + vbQuestion, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        Case vbYes
                            UpdateTServidor(Trim(TxtIp.Text) & Trim(TxtPorta.Text), CmbTipos.SelectedIndex)
                            MsgBox(ClsIdioma.Traducoes("Dados alterados com sucesso") & "!",
                               vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        Case vbNo
                            DeleteAfterInsertServer()
                    End Select
                End If
            End If

            ' Runs only after a successful contact. The Yes answer already called UpdateTServidor.
            If ClsReceberTerminais.Controlo = "" Then
                UpdateTServidor(Trim(TxtIp.Text) & Trim(TxtPorta.Text), CmbTipos.SelectedIndex)
            End If

        Else
            ConnectionServer.Close()
            ' A single attempt, with no prompt, for a server already registered.
            ClsReceberTerminais.Recebe_pedido(TxtIp.Text, CInt(TxtPorta.Text), "BM5CAIXAIP", TxtIp.Text & TxtPorta.Text, STipoServER)
            If ClsReceberTerminais.Controlo <> "" Then
                If ClsReceberTerminais.Controlo <> "" Then
                    Controlo = True
                    CControl = True
                End If
            End If
            Dim Posi As Integer = 0
            Dim TabelaPesquisa As String = "BM5CAIXAIP"
            Dim Connectionstring As String = ClsLigacaoSql.StrQueryLig
            Dim Sql As String = "SELECT TIPOSERVIDOR, CASH_DESC, CASH_ID, ONOFF, SERVIDOR" &
                                " FROM " & TabelaPesquisa & " WITH (NOLOCK)" &
                                " WHERE CODEMPRESA = " & NEmpresa() &
                                " AND SERVIDOR = @Servidor" &
                                " AND TIPOSERVIDOR = " & STipoServER
            Dim sqlconnection1 As New SqlConnection(Connectionstring)
            Dim cmd1 As SqlCommand
            Dim dr1 As SqlDataReader
            Dim adaptador As SqlDataAdapter
            Dim comandBuilder As SqlCommandBuilder
            Dim ds As DataSet
            Dim Transporte As DataTable
            Dim Indice As Integer
            sqlconnection1.Open()
            cmd1 = New SqlCommand(Sql, sqlconnection1)
            ' The key is built from the untrimmed box text. It matches the trimmed Codigo stored
            ' at insert only when the IP has no surrounding spaces.
            cmd1.Parameters.Add("@Servidor", SqlDbType.VarChar).Value = TxtIp.Text & 7878
            adaptador = New SqlDataAdapter(cmd1)
            comandBuilder = New SqlCommandBuilder(adaptador)
            ds = New DataSet()
            adaptador.Fill(ds, TabelaPesquisa)
            Transporte = ds.Tables(TabelaPesquisa)
            sqlconnection1.Close()
            sqlconnection1.Dispose()
            Me.DGVTerminais.DataSource = ds.Tables(TabelaPesquisa)
            DGVTerminais.ReadOnly = True
            DGVTerminais.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVTerminais.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVTerminais.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVTerminais.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            ' Here the grid itself is hidden when empty, not only the label toggled.
            If DGVTerminais.RowCount > 0 Then
                LblSemTerminais.Visible = False
                DGVTerminais.Visible = True
            Else
                LblSemTerminais.Visible = True
                DGVTerminais.Visible = False
            End If
            If ClsReceberTerminais.Controlo = "" Then
                UpdateTServidor(Trim(TxtIp.Text) & Trim(TxtPorta.Text), STipoServER)
            End If
            Alterar = False

            For Each row As DataGridViewRow In DGVTerminais.Rows
                row.Height = 45
            Next
        End If
    End Sub
End Class
