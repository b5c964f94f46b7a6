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
                        Dim CodigoNumerico As Integer
                        If Integer.TryParse(Trim(TxtCodigo.Text), CodigoNumerico) = False Then
                            MsgBox(Traducoes("O Código indicado tem de ser numérico") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
                            TxtCodigo.Focus()
                            Exit Sub
                        End If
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
                Try
                    cmdINSERT.ExecuteNonQuery()
                Finally
                    ConecaoPreco.Close()
                    ' This connection is not used again in this branch after the insert.
                    ConecaoPreco.Dispose()
                End Try


                '------------------ CARREGA NO GRIDVIEW ----------------------------
                Dim NRows As Integer = DGVTaxas.Rows.Count
                Dim Total As Integer = 0
                Dim tab_name As String = "TAXAS"
                Dim strConnString As String = StrQueryLig
                ' Cast(NUMERO AS INT) sorts codes by number, so "10" comes after "9". It also
                ' means every stored code for this company must convert to an integer, which is
                ' why a code that does not is refused before the insert.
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
                For i As Integer = 0 To (DGVTaxas.Rows.Count - 1)
                    If DGVTaxas.Rows(i).Cells("Numero").Value.ToString() = cmdINSERT.Parameters("Numero").Value.ToString() Then NRows = i
                Next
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
            Try
                cmdUP.ExecuteNonQuery()
            Finally
                ConecaoPreco.Close()
                ConecaoPreco.Dispose()
            End Try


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
            ' The save path's reload query with TAXA too: the boxes are refilled from the current row
            ' below, value included (the grid's Taxa column is hidden).
            Dim strsql As String = "SELECT NUMERO, DESCRICAO, TAXA FROM " & Familia & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"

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
            conn.Close()
            conn.Dispose()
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

