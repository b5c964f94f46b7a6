Public Class FrmModosPagamentoV2
    Public Idioma As String
    Public Count As Integer = 0
    Private BCancelar As Boolean
    Private NumeroEliminar As String
#Region "Carregamento"
    Private Sub FrmModosPagamentoV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        ClsIdioma.Traducoes("")

        'saoliteral
        LblNome.Text = ClsIdioma.Traducoes("Modo de Pagamento").ToUpper
        LblCodigo.Text = ClsIdioma.Traducoes("Código")
        LblDescricao.Text = ClsIdioma.Traducoes("Nome")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Modos de pagamentos")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione para poder editar")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para editar o modo de pagamento")
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblReceber.Text = ClsIdioma.Traducoes("Receber").ToUpper
        LblModosEsq.Text = ClsIdioma.Traducoes("Editar Modo de pagamento")
        ' Headers are set by column position, not name. Index 0 is the hidden blank column and
        ' index 2 is Numero, so reordering the designer columns changes which header gets which
        ' text.
        DGVModosPaga.Columns.Item(0).HeaderText = ClsIdioma.Traducoes("Código")
        DGVModosPaga.Columns.Item(2).HeaderText = ClsIdioma.Traducoes("Nome")
        LblCancela.Text = ClsIdioma.Traducoes("Cancelar").ToUpper
        LblTipo.Text = ClsIdioma.Traducoes("Tipo")
        CmbTipos.Items.Add(ClsIdioma.Traducoes("Entrada/Saída"))
        CmbTipos.Items.Add(ClsIdioma.Traducoes("Entrada"))
        CmbTipos.Items.Add(ClsIdioma.Traducoes("Oculto"))
        ' Index 0 is the first item added, Entrada/Saída. The list must be filled before this
        ' line.
        CmbTipos.SelectedIndex = 0
        'endsaoliteral

        TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar")
        ' Headers stay hidden; the labels in Panel1 above the grid act as the header row.
        DGVModosPaga.ColumnHeadersVisible = False

        ClsCores.CorTextos_Preto(LblNovo)
        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_PretoMAX(LblReceber)
        ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
        ClsCores.CorTextos_Branco(BtnCancelar)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        ClsRoundObjetos.ArredondaObjetos(PBCancelar)
        ClsRoundObjetos.ArredondaObjetos(PBReceber)
        ClsRoundObjetos.ArredondaObjetos(PnlMsg)
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)
        ClsRoundObjetos.ArredondaObjetos(PBAllEmpresas)
        ClsRoundObjetos.ArredondaObjetos(PictureBox1)

        CarregarModos()

        ' Without payment modes the editor shows nothing.
        If Count = 0 Then
            TxtCodigo.Text = ""
            TxtDescricao.Text = ""
            PBAllEmpresas.Visible = False
            PictureBox1.Visible = False
        End If

        LblTexto.Select()
        BCancelar = False
    End Sub

    ''' <summary>
    ''' Lists the current company's payment modes (MODOSPAGAMENTO): Mpay_number goes into the
    ''' Numero column, Descricao and CodEmpresa into theirs, as the designer binds them (SelecaoGrid
    ''' finds the saved row among the current company's by CodEmpresa).
    ''' </summary>
    Private Sub CarregarModos()
        Dim Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim Cmd As New SqlClient.SqlCommand("SELECT CODEMPRESA, Mpay_number AS NUMERO, DESCRICAO FROM MODOSPAGAMENTO WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(Mpay_number AS INT)", Ligacao)
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim Tabela As New DataTable
        Dim Adaptador As New SqlClient.SqlDataAdapter(Cmd)
        Adaptador.Fill(Tabela)
        Ligacao.Dispose()

        DGVModosPaga.DataSource = Tabela
        DGVModosPaga.ReadOnly = True
        DGVModosPaga.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVModosPaga.AllowUserToResizeRows = False
        For i As Integer = 0 To DGVModosPaga.Rows.Count - 1
            DGVModosPaga.Rows(i).Height = 30
        Next

        Count = DGVModosPaga.Rows.Count
        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & Count & " " & ClsIdioma.Traducoes("Modos de pagamento")
    End Sub

    ''' <summary>
    ''' The highest numeric Mpay_number of the current company (0 without any); NOVO offers the
    ''' next one.
    ''' </summary>
    Private Function MAXModosPagamento() As Integer
        Dim Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim Cmd As New SqlClient.SqlCommand("SELECT ISNULL(MAX(Cast(Mpay_number AS INT)), 0) FROM MODOSPAGAMENTO WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", Ligacao)
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Ligacao.Open()
        Dim Maior As Integer = CInt(Cmd.ExecuteScalar())
        Ligacao.Close()
        Ligacao.Dispose()
        Return Maior
    End Function

#End Region
#Region "Editor"
    ''' <summary>
    ''' Loads the current row into the boxes and the Tipo combo (Type 0 Entrada/Saída, 1 Entrada,
    ''' 2 Oculto, the combo's order) and puts the editor back in its viewing look, as
    ''' FrmTaxasV2.DGVTaxas_CellEnter does. It reads the row from CurrentRow and never from e,
    ''' because the cancel handlers call it with Nothing. With unsaved edits it asks first.
    ''' </summary>
    Private Sub DGVModosPaga_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVModosPaga.CellEnter
        Try
            If DGVModosPaga.RowCount > 0 And Not DGVModosPaga.CurrentRow Is Nothing Then

                If BCancelar = True Then
                    Select Case MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") + "?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        Case MsgBoxResult.No
                            Exit Sub
                        Case MsgBoxResult.Yes
                            BCancelar = False
                    End Select
                End If

                ModoVer()

                Dim Numero As String = ""
                Dim Descricao As String = ""
                Dim Tipo As Integer = 0

                Dim Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                Ligacao.Open()
                Dim Cmd As New SqlClient.SqlCommand("SELECT Mpay_number, Descricao, Type FROM MODOSPAGAMENTO WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND Mpay_number = @Numero", Ligacao)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Cmd.Parameters.AddWithValue("@Numero", DGVModosPaga.CurrentRow.Cells("Numero").Value.ToString())
                Dim Leitor As SqlClient.SqlDataReader = Cmd.ExecuteReader

                If Leitor.HasRows = True Then
                    Leitor.Read()
                    Numero = Leitor("Mpay_number").ToString()
                    If IsDBNull(Leitor("Descricao")) = False Then Descricao = Leitor("Descricao")
                    If IsDBNull(Leitor("Type")) = False Then Tipo = CInt(Leitor("Type"))
                End If
                Ligacao.Close()
                Ligacao.Dispose()

                TxtCodigo.Text = Numero
                TxtDescricao.Text = Descricao
                CmbTipos.SelectedIndex = Tipo
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The editor's viewing look: grey boxes, GRAVAR and CANCELAR hidden, NOVO white.
    ''' </summary>
    Private Sub ModoVer()
        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
        LblModosEsq.BackColor = Color.Silver
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorTextos_Branco(LblModosEsq)
        LblModosEsq.Text = ClsIdioma.Traducoes("Editar Modo de pagamento")

        TxtCodigo.BackColor = Color.WhiteSmoke
        TxtDescricao.BackColor = Color.WhiteSmoke
        RSCodigo.Visible = True
        RSDescricao.Visible = True
        RSCodigo2.Visible = False
        RSDescricao2.Visible = False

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
    End Sub

    ''' <summary>
    ''' New payment mode, as FrmTaxasV2.LblNovo_Click: red header, GRAVAR shown, empty white boxes
    ''' with the next free code, Tipo Entrada/Saída and no grid row selected.
    ''' </summary>
    Private Sub LblNovo_Click(sender As Object, e As EventArgs) Handles LblNovo.Click, PBGravarBranco.Click
        LblModosEsq.Text = ClsIdioma.Traducoes("Novo Modo de pagamento")
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorFundo_Vermelho(LblModosEsq)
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
        TxtDescricao.Text = ""
        CmbTipos.SelectedIndex = 0
        TxtCodigo.Text = MAXModosPagamento() + 1
        TxtDescricao.Select()
        TxtDescricao.Focus()

        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSCodigo2.Visible = True
        RSDescricao2.Visible = True

        DGVModosPaga.ClearSelection()
        BCancelar = False
    End Sub

    ''' <summary>
    ''' Switches the editor into edit mode, as FrmTaxasV2.VerificaAlteracoes: GRAVAR and CANCELAR
    ''' shown. A new record keeps its header; unsaved edits of a listed one set BCancelar so
    ''' CellEnter asks before discarding.
    ''' </summary>
    Private Sub VerificaAlteracoes()
        If LblModosEsq.Text <> ClsIdioma.Traducoes("Novo Modo de pagamento") Then
            LblModosEsq.Text = ClsIdioma.Traducoes("Editar")
        End If
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorFundo_Vermelho(LblModosEsq)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        PBAllEmpresas.Visible = True
        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True
        PictureBox1.Visible = True
        ClsCores.CorTextos_Preto(LblCancela)
        BCancelar = (LblModosEsq.Text = ClsIdioma.Traducoes("Editar"))
    End Sub

    Private Sub TxtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodigo.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        KeyAscii = SoNumeros(KeyAscii)
        If KeyAscii = 0 Or KeyAscii = 32 Then
            e.Handled = True
        End If
        VerificaAlteracoes()
    End Sub

    Private Sub TxtDescricao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescricao.KeyPress
        VerificaAlteracoes()
    End Sub

    ''' <summary>
    ''' A box the user has changed, or a Tipo the user has chosen, switches the editor into edit
    ''' mode. Text or a selection set from code does neither (it sets no Modified and raises no
    ''' SelectionChangeCommitted); a box typed in again also reaches VerificaAlteracoes by its KeyPress.
    ''' </summary>
    Private Sub ValueChanged(sender As Object, e As EventArgs) Handles TxtCodigo.ModifiedChanged, TxtDescricao.ModifiedChanged
        If DirectCast(sender, TextBox).Modified Then VerificaAlteracoes()
    End Sub

    Private Sub CmbTipos_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CmbTipos.SelectionChangeCommitted
        VerificaAlteracoes()
    End Sub

    ''' <summary>
    ''' Cancelling the edit reloads the current row; BCancelar is set first so CellEnter asks
    ''' before discarding.
    ''' </summary>
    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click, PBCancela.Click, RSCancelar.Click
        BCancelar = True
        DGVModosPaga_CellEnter(DGVModosPaga, Nothing)
    End Sub

    ''' <summary>
    ''' Saves the editor: the code already in the current company's MODOSPAGAMENTO is updated
    ''' (name and Tipo), any other is inserted (an empty code takes the next number). The list is
    ''' reloaded and shows the saved row.
    ''' </summary>
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click, PBGrava.Click, RSGravar.Click
        Try
            Dim Numero As String = Trim(TxtCodigo.Text)
            If Numero = "" Then Numero = MAXModosPagamento() + 1

            Dim Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
            Ligacao.Open()
            Dim CmdExiste As New SqlClient.SqlCommand("SELECT COUNT(*) FROM MODOSPAGAMENTO WITH (NOLOCK) WHERE Mpay_number = @Numero AND CODEMPRESA = @CodEmpresa", Ligacao)
            CmdExiste.Parameters.AddWithValue("@Numero", Numero)
            CmdExiste.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim Existe As Boolean = CInt(CmdExiste.ExecuteScalar()) > 0

            Dim Cmd As SqlClient.SqlCommand
            If Existe Then
                Cmd = New SqlClient.SqlCommand("UPDATE MODOSPAGAMENTO SET Descricao = @Descricao, Type = @Type WHERE Mpay_number = @Numero AND CODEMPRESA = @CodEmpresa", Ligacao)
            Else
                Cmd = New SqlClient.SqlCommand("INSERT INTO MODOSPAGAMENTO (CodEmpresa, Mpay_number, Descricao, Type) VALUES (@CodEmpresa, @Numero, @Descricao, @Type)", Ligacao)
            End If
            Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Cmd.Parameters.AddWithValue("@Numero", Numero)
            Cmd.Parameters.AddWithValue("@Descricao", Trim(TxtDescricao.Text))
            Cmd.Parameters.AddWithValue("@Type", CmbTipos.SelectedIndex)
            Cmd.ExecuteNonQuery()
            Ligacao.Close()
            Ligacao.Dispose()

            ' Rebinding may move the current row and load another one into the boxes, so the saved
            ' code is put back before its row is selected.
            BCancelar = False
            CarregarModos()
            TxtCodigo.Text = Numero
            SelecaoGrid(DGVModosPaga)
            ModoVer()

            If Existe Then
                MsgBox(ClsIdioma.Traducoes("Modo de pagamento alterado com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            Else
                MsgBox(ClsIdioma.Traducoes("Modo de pagamento inserido com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            End If
        Catch ex As Exception
            MsgBox(ClsIdioma.Traducoes("Erro ao gravar o modo de pagamento") & "!" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End Try
    End Sub

#End Region
#Region "Botões"
    ''' <summary>
    ''' The delete-all dialog opens only when the company has payment modes.
    ''' </summary>
    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click
        If Count > 0 Then
            FrmEliminarTModosPagamento.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens the receive wizard (FrmReceberModosPagamento) in PnlGlobal, as FrmTaxasV2 does.
    ''' </summary>
    Private Sub LblReceber_Click(sender As Object, e As EventArgs) Handles LblReceber.Click, PBReceber.Click, PictureBox8.Click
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

        Dim newform As New FrmReceberModosPagamento With {
            .TopLevel = False,
            .AutoSize = True
            }
        newform.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(newform)
        newform.Show()
    End Sub

    ''' <summary>
    ''' VOLTAR: the screen closes and the organisation chart takes its place, as in FrmTaxasV2.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click, PBCancelar.Click, PictureBox4.Click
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

#End Region
#Region "Combos"
    Private Sub PBMostrarTipos_Click(sender As Object, e As EventArgs) Handles PBMostrarTipos.Click
        ' Opens the list from the arrow image beside the flat combo.
        CmbTipos.DroppedDown = True
    End Sub

#End Region

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        PnlMsg.Visible = False
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        PnlMsg.Visible = False
    End Sub

    ''' <summary>
    ''' The delete icon (Column1, found by name) asks in PnlMsg whether to delete the row's payment
    ''' mode, as FrmTaxasV2.DGVTaxas_CellClick; BtnSim_Click deletes the number kept here.
    ''' </summary>
    Private Sub DGVModosPaga_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVModosPaga.CellClick
        If e.RowIndex >= 0 And DGVModosPaga.Columns(e.ColumnIndex).Name = "Column1" Then
            NumeroEliminar = DGVModosPaga.Rows(e.RowIndex).Cells("Numero").Value.ToString
            Dim Nome As String = DGVModosPaga.Rows(e.RowIndex).Cells("Descricao").Value.ToString
            PnlMsg.Visible = True
            lblSuperior.Text = ClsIdioma.Traducoes("Eliminar Modo de pagamento") + "?"
            lblMsg.Text = (ClsIdioma.Traducoes("Deseja Eliminar o Modo de pagamento ") + "( " + NumeroEliminar + " - " + Nome + " ) ?")
            BtnCancelar.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " + ClsIdioma.Traducoes("Eliminar").ToUpper
        End If
    End Sub

    ''' <summary>
    ''' ELIMINAR deletes the payment mode the panel named, of the current company only, and lists
    ''' them all again with the counter and the search placeholder, as FrmTaxasV2.BtnSim_Click.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        Dim Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim Cmd As New SqlClient.SqlCommand("DELETE FROM MODOSPAGAMENTO WHERE Mpay_number = @Numero AND CODEMPRESA = @CodEmpresa", Ligacao)
        Cmd.Parameters.AddWithValue("@Numero", NumeroEliminar)
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Ligacao.Open()
        Cmd.ExecuteNonQuery()
        Ligacao.Close()
        Ligacao.Dispose()

        PnlMsg.Visible = False
        BCancelar = False
        TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar")
        CarregarModos()
        If Count = 0 Then
            TxtCodigo.Text = ""
            TxtDescricao.Text = ""
        End If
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
    ''' Rebinds the grid to the current company's payment modes whose number or name holds the
    ''' search text, or to all of them when the box is empty or shows the placeholder, as
    ''' FrmTaxasV2.FilterData.
    ''' </summary>
    Private Sub FilterData(ByVal ValoraProcurar As String)
        Dim Sql As String
        If TxtProcurarTaxas.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarTaxas.Text.Length > 0 Then
            Sql = "SELECT CODEMPRESA, Mpay_number AS NUMERO, DESCRICAO FROM MODOSPAGAMENTO WITH (NOLOCK) WHERE (DESCRICAO LIKE '%' + @Procurar + '%' OR Mpay_number LIKE '%' + @Procurar + '%') AND CODEMPRESA = @CodEmpresa ORDER BY Cast(Mpay_number AS INT)"
            PBApagarPesquisa.Visible = True
        Else
            Sql = "SELECT CODEMPRESA, Mpay_number AS NUMERO, DESCRICAO FROM MODOSPAGAMENTO WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(Mpay_number AS INT)"
            PBApagarPesquisa.Visible = False
        End If

        Dim Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim Cmd As New SqlClient.SqlCommand(Sql, Ligacao)
        Cmd.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim Adaptador As New SqlClient.SqlDataAdapter(Cmd)
        Dim Tabela As New DataTable
        Adaptador.Fill(Tabela)
        Ligacao.Dispose()

        DGVModosPaga.DataSource = Tabela
        For i As Integer = 0 To DGVModosPaga.Rows.Count - 1
            DGVModosPaga.Rows(i).Height = 30
        Next
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar")
        DGVModosPaga.Focus()
    End Sub

    Private Sub DGVModosPaga_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVModosPaga.KeyDown
        ' Swallow these keys so the grid never handles them itself; user row deletion is left
        ' enabled, so Delete would otherwise drop the selected row from the grid.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
End Class
