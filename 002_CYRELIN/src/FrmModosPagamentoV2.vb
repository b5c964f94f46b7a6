Public Class FrmModosPagamentoV2
    Public Idioma As String
    Public Count As Integer = 0
    Private BCancelar As Boolean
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

    Private Sub DGVModosPaga_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVModosPaga.KeyDown
        ' Swallow these keys so the grid never handles them itself; user row deletion is left
        ' enabled, so Delete would otherwise drop the selected row from the grid.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
End Class