#Region "EVENTOS DO EDITOR"

    ''' <summary>
    ''' Loads the current row into the boxes, as DGVLojas_CellEnter does for shops, and puts the
    ''' editor back in its viewing look. It reads the row from CurrentRow and never from e, because
    ''' the cancel handlers call it with Nothing. With unsaved edits (BCancelar) it asks first.
    ''' </summary>
    Private Sub DGVTaxas_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVTaxas.CellEnter
        Try
            If DGVTaxas.RowCount > 0 And Not DGVTaxas.CurrentRow Is Nothing Then

                If BCancelar = True Then
                    Select Case MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") + "?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        Case MsgBoxResult.No
                            BCancelar = True
                            Exit Sub
                        Case MsgBoxResult.Yes
                            BCancelar = False
                    End Select
                End If

                ClsCores.CorTextos_Vermelho(LblNome)
                ClsCores.CorTextos_Preto(LblGravar)
                ClsCores.CorTextos_PretoMAX(LblCancelar)
                ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
                LblTaxasEsq.BackColor = Color.Silver
                ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
                ClsCores.CorTextos_Branco(LblTaxasEsq)
                LblTaxasEsq.Text = ClsIdioma.Traducoes("Taxas")

                TxtCodigo.BackColor = Color.WhiteSmoke
                TxtDescricao.BackColor = Color.WhiteSmoke
                TxtValor.BackColor = Color.WhiteSmoke
                RSCodigo.Visible = True
                RSDescricao.Visible = True
                RSValor.Visible = True
                RSCodigo2.Visible = False
                RSDescricao2.Visible = False
                RSValor2.Visible = False

                RSGravar.Visible = False
                PBGrava.Visible = False
                LblGravar.Visible = False
                PBAllEmpresas.Visible = False
                RSCancelar.Visible = False
                PBCancela.Visible = False
                LblCancela.Visible = False
                PictureBox1.Visible = False
                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True
                ClsCores.CorTextos_Preto(LblNovo)
                ClsCores.CorFundo_Branco(LblNovo)
                PBDelete.Enabled = True

                Dim Numero As String = ""
                Dim Descricao As String = ""
                Dim Valor As String = ""
                Dim Enviar As Boolean = False

                Dim Ligacao As New SqlClient.SqlConnection(StrQueryLig)
                Ligacao.Open()
                Dim Cmd As New SqlClient.SqlCommand("SELECT * FROM TAXAS WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero", Ligacao)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Cmd.Parameters.Add("@Numero", SqlDbType.VarChar).Value = DGVTaxas.CurrentRow.Cells("Numero").Value.ToString()
                Dim Leitor As SqlClient.SqlDataReader = Cmd.ExecuteReader

                If Leitor.HasRows = True Then
                    Leitor.Read()
                    Numero = Leitor("Numero").ToString()
                    If IsDBNull(Leitor("Descricao")) = False Then Descricao = Leitor("Descricao")
                    If IsDBNull(Leitor("Taxa")) = False Then Valor = Leitor("Taxa").ToString()
                    If IsDBNull(Leitor("Enviar")) = False Then Enviar = Leitor("Enviar")
                End If
                Ligacao.Close()
                Ligacao.Dispose()

                TxtCodigo.Text = Numero
                TxtDescricao.Text = Descricao
                TxtValor.Text = Valor
                chkEnviar.Checked = Enviar
            Else
                TxtCodigo.Text = ""
                TxtDescricao.Text = ""
                TxtValor.Text = ""
                chkEnviar.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' A click on the delete icon column (Column1) asks, in PnlMsg, whether to delete the row;
    ''' BtnSim_Click then deletes the rate whose code CellEnter put in TxtCodigo.
    ''' </summary>
    Private Sub DGVTaxas_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVTaxas.CellClick
        If e.RowIndex >= 0 And DGVTaxas.Columns(e.ColumnIndex).Name = "Column1" Then
            Dim Codigo As String = DGVTaxas.CurrentRow.Cells("Numero").Value.ToString
            Dim Nome As String = DGVTaxas.CurrentRow.Cells("Descricao").Value.ToString
            PnlMsg.Visible = True
            lblSuperior.Text = ClsIdioma.Traducoes("Eliminar Taxa") + "?"
            lblMsg.Text = (ClsIdioma.Traducoes("Deseja Eliminar a Taxa ") + "( " + Codigo + " - " + Nome + " ) ?")
            BtnCancelar.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " + ClsIdioma.Traducoes("Eliminar").ToUpper
        End If
    End Sub

    Private Sub DGVTaxas_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVTaxas.CellMouseMove
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub DGVTaxas_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVTaxas.KeyDown
        ' Tab and Delete are marked handled so the grid does not act on them.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub Panel2_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover, Panel3.MouseHover, Panel4.MouseHover, Panel5.MouseHover, Panel6.MouseHover, Panel7.MouseHover, Panel8.MouseHover, Panel9.MouseHover, Panel11.MouseHover, PnlDireito.MouseHover, PnlEsqPrincipal.MouseHover, PnlEsquerdo.MouseHover, PnlSuperiorBlack.MouseHover, PnlSuperiorFamilia.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    ''' <summary>
    ''' The form closes and the organisation chart takes its place, as in FrmDepartamentosV2.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        Close()
        Dim subMenu As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
        subMenu.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(subMenu)
        subMenu.Show()
        FrmPrincipalV2.PnlGlobal.Select()
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnLojas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUtilizadores)
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click, PictureBox4.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    ''' <summary>
    ''' New-rate mode, as FrmDepartamentosV2.LblNovo_Click: red header, save shown, white empty
    ''' boxes with the next free code, and no grid row selected.
    ''' </summary>
    Private Sub LblNovo_Click(sender As Object, e As EventArgs) Handles LblNovo.Click
        LblTaxasEsq.Text = ClsIdioma.Traducoes("Nova Taxa")
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorFundo_Vermelho(LblTaxasEsq)
        PBGravarBranco.Visible = False
        PBGravarVermelho.Visible = True
        ClsCores.CorTextos_Branco(LblNovo)
        LblNovo.BackColor = Color.FromArgb(213, 37, 36)

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        PBAllEmpresas.Visible = True

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(TxtValor)
        TxtDescricao.Text = ""
        TxtValor.Text = ""
        TxtCodigo.Text = MAXTaxasIva() + 1
        TxtDescricao.Select()
        TxtDescricao.Focus()

        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSValor.Visible = False
        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSValor2.Visible = True

        DGVTaxas.ClearSelection()
        BCancelar = False
    End Sub

    Private Sub PBGravarBranco_Click(sender As Object, e As EventArgs) Handles PBGravarBranco.Click
        LblNovo_Click(LblNovo, Nothing)
    End Sub

    Private Sub PBGrava_Click(sender As Object, e As EventArgs) Handles PBGrava.Click, RSGravar.Click
        LblGravar_Click(LblGravar, Nothing)
    End Sub

    ''' <summary>
    ''' Cancelling the edit reloads the current row; BCancelar is set first so CellEnter asks
    ''' before discarding.
    ''' </summary>
    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click, PBCancela.Click, RSCancelar.Click
        BCancelar = True
        DGVTaxas_CellEnter(DGVTaxas, Nothing)
    End Sub

    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs) Handles LblCancelar.MouseHover, PBCancelar.MouseHover, PictureBox4.MouseHover, RSCancelarVer.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs) Handles LblCancelar.MouseLeave, PBCancelar.MouseLeave, PictureBox4.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblEnviar_MouseHover(sender As Object, e As EventArgs) Handles LblEnviar.MouseHover, PBEnviar.MouseHover, PictureBox9.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblEnviar_MouseLeave(sender As Object, e As EventArgs) Handles LblEnviar.MouseLeave, PBEnviar.MouseLeave, PictureBox9.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub LblReceber_MouseHover(sender As Object, e As EventArgs) Handles LblReceber.MouseHover, PBReceber.MouseHover, PictureBox8.MouseHover
        ClsCores.CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub LblReceber_MouseLeave(sender As Object, e As EventArgs) Handles LblReceber.MouseLeave, PBReceber.MouseLeave, PictureBox8.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub TxtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodigo.KeyDown, TxtDescricao.KeyDown, TxtValor.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    Private Sub TxtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodigo.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        KeyAscii = SoNumeros(KeyAscii)
        If KeyAscii = 0 Or KeyAscii = 32 Then
            e.Handled = True
        End If
        VerificaAlteracoes(DirectCast(sender, Control))
    End Sub

    Private Sub TxtDescricao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescricao.KeyPress
        VerificaAlteracoes(DirectCast(sender, Control))
    End Sub

    Private Sub TxtValor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtValor.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not CStr(e.KeyChar) = Chr(Keys.Back) And Not CStr(e.KeyChar) = "," Then
            e.Handled = True
        End If
        If CStr(e.KeyChar) = "," And (InStr(TxtValor.Text, ",") > 0) Then
            e.Handled = True
        End If
        VerificaAlteracoes(DirectCast(sender, Control))
    End Sub

    ''' <summary>
    ''' A box the user has changed switches the editor into edit mode. Text set from code clears
    ''' Modified, which also raises this event, so only a box left modified counts.
    ''' </summary>
    Private Sub ValueChanged(sender As Object, e As EventArgs) Handles TxtCodigo.ModifiedChanged, TxtDescricao.ModifiedChanged, TxtValor.ModifiedChanged
        If DirectCast(sender, TextBox).Modified Then VerificaAlteracoes(DirectCast(sender, Control))
    End Sub

    ''' <summary>
    ''' Switches the form into edit mode, as FrmDepartamentosV2.VerificaAlteracoes does. A new
    ''' record keeps its header; unsaved edits set BCancelar so CellEnter asks before discarding.
    ''' </summary>
    Private Sub VerificaAlteracoes(ctl As Control)
        If LblTaxasEsq.Text <> ClsIdioma.Traducoes("Nova Taxa") Then
            LblTaxasEsq.Text = ClsIdioma.Traducoes("Editar")
        End If
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorFundo_Vermelho(LblTaxasEsq)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        PBAllEmpresas.Visible = True
        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(TxtValor)
        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSValor.Visible = False
        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSValor2.Visible = True
        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True
        PictureBox1.Visible = True
        ClsCores.CorTextos_Preto(LblCancela)
        BCancelar = (LblTaxasEsq.Text = ClsIdioma.Traducoes("Editar"))
    End Sub

    Private Sub TxtProcurarTaxas_Enter(sender As Object, e As EventArgs) Handles TxtProcurarTaxas.Enter
        If TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurarTaxas.Text = ""
        End If
    End Sub

    Private Sub TxtProcurarTaxas_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarTaxas.TextChanged
        FilterData(TxtProcurarTaxas.Text)
    End Sub

    ''' <summary>
    ''' Rebinds the grid to the rates whose code or description holds the search text, or to all
    ''' of the company's rates when the box is empty or shows the placeholder.
    ''' </summary>
    Public Sub FilterData(ByVal ValoraProcurar As String)
        Dim Sql As String
        If TxtProcurarTaxas.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarTaxas.Text.Length > 0 Then
            Sql = "SELECT NUMERO, DESCRICAO FROM TAXAS WITH (NOLOCK) WHERE (DESCRICAO LIKE '%' + @Procurar + '%' OR NUMERO LIKE '%' + @Procurar + '%') AND CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"
            PBApagarPesquisa.Visible = True
        Else
            Sql = "SELECT NUMERO, DESCRICAO FROM TAXAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"
            PBApagarPesquisa.Visible = False
        End If

        Dim Ligacao As New SqlClient.SqlConnection(StrQueryLig)
        Dim Cmd As New SqlClient.SqlCommand(Sql, Ligacao)
        Cmd.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim Adaptador As New SqlClient.SqlDataAdapter(Cmd)
        Dim Tabela As New DataTable
        Adaptador.Fill(Tabela)
        Ligacao.Dispose()

        DGVTaxas.DataSource = Tabela
        DGVTaxas.ReadOnly = True
        DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        For i As Integer = 0 To DGVTaxas.Rows.Count - 1
            DGVTaxas.Rows(i).Height = 30
        Next
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar")
        FilterData(TxtProcurarTaxas.Text)
        DGVTaxas.Focus()
    End Sub

#End Region

End Class
