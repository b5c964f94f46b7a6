Imports System.Data.SqlClient

Partial Public Class FrmTaxasV2
    Inherits Form

#Region "LABELS"


    ''' <summary>
    ''' Saves the form. If the code already exists for this company, the rate is updated. Otherwise
    ''' it is inserted with the fiscal zone fetched from the servers. Either way the grid is
    ''' reloaded and the saved row is shown again.
    ''' </summary>
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click

        Dim ConecaoPreco As New SqlConnection(StrQueryLig)
        ConecaoPreco.Open()

        '----------------------------------------------------------------
        '-------------- Guarda NOVA TAXA -------------------------------
        '----------------------------------------------------------------
        Dim cmdINSERTSQL As New SqlCommand("SELECT * FROM TAXAS WITH(NOLOCK) WHERE Numero = @Numero AND CODEMPRESA = @CodEmpresa", ConecaoPreco)
        ' The existence check compares the trimmed, uppercased code. Whether a row is found
        ' decides between the insert branch and the update branch.
        cmdINSERTSQL.Parameters.Add("@Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper()
        cmdINSERTSQL.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim DR As SqlDataReader = cmdINSERTSQL.ExecuteReader()

        If DR.HasRows = False Then

            ' Closing the connection also ends the reader DR. This has to happen before the same
            ' connection is reopened for the INSERT, because one connection can hold only one open
            ' reader.
            ConecaoPreco.Close()
            '----------------------------------------------------------------
            '-------------- Insere NOVA TAXA -------------------------------
            '----------------------------------------------------------------
            Dim cmdINSERT As New SqlCommand("INSERT INTO TAXAS(CodEmpresa,Numero,Descricao,Taxa,Enviar,Selected,Zona_Fiscal) Values (@CodEmpresa,@Numero,@Descricao,@Taxa,@Enviar,@Selected,@Zona_Fiscal)", ConecaoPreco)

            '-------------------------------------------------------------
            '--------------Verifica Código Preenchido ------------------
            '-------------------------------------------------------------
            If TxtCodigo.Text <> "" Then
                ' When this returns True, the save stops before any server request or insert.
                ' Focus goes back to the code box for correction.
                If (ReturnNumero("TAXAS", TxtCodigo.Text) = True) Then
                    MsgBox(Traducoes("O Código indicado já existe") + "!" & vbCrLf & Traducoes("Altere o mesmo para um código não existente") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
                    TxtCodigo.Focus()
                    Exit Sub
                Else
                    If TxtCodigo.Text.Trim <> "" Then
                        ' SqlClient accepts parameter names without the @ prefix, so "Numero"
                        ' binds to @Numero. The insert stores the code trimmed but not uppercased.
                        cmdINSERT.Parameters.Add("Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
                    Else
                        ' A code of only spaces passes the outer check but gets the next number
                        ' here, the same as an empty code.
                        cmdINSERT.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXTaxasIva() + 1
                    End If
                End If
            Else
                cmdINSERT.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXTaxasIva() + 1

            End If


            cmdINSERT.Parameters.Add("CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            cmdINSERT.Parameters.Add("Descricao", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)
            '-------------------------------------------------------------
            '--------------Verifica preencheuo Valor ------------------
            '-------------------------------------------------------------

            If TxtValor.Text.Trim <> "" Then
                ' The trimmed text is converted to decimal only when the command runs. Text that
                ' is not a number fails at ExecuteNonQuery, after the server requests have already
                ' been sent.
                cmdINSERT.Parameters.Add("Taxa", SqlDbType.Decimal).Value = Trim(TxtValor.Text)
            Else
                ' An empty value is stored as 0, never as NULL.
                cmdINSERT.Parameters.Add("Taxa", SqlDbType.Decimal).Value = 0

            End If
            ' Enviar and Selected are always written as 1, whatever chkEnviar shows.
            cmdINSERT.Parameters.Add("Enviar", SqlDbType.Int).Value = 1
            cmdINSERT.Parameters.Add("Selected", SqlDbType.Int).Value = 1 ' Para Sempre todos Selecionados
            '------------------ Envia para todos os servidores -----------------------
            Dim server As String = ""
            Dim servers As String()
            server = IPS_Servidores()

            ' With no servers configured, the method only shows the message. No INSERT runs, and
            ' the grid and text boxes are left as they were.
            If IPS_Servidores() = "" Then
                MsgBox(Traducoes("Não existe nenhum Servidor criado"), vbInformation, Traducoes("INFORMAÇÃO"))
            Else
                ' Empty entries are skipped below. For example, "a;b;" splits into three items but
                ' sends only two requests.
                servers = server.Split(";")
                For Each server In servers
                    If server <> "" Then
                        ' Each non-empty server is asked in turn on the same port and path.
                        ClsReceberZonaFiscal.Recebe_pedido(server, 7878, "year/empresas")
                    End If

                Next
                ' ZFiscal is read once, after all the requests, and only that one value goes into
                ' every new row's Zona_Fiscal.
                cmdINSERT.Parameters.Add("Zona_Fiscal", SqlDbType.VarChar).Value = ClsReceberZonaFiscal.ZFiscal

                '----- FIM ZONA FISCAL -----------

                '-------------------------------------------------------------
                '------------------------ Envia Pedido ----------------------
                '-------------------------------------------------------------
                '-- Já envia para todos os servidores -----

                ConecaoPreco.Open()
                cmdINSERT.ExecuteNonQuery()
                ConecaoPreco.Close()
                ' This connection is not used again in this branch after the insert.
                ConecaoPreco.Dispose()


                '------------------ CARREGA NO GRIDVIEW ----------------------------
                Dim NRows As Integer = DGVTaxas.Rows.Count
                Dim Total As Integer = 0
                Dim tab_name As String = "TAXAS"
                Dim strConnString As String = StrQueryLig
                ' Cast(NUMERO AS INT) sorts codes by number, so "10" comes after "9". It also
                ' means every stored code for this company must convert to an integer, or the
                ' reload fails once the data is already written.
                Dim strsql As String = "SELECT NUMERO, DESCRICAO FROM " & tab_name & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"

                Dim conns As New SqlConnection(strConnString)
                conns.Open()
                Dim cmds As New SqlCommand(strsql, conns)
                cmds.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Dim adps As New SqlDataAdapter(cmds)
                Dim schemabuilders As New SqlCommandBuilder(adps)
                Dim ds As New DataSet()
                Dim dt As DataTable
                adps.Fill(ds, tab_name)
                dt = ds.Tables(tab_name)
                conns.Close()
                conns.Dispose()
                DGVTaxas.DataSource = ds.Tables(tab_name)
                DGVTaxas.ReadOnly = True
                DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                ' The count shown is the grid's row count after the reload.
                Total = DGVTaxas.Rows.Count
                LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & Total & " " & Traducoes("Taxas")
                '------------------ CARREGA Taxa NO GRIDVIEW ----------------------------
                DGVTaxas.AllowUserToResizeRows = False
                'Número de linhas
                For i As Integer = 0 To (DGVTaxas.Rows.Count - 1)
                    'Linha
                    Dim Line As DataGridViewRow = DGVTaxas.Rows(i)
                    'Tamanho
                    Line.Height = 30

                Next

                CorTextos_Vermelho(LblNovo)
                CorTextos_Vermelho(LblNome)
                CorTextos_Preto(LblGravar)
                CorTextos_PretoMAX(LblCancelar)
                CorTextos_PretoMAX(LblEnviar)
                CorTextos_PretoMAX(LblReceber)
                CorTextos_PretoMAX(LblIndicacao)
                LblTaxasEsq.BackColor = Color.Silver
                CorFundo_Vermelho(PnlSuperiorFamilia)
                CorTextos_Branco(LblTaxasEsq)
                TxtCodigo.BackColor = Color.WhiteSmoke
                TxtDescricao.BackColor = Color.WhiteSmoke
                TxtValor.BackColor = Color.WhiteSmoke
                RSCodigo.Visible = True
                RSDescricao.Visible = True
                RSValor.Visible = True
                RSCodigo2.Visible = False
                RSDescricao2.Visible = False
                RSValor2.Visible = False
                LblTaxasEsq.Text = Traducoes("Taxas")
                RSGravar.Visible = False
                PBGrava.Visible = False
                LblGravar.Visible = False
                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True

                CorTextos_Preto(LblNovo)
                CorFundo_Branco(LblNovo)
                PBDelete.Enabled = True
                EditAllIn()

                DGVTaxas.ClearSelection()
                DGVTaxas.Rows(NRows).Selected = True
                Dim dgvRow As DataGridViewRow = DGVTaxas.Rows(NRows)

                ' This is the code of the selected row. It is read again from TAXAS so the text
                ' boxes show the stored values rather than the typed ones.
                Dim CodigoTaxas As String = dgvRow.Cells("Numero").Value.ToString()
                Dim Numero As String = ""
                Dim Descricao As String = ""
                Dim Valor As String = ""
                Dim Enviar As Boolean = False

                Dim conTaxa As New SqlConnection
                conTaxa.ConnectionString() = StrQueryLig

                conTaxa.Open()
                Dim QueryTaxa As String = "SELECT * FROM " & tab_name & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero"
                Dim cmdTaxa As New SqlCommand(QueryTaxa, conTaxa)
                cmdTaxa.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                cmdTaxa.Parameters.Add("@Numero", SqlDbType.VarChar).Value = CodigoTaxas
                Dim ReaderTaxa As SqlDataReader = cmdTaxa.ExecuteReader

                ' With no matching row, the boxes are cleared, because Numero, Descricao and Valor
                ' keep their empty starting values.
                If ReaderTaxa.HasRows = True Then

                    ReaderTaxa.Read()

                    Numero = ReaderTaxa("Numero")
                    ' A NULL description or value shows as an empty box.
                    If IsDBNull(ReaderTaxa("Descricao")) = False Then
                        Descricao = ReaderTaxa("Descricao")
                    Else
                        Descricao = ""
                    End If

                    If IsDBNull(ReaderTaxa("Taxa")) = False Then
                        Valor = ReaderTaxa("Taxa")
                    Else
                        Valor = ""
                    End If


                    ' A NULL Enviar is read as False.
                    If IsDBNull(ReaderTaxa("Enviar")) = False Then
                        Enviar = ReaderTaxa("Enviar")
                    Else
                        Enviar = False
                    End If

                End If

                conTaxa.Close()

                TxtCodigo.Text = Numero
                TxtDescricao.Text = Descricao
                TxtValor.Text = Valor

                MsgBox(Traducoes("Taxa inserida com sucesso!"), vbInformation, Traducoes("INFORMAÇÃO"))
                SelecaoGrid(DGVTaxas)
                ' Cleared after a successful insert. The update branch clears it too, at its start
                ' and its end.
                BCancelar = False
            End If

        Else

            BCancelar = False
            '----------------------------------------------------------------
            '-------------- EDITA taxas i -----------------------------------
            '----------------------------------------------------------------
            ConecaoPreco.Close()


            ' @Numero and @NumeroAtual both come from TxtCodigo, so this updates the description
            ' and value of the row whose code was typed. The code itself stays the same.
            Dim cmdUP As New SqlCommand("UPDATE TAXAS SET CodEmpresa = @CodEmpresa, Numero = @Numero, Descricao = @Descricao, Taxa = @Taxa ,  Enviar = @Enviar , Selected = @Selected WHERE Numero = @NumeroAtual AND CODEMPRESA = @CodEmpresa", ConecaoPreco)
            cmdUP.Parameters.Add("@NumeroAtual", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)

            cmdUP.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            '-----------------------------------------------------------------
            '------------ VERIFICA CODIGO ------------------------
            '-----------------------------------------------------------------
            If TxtCodigo.Text.Trim <> "" Then
                cmdUP.Parameters.Add("Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
            Else
                ' An empty code becomes the next number for @Numero, while @NumeroAtual stays
                ' empty.
                cmdUP.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXTaxasIva() + 1
            End If
            cmdUP.Parameters.Add("@Descricao", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)
            '-----------------------------------------------------------------
            '------------ VERIFICA Valor ------------------------
            '-----------------------------------------------------------------
            If TxtValor.Text.Trim <> "" Then
                cmdUP.Parameters.Add("@Taxa", SqlDbType.Decimal).Value = Trim(TxtValor.Text)
            Else
                cmdUP.Parameters.Add("@Taxa", SqlDbType.Decimal).Value = 0
            End If

            cmdUP.Parameters.Add("Enviar", SqlDbType.Int).Value = 1
            cmdUP.Parameters.Add("Selected", SqlDbType.Int).Value = 1 'Para Sempre todos Selecionados


            ConecaoPreco.Open()
            cmdUP.ExecuteNonQuery()
            ConecaoPreco.Close()
            ConecaoPreco.Dispose()


            ' The index is taken before DataSource is replaced, because the reload resets the
            ' current cell. The same index is selected again afterwards.
            Dim NRows As Integer = DGVTaxas.CurrentCell.RowIndex


            Dim tab_name As String = "TAXAS"
            Dim strConnString As String = StrQueryLig
            Dim strsql As String = "SELECT NUMERO, DESCRICAO FROM " & tab_name & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"

            Dim conns As New SqlConnection(strConnString)
            conns.Open()
            Dim cmds As New SqlCommand(strsql, conns)
            cmds.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim adps As New SqlDataAdapter(cmds)
            Dim schemabuilders As New SqlCommandBuilder(adps)
            Dim ds As New DataSet()
            Dim dt As DataTable
            adps.Fill(ds, tab_name)
            dt = ds.Tables(tab_name)
            conns.Close()
            conns.Dispose()
            DGVTaxas.DataSource = ds.Tables(tab_name)
            DGVTaxas.ReadOnly = True
            DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            Dim Total As Integer = DGVTaxas.Rows.Count
            LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & Total & " " & Traducoes("Taxas")
            '------------------ CARREGA Taxa NO GRIDVIEW ----------------------------
            DGVTaxas.AllowUserToResizeRows = False
            'Número de linhas
            For i As Integer = 0 To (DGVTaxas.Rows.Count - 1)
                'Linha
                Dim Line As DataGridViewRow = DGVTaxas.Rows(i)
                'Tamanho
                Line.Height = 30

            Next

            CorTextos_Vermelho(LblNovo)
            CorTextos_Vermelho(LblNome)
            CorTextos_Preto(LblGravar)
            CorTextos_PretoMAX(LblCancelar)
            CorTextos_PretoMAX(LblEnviar)
            CorTextos_PretoMAX(LblReceber)
            LblTaxasEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblTaxasEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            TxtCodigo.BackColor = Color.WhiteSmoke
            TxtDescricao.BackColor = Color.WhiteSmoke
            TxtValor.BackColor = Color.WhiteSmoke
            RSCodigo.Visible = True
            RSDescricao.Visible = True
            RSValor.Visible = True
            RSCodigo2.Visible = False
            RSDescricao2.Visible = False
            RSValor2.Visible = False
            LblTaxasEsq.Text = Traducoes("Taxas")
            RSGravar.Visible = False
            PBGrava.Visible = False
            LblGravar.Visible = False
            PBGravarVermelho.Visible = False
            PBGravarBranco.Visible = True
            CorTextos_Preto(LblNovo)
            CorFundo_Branco(LblNovo)
            PBDelete.Enabled = True
            EditAllIn()
            DGVTaxas.ClearSelection()
            DGVTaxas.Rows(NRows).Selected = True
            Dim dgvRow As DataGridViewRow = DGVTaxas.Rows(NRows)

            Dim CodigoTaxa As String = dgvRow.Cells("Numero").Value.ToString()
            Dim Numero As String = ""
            Dim Descricao As String = ""
            Dim Valor As String = ""

            Dim conTaxa As New SqlConnection
            conTaxa.ConnectionString() = StrQueryLig

            conTaxa.Open()
            Dim QueryTaxa As String = "SELECT * FROM " & tab_name & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero"
            Dim cmdTaxa As New SqlCommand(QueryTaxa, conTaxa)
            cmdTaxa.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            cmdTaxa.Parameters.Add("@Numero", SqlDbType.VarChar).Value = CodigoTaxa
            Dim ReaderTaxa As SqlDataReader = cmdTaxa.ExecuteReader

            If ReaderTaxa.HasRows = True Then

                ReaderTaxa.Read()

                Numero = ReaderTaxa("Numero")
                If IsDBNull(ReaderTaxa("Descricao")) = False Then
                    Descricao = ReaderTaxa("Descricao")
                Else
                    Descricao = ""
                End If

                If IsDBNull(ReaderTaxa("Taxa")) = False Then
                    Valor = ReaderTaxa("Taxa")
                Else
                    Valor = ""
                End If

            End If

            conTaxa.Close()

            TxtCodigo.Text = Numero
            TxtDescricao.Text = Descricao
            TxtValor.Text = Valor

            MsgBox(Traducoes("Taxa alterada com sucesso!"), vbInformation, Traducoes("INFORMAÇÃO"))
            SelecaoGrid(DGVTaxas)
            BCancelar = False
        End If

    End Sub


    ''' <summary>
    ''' The confirmation dialog opens only when ToTalTaxasIvaDEL() reports at least one rate.
    ''' </summary>
    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click

        If ToTalTaxasIvaDEL() > 0 Then

            '----------------------------------------------------------------------
            '-------------------------- Abrir o Form ------------------------------
            '----------------------------------------------------------------------
            FrmEliminarTTaxas.ShowDialog()
        End If

    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click

        ' Hides the confirmation panel without deleting anything.
        PnlMsg.Visible = False

    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click

        ' Same as cancel: the panel closes and nothing is deleted.
        PnlMsg.Visible = False

    End Sub

    ''' <summary>
    ''' Confirms deletion of the rate whose code is in TxtCodigo. If no such rate exists, nothing is
    ''' deleted and only a message is shown.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click

        Dim conn As New SqlConnection(StrQueryLig)
        conn.Open()

        '----------------------------------------------------------------
        '-------------- VE SE JA EXISTE TAXA ---------------------------
        '----------------------------------------------------------------
        Dim cmdINSERTSQL As New SqlCommand("SELECT * FROM TAXAS WITH(NOLOCK) WHERE Numero = @Numero AND CODEMPRESA = @CodEmpresa", conn)
        ' Unlike the save path, the code is used here as typed, without Trim or ToUpper.
        cmdINSERTSQL.Parameters.Add("@Numero", SqlDbType.VarChar).Value = TxtCodigo.Text
        cmdINSERTSQL.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim Dr As SqlDataReader = cmdINSERTSQL.ExecuteReader()
        '----------------------------------------------------------------
        '-------------- DELETE TAXASS ----------------------------------
        '----------------------------------------------------------------
        Dim Familia As String = "TAXAS"

        If Dr.HasRows = True Then
            ' Closing ends the reader Dr. The DELETE then runs on its own connection.
            conn.Close()
            Dim conSQLDELETE As New SqlConnection(StrQueryLig)
            ' Rows are deleted only for the current company.
            Dim cmdSQLDELETE As New SqlCommand("DELETE FROM " & Familia & " WHERE Numero = @Numero AND CODEMPRESA = @CodEmpresa", conSQLDELETE)
            cmdSQLDELETE.Parameters.Add("@Numero", SqlDbType.VarChar).Value = TxtCodigo.Text
            cmdSQLDELETE.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            conSQLDELETE.Open()
            cmdSQLDELETE.ExecuteNonQuery()
            conSQLDELETE.Close()
            '------------------ CARREGA NO GRIDVIEW ----------------------------
            Dim strConnString As String = StrQueryLig
            ' Same reload query as the save path, so the same integer rule applies to every code.
            Dim strsql As String = "SELECT NUMERO, DESCRICAO FROM " & Familia & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"

            Dim conns As New SqlConnection(strConnString)
            conns.Open()
            Dim cmds As New SqlCommand(strsql, conns)
            cmds.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim adps As New SqlDataAdapter(cmds)
            Dim schemabuilders As New SqlCommandBuilder(adps)
            Dim ds As New DataSet()
            Dim dt As DataTable
            adps.Fill(ds, Familia)
            dt = ds.Tables(Familia)
            conns.Close()
            conns.Dispose()
            DGVTaxas.DataSource = ds.Tables(Familia)
            DGVTaxas.ReadOnly = True
            DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            Dim Total As Integer = DGVTaxas.Rows.Count
            LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & Total & " " & Traducoes("Taxas")

            ' If any rows remain, the boxes take their values from the grid's current row.
            If DGVTaxas.RowCount > 0 Then
                TxtCodigo.Text = DGVTaxas.CurrentRow.Cells("Numero").Value
                TxtDescricao.Text = DGVTaxas.CurrentRow.Cells("Descricao").Value
                TxtValor.Text = DGVTaxas.CurrentRow.Cells("Taxa").Value
            Else
                TxtCodigo.Text = ""
                TxtDescricao.Text = ""
                TxtValor.Text = ""
                chkEnviar.Checked = False
            End If

            DGVTaxas.AllowUserToResizeRows = False
            'Número de linhas
            For i As Integer = 0 To (DGVTaxas.Rows.Count - 1)
                'Linha
                Dim Line As DataGridViewRow = DGVTaxas.Rows(i)
                'Tamanho
                Line.Height = 30

            Next

        Else

            LblTaxasEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblTaxasEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            PnlMsg.Visible = False
            '------------------ CARREGA Taxa NO GRIDVIEW ----------------------------
            DGVTaxas.AllowUserToResizeRows = False
            'Número de linhas
            For i As Integer = 0 To (DGVTaxas.Rows.Count - 1)
                'Linha
                Dim Line As DataGridViewRow = DGVTaxas.Rows(i)
                'Tamanho
                Line.Height = 30

            Next

            LblTaxasEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblTaxasEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            '-------------------------------------------------------------
            MsgBox(Traducoes("Não existem registos para eliminar!"), vbInformation, Traducoes("INFORMAÇÃO"))

        End If

        ' Runs after both branches, so an empty grid always leaves the boxes blank and chkEnviar
        ' unchecked.
        If DGVTaxas.RowCount = 0 Then
            TxtCodigo.Text = ""
            TxtDescricao.Text = ""
            TxtValor.Text = ""
            chkEnviar.Checked = False
        End If


        PnlMsg.Visible = False
        ' Restores the placeholder text in the search box after each delete attempt.
        TxtProcurarTaxas.Text = Traducoes("Pesquisar")
    End Sub

#End Region

#Region " DATA GRID VIEW "

    Private Sub DGVTaxas_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVTaxas.CellMouseEnter

        If e.ColumnIndex = 4 Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If

    End Sub

    Private Sub DGVTaxas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVTaxas.CellContentClick

        Dim SearchValue As String = TxtProcurarTaxas.Text
        Dim TAMANHOpesquisa As Integer = SearchValue.Length

        ' An empty search box gets its placeholder text back after a click in the grid.
        If TAMANHOpesquisa = 0 Then
            TxtProcurarTaxas.Text = Traducoes("Pesquisar")
        End If

    End Sub


    '-----------------------------------------------------------------
    '--------------------- IMPEDIR DO USER MEXER NO GRID -------------
    '-----------------------------------------------------------------
    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover


        ' ControlCollection.Remove does nothing for a panel that is not in PnlGlobal, so all six
        ' can be listed whichever one is shown.
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub
    Private Sub DGVTaxas_MouseHover(sender As Object, e As EventArgs) Handles DGVTaxas.MouseHover


        ' Same removal as in PnlSuperior_MouseHover, run when the pointer rests on the grid.
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub
    Private Sub Panel1_MouseHover(sender As Object, e As EventArgs) Handles Panel1.MouseHover


        ' Same removal again, run when the pointer rests on Panel1.
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub
    ''' <summary>
    ''' Puts the rate record into edit mode, as FrmLojasV2.EditAllIn does for shops: red header,
    ''' save control shown, cancel controls hidden, white boxes and the edit outlines.
    ''' </summary>
    Private Function EditAllIn()
        LblTaxasEsq.Text = ClsIdioma.Traducoes("Editar")
        ClsCores.CorFundo_Vermelho(LblTaxasEsq)
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(TxtValor)

        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSValor.Visible = False

        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSValor2.Visible = True

        RSCancelar.Visible = False
        PBCancela.Visible = False
        LblCancela.Visible = False
        PictureBox1.Visible = False
        ClsCores.CorTextos_Branco(LblCancela)

        DGVTaxas.Focus()

    End Function
    ''' <summary>
    ''' Opens the send-rates wizard (FrmEnviarTaxas) in PnlGlobal, as FrmArtigosV2 does for articles.
    ''' </summary>
    Private Sub LblEnviar_Click(sender As Object, e As EventArgs) Handles LblEnviar.Click

        Dim cntList() As String = {""}
        Dim cnt As Integer = 0
        For Each y As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve cntList(cnt)
            cntList(cnt) = y.name
            cnt += 1
        Next

        If cnt > 0 Then
            For cnt = LBound(cntList) To UBound(cntList)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(cntList(cnt), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(cntList(cnt))
                End If
            Next
        End If

        Dim newform As New FrmEnviarTaxas With {
            .TopLevel = False,
            .AutoSize = True
            }
        newform.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(newform)
        newform.Show()

    End Sub

    ''' <summary>
    ''' Opens the receive-rates wizard (FrmReceberTaxas) in PnlGlobal.
    ''' </summary>
    Private Sub LblReceber_Click(sender As Object, e As EventArgs) Handles LblReceber.Click

        Dim cntList() As String = {""}
        Dim cnt As Integer = 0
        For Each y As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve cntList(cnt)
            cntList(cnt) = y.name
            cnt += 1
        Next

        If cnt > 0 Then
            For cnt = LBound(cntList) To UBound(cntList)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(cntList(cnt), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(cntList(cnt))
                End If
            Next
        End If

        Dim newform As New FrmReceberTaxas With {
            .TopLevel = False,
            .AutoSize = True
            }
        newform.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(newform)
        newform.Show()

    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        LblReceber_Click(LblReceber, Nothing)
    End Sub

    Private Sub PBReceber_Click(sender As Object, e As EventArgs) Handles PBReceber.Click
        LblReceber_Click(LblReceber, Nothing)
    End Sub

#End Region




End Class
