Imports System.Data.SqlClient
Partial Public Class FrmDepartamentosV2
    Inherits System.Windows.Forms.Form

    Public WithEvents PBAllEmpresas As PictureBox
    Private fontLojasB As Font
    Private fontDepB As Font

    Private Sub FrmDepartamentosV2_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If fontLojasB IsNot Nothing Then fontLojasB.Dispose()
        If fontDepB IsNot Nothing Then fontDepB.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the translated labels, then the store list for the current company and the register
    ''' list, and sets up both grids.
    ''' </summary>
    Private Sub FrmDepartamentosV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        contadorA = 0
        contadorB = 0
        ' Idioma is taken from the saved language before any label text is looked up.
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        ClsIdioma.Traducoes("")
        LblNome.Text = ClsIdioma.Traducoes("Secções").ToUpper
        LblLojas.Text = ClsIdioma.Traducoes("Lojas").ToUpper
        LblSelectL.Text = ClsIdioma.Traducoes("Selecionar")
        LblDescLojas.Text = ClsIdioma.Traducoes("Descrição")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Secções")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione a secção para poder editar")
        LblDepartamentoEsq.Text = ClsIdioma.Traducoes("Secção")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para editar a secção")
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblReceber.Text = ClsIdioma.Traducoes("Receber").ToUpper
        ' Assigning the placeholder raises TextChanged, so FilterDataL and FilterDataD already run
        ' here during Load, each opening its own connection.
        TxtProcurarLojas.Text = ClsIdioma.Traducoes("Pesquisar")
        TxtProcurarDep.Text = ClsIdioma.Traducoes("Pesquisar")
        LblDescDepart.Text = ClsIdioma.Traducoes("Descrição")
        ClsRoundObjetos.ArredondaObjetos(PictureBox1)
        ClsRoundObjetos.ArredondaObjetos(PictureBox5)
        LblDesignDepartamento.Text = ClsIdioma.Traducoes("Descrição")
        LblCancela.Text = ClsIdioma.Traducoes("Cancelar").ToUpper
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)

        DGVLojas.ColumnHeadersVisible = False
        DGVDepartamentos.ColumnHeadersVisible = False

        Dim CommandL As SqlCommand
        Dim DataAdapterL As SqlDataAdapter
        Dim SqlBuilderL As SqlCommandBuilder
        Dim DataSetL As DataSet
        Dim DataTableL As DataTable

        Dim TSQLL As String = "IP"
        Dim LigacaoL As SqlConnection = New SqlConnection(ClsLigacaoSql.StrQueryLig)
        ' WITH (NOLOCK) reads without shared locks, so rows from uncommitted transactions can
        ' appear.
        Dim QueryL As String = "SELECT POSTO, NOMEPOSTO, IP FROM " + TSQLL + " WITH (NOLOCK) WHERE CODEMPRESA = " + NEmpresa()
        LigacaoL.Open()

        CommandL = New SqlCommand(QueryL, LigacaoL)
        DataAdapterL = New SqlDataAdapter(CommandL)
        SqlBuilderL = New SqlCommandBuilder(DataAdapterL)
        DataSetL = New DataSet()
        ' Fill names the DataTable after TSQLL, which Tables(TSQLL) then looks up; the two names
        ' must stay equal.
        DataAdapterL.Fill(DataSetL, TSQLL)
        DataTableL = DataSetL.Tables(TSQLL)
        LigacaoL.Close()
        LigacaoL.Dispose()
        DGVLojas.DataSource = DataSetL.Tables(TSQLL)
        DGVLojas.ReadOnly = True
        DGVLojas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVLojas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        ' The counter joins translated words, e.g. "Total de 12 Lojas" for twelve rows.
        LblContadorLojas.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " & DGVLojas.Rows.Count & " " + ClsIdioma.Traducoes("Lojas")

        ' Height belongs to each row object, so the 30-pixel height is reapplied after every
        ' rebind, resize and filter.
        For l As Integer = 0 To DGVLojas.Rows.Count - 1
            Dim row As DataGridViewRow = DGVLojas.Rows(l)
            row.Height = 30
        Next
        DGVLojas.AllowUserToResizeRows = False

        ' Over 15 rows, the built-in scrollbar is turned off and a 3-pixel VScrollBarL docked
        ' right inside the grid takes its place. Otherwise the custom bar is only hidden.
        If DGVLojas.Rows.Count > 15 Then
            VScrollBarL.Width = 3
            VScrollBarL.Dock = DockStyle.Right
            VScrollBarL.Height = DGVLojas.Height
            DGVLojas.ScrollBars = ScrollBars.None
            DGVLojas.Controls.Add(VScrollBarL)
        Else
            VScrollBarL.Visible = False
        End If

        Dim CommandD As SqlCommand
        Dim DataAdapterD As SqlDataAdapter
        Dim SqlBuilderD As SqlCommandBuilder
        Dim DataSetD As DataSet
        Dim DataTableD As DataTable

        Dim TSQLD As String = "CAIXAIP"
        Dim LigacaoD As SqlConnection = New SqlConnection(ClsLigacaoSql.StrQueryLig)
        ' Loads every register in the table, with no company or store filter; the list narrows
        ' only when a store is clicked. ABS(Cash_ID) sorts by magnitude, so ids 2, -3 and 4 appear
        ' in that order.
        Dim QueryD As String = "SELECT CASH_ID, CASH_DESC, CASH_IP , CODEMPRESA FROM " + TSQLD + " WITH (NOLOCK) ORDER BY ABS (Cash_ID)"

        LigacaoD.Open()
        CommandD = New SqlCommand(QueryD, LigacaoD)
        DataAdapterD = New SqlDataAdapter(CommandD)
        SqlBuilderD = New SqlCommandBuilder(DataAdapterD)
        DataSetD = New DataSet()
        DataAdapterD.Fill(DataSetD, TSQLD)
        DataTableD = DataSetD.Tables(TSQLD)

        LigacaoD.Close()
        LigacaoD.Dispose()
        DGVDepartamentos.DataSource = DataSetD.Tables(TSQLD)
        DGVDepartamentos.ReadOnly = True
        DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        LblContadorDep.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " & DGVDepartamentos.Rows.Count & " " + ClsIdioma.Traducoes("Secções")

        LblTexto.Select()
        For l As Integer = 0 To DGVDepartamentos.Rows.Count - 1
            Dim row As DataGridViewRow = DGVDepartamentos.Rows(l)
            row.Height = 30
        Next
        DGVDepartamentos.AllowUserToResizeRows = False

        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            DGVDepartamentos.ScrollBars = ScrollBars.None
            DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If
        PnlDireito.Visible = True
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
        ClsRoundObjetos.ArredondaObjetos(PictureBox1)
        ' An empty register list hides the save controls and puts focus in the description box.
        If DGVDepartamentos.Rows.Count = 0 Then
            RSGravar.Visible = False
            PBGrava.Visible = False
            LblGravar.Visible = False
            EditAllIn()
            PictureBox1.Visible = False
        End If
        If DGVDepartamentos.Rows.Count = 0 Then TxtDescDep.Select()
        BCancelar = False


    End Sub

    Private Sub DGVLojas_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVLojas.CellFormatting
        Dim zebra As Color
        zebra = Color.White

        ' Runs for each formatted cell and colours every row by position, not data: rows 0, 2, 4
        ' White and rows 1, 3, 5 WhiteSmoke. A reloaded or filtered list therefore restarts at
        ' White.
        For Each row As DataGridViewRow In DGVLojas.Rows
            row.DefaultCellStyle.BackColor = zebra
            zebra = If(zebra = Color.White, Color.WhiteSmoke, Color.White)
        Next
        LblContadorLojas.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " & DGVLojas.Rows.Count & " " + ClsIdioma.Traducoes("Lojas")
        If DGVLojas.Rows.Count > 15 Then
            VScrollBarL.Width = 3
            VScrollBarL.Dock = DockStyle.Right
            VScrollBarL.Height = DGVLojas.Height
            DGVLojas.ScrollBars = ScrollBars.None
            DGVLojas.Controls.Add(VScrollBarL)

        Else
            VScrollBarL.Visible = False
        End If
        If fontLojasB Is Nothing Then fontLojasB = New Font(DGVLojas.Font, FontStyle.Bold)
        Dim fontB As Font = fontLojasB
        ' Only cells of selected rows get the bold font. The Else branch leaves e.CellStyle
        ' untouched, so other rows keep the grid font.
        If DGVLojas.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = fontB
        Else
            fontB = fontLojasB
        End If
    End Sub
    Private Sub DGVDepartamentos_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVDepartamentos.CellFormatting
        Dim zebra As Color
        zebra = Color.White

        For Each row As DataGridViewRow In DGVDepartamentos.Rows
            row.DefaultCellStyle.BackColor = zebra
            zebra = If(zebra = Color.White, Color.WhiteSmoke, Color.White)
        Next
        LblContadorDep.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " & DGVDepartamentos.Rows.Count & " " + ClsIdioma.Traducoes("Secções")

        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            DGVDepartamentos.ScrollBars = ScrollBars.None
            DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If

        If fontDepB Is Nothing Then fontDepB = New Font(DGVDepartamentos.Font, FontStyle.Bold)
        Dim fontBD As Font = fontDepB
        If DGVDepartamentos.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = fontBD
            ' In the selected row, a non-empty "Column1" cell shows the white 12x12 delete icon
            ' and an empty one shows the grey 10x10 icon.
            If DGVDepartamentos.Columns(e.ColumnIndex).Name = "Column1" Then
                If e.Value IsNot Nothing Then
                    e.Value = My.Resources.eliminar_12x12_white
                Else
                    e.Value = My.Resources.eliminar_10x10_Grey
                End If
            End If


        Else
            fontBD = fontDepB
        End If

        If FrmOrganigramaV3.EditDep = True Then
            contadorF += 1
        Else
            If contadorF Then
            Else
                If FrmOrganigramaV3.EditDep Then
                    DGVDepartamentos.ClearSelection()
                Else
                End If
            End If
        End If
    End Sub

    Private Sub DGVLojas_RowsAdded() Handles DGVLojas.RowsAdded
        ' The custom scrollbar's range follows the row count minus 4: 20 rows give a Maximum of
        ' 16.
        VScrollBarL.Maximum = DGVLojas.RowCount - 4
    End Sub
    Private Sub DGVDepartamentos_RowsAdded() Handles DGVDepartamentos.RowsAdded
        VScrollBarD.Maximum = DGVDepartamentos.RowCount - 4
    End Sub
    Private Sub VScrollBarF_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBarL.Scroll

        ' FirstDisplayedScrollingRowIndex throws ArgumentOutOfRangeException outside 0 to
        ' Rows.Count - 1, so values past either end are ignored.
        If e.NewValue > -1 And e.NewValue < DGVLojas.Rows.Count Then
            DGVLojas.FirstDisplayedScrollingRowIndex = e.NewValue
        End If

    End Sub
    Private Sub VScrollBarA_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBarD.Scroll
        If e.NewValue > -1 And e.NewValue < DGVDepartamentos.Rows.Count Then
            DGVDepartamentos.FirstDisplayedScrollingRowIndex = e.NewValue
        End If
    End Sub

    Private Sub FrmDepartamentosV2_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ClsRoundObjetos.ArredondaObjetos(PnlEsqPrincipal)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)

        For l As Integer = 0 To DGVLojas.Rows.Count - 1
            Dim row As DataGridViewRow = DGVLojas.Rows(l)
            row.Height = 30
        Next

        For l As Integer = 0 To DGVDepartamentos.Rows.Count - 1
            Dim row As DataGridViewRow = DGVDepartamentos.Rows(l)
            row.Height = 30
        Next
        ' ControloInterno is a one-shot flag. The stored DepLoja text goes into the search box,
        ' which runs FilterDataD through TextChanged, then VerificaAlteracoes runs and the flag is
        ' cleared.
        If ControloInterno Then
            TxtProcurarDep.Text = My.Settings.DepLoja
            VerificaAlteracoes(sender)
            ControloInterno = False
        End If

    End Sub
    ''' <summary>
    ''' The form closes before the organisation chart is built inside PnlGlobal.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        Close()
        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then
            ' TopLevel must be False before a Form can be added to another control's Controls
            ' collection. Dock Fill makes it fill PnlGlobal.
            Dim subMenu As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            subMenu.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(subMenu)
            subMenu.Show()

        Else
            Dim subMenu As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            subMenu.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(subMenu)
            subMenu.Show()

        End If
        FrmPrincipalV2.PnlGlobal.Select()
        ' Restores every side-menu button to its colour icon on the grey menu background, and the
        ' home button to white on red.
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


    Private Sub DGVLojas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVLojas.CellContentClick
        Dim indice As String
        indice = TxtProcurarLojas.Text
        ' An emptied search box gets the placeholder back. The assignment raises TextChanged, and
        ' FilterDataL treats the placeholder as no filter, so the full store list reloads.
        If indice.Length = 0 Then

            TxtProcurarLojas.Text = ClsIdioma.Traducoes("Pesquisar")
        Else
        End If
    End Sub
    Private Sub DGVDepartamentos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVDepartamentos.CellContentClick
        Dim indice As String
        indice = TxtProcurarDep.Text
        ' Same placeholder rule for the register search box.
        If indice.Length = 0 Then

            TxtProcurarDep.Text = ClsIdioma.Traducoes("Pesquisar")
        Else
        End If
    End Sub

    ''' <summary>
    ''' A click on the delete icon column (Column1) asks, in PnlMsg, whether to delete the section;
    ''' BtnSim_Click then deletes the current row's section.
    ''' </summary>
    Private Sub DGVDepartamentos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVDepartamentos.CellClick
        If e.RowIndex >= 0 AndAlso DGVDepartamentos.Columns(e.ColumnIndex).Name = "Column1" Then
            Dim Codigo As String = DGVDepartamentos.CurrentRow.Cells("Cash_ID").Value.ToString
            Dim Nome As String = DGVDepartamentos.CurrentRow.Cells("Cash_Desc").Value.ToString
            PnlMsg.Visible = True
            lblSuperior.Text = ClsIdioma.Traducoes("Eliminar Secção") + "?"
            lblMsg.Text = (ClsIdioma.Traducoes("Deseja Eliminar a Secção ") + "( " + Codigo + " - " + Nome + " ) ?")
            BtnCancelar.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " + ClsIdioma.Traducoes("Eliminar").ToUpper
        End If
    End Sub

    ''' <summary>
    ''' Handles MouseClick, so a single click on a store reloads both grids. Loja comes from
    ''' TxtControloF, which DGVLojas_CellEnter fills from the current row before the click
    ''' completes.
    ''' </summary>
    Private Sub DGVLojas_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DGVLojas.MouseClick
        Dim TSQLL As String = "IP"
        Dim TSQLL2 As String = "CAIXAIP"

        Dim CommandL As SqlCommand
        Dim DataAdapterL As SqlDataAdapter
        Dim SqlBuilderL As SqlCommandBuilder
        Dim DataSetL As DataSet
        Dim DataTableL As DataTable

        Dim LigacaoL As SqlConnection = Nothing

        Dim CommandD As SqlCommand
        Dim DataAdapterD As SqlDataAdapter
        Dim SqlBuilderD As SqlCommandBuilder
        Dim DataSetD As DataSet
        Dim DataTableD As DataTable
        Dim LigacaoD As SqlConnection = Nothing
        Dim Loja As String = TxtControloF.Text
        Dim Nome As String = TxtControloFNome.Text
        Dim Linha As Integer
        Dim SelectionIndexL As Integer
        Try


            If DGVLojas.RowCount > 0 Then
                ' Rebinding DataSource below rebuilds the rows and moves the current cell, so the
                ' clicked row's index is kept here and reselected after the reload.
                SelectionIndexL = DGVLojas.CurrentCell.RowIndex

                Dim QueryL As String = "SELECT POSTO, NOMEPOSTO, IP FROM " + TSQLL + " WITH (NOLOCK) WHERE CODEMPRESA = " + NEmpresa()
                LigacaoL = New SqlConnection(ClsLigacaoSql.StrQueryLig)
                LigacaoL.Open()

                CommandL = New SqlCommand(QueryL, LigacaoL)
                DataAdapterL = New SqlDataAdapter(CommandL)
                SqlBuilderL = New SqlCommandBuilder(DataAdapterL)
                DataSetL = New DataSet()
                DataAdapterL.Fill(DataSetL, TSQLL)
                DataTableL = DataSetL.Tables(TSQLL)
                LigacaoL.Close()
                LigacaoL.Dispose()
                DGVLojas.DataSource = DataSetL.Tables(TSQLL)
                DGVLojas.ReadOnly = True
                DGVLojas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVLojas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVLojas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVLojas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                LblContadorLojas.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " & DGVLojas.Rows.Count & " " + ClsIdioma.Traducoes("Lojas")

                ' Unlike the Load query, registers here are limited to the company and to the
                ' clicked store through @Posto.
                Dim QueryD As String = "SELECT CASH_ID, CASH_DESC, CASH_IP, CODEMPRESA FROM " + TSQLL2 + " WITH (NOLOCK) WHERE CODEMPRESA = " + NEmpresa() + " AND POSTO = @Posto ORDER BY ABS (Cash_ID) "
                LigacaoD = New SqlConnection(ClsLigacaoSql.StrQueryLig)
                LigacaoD.Open()

                CommandD = New SqlCommand(QueryD, LigacaoD)
                CommandD.Parameters.AddWithValue("@Posto", Loja)
                DataAdapterD = New SqlDataAdapter(CommandD)
                SqlBuilderD = New SqlCommandBuilder(DataAdapterD)
                DataSetD = New DataSet()
                DataAdapterD.Fill(DataSetD, TSQLL2)
                DataTableD = DataSetD.Tables(TSQLL2)
                LigacaoD.Close()
                LigacaoD.Dispose()
                DGVDepartamentos.DataSource = DataSetD.Tables(TSQLL2)
                DGVDepartamentos.ReadOnly = True
                DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                Linha = DGVDepartamentos.Rows.Count
                ' With no registers, the counter is left blank instead of showing a zero total.
                If Linha > 0 Then
                    LblContadorDep.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " & DGVDepartamentos.Rows.Count & " " + ClsIdioma.Traducoes("Secções")
                    DGVDepartamentos.Select()
                Else
                    LblContadorDep.Text = ""
                    DGVDepartamentos.Select()
                End If

                ' With no registers for this store, the editor fields are cleared and focus goes
                ' to the description box.
                If DGVDepartamentos.RowCount > 0 Then
                Else
                    TxtDescDep.Text = ""
                    TxtID.Text = ""
                    TxtDDNSIP.Text = ""
                    TxtPorta.Text = ""
                    TxtDescDep.Select()
                End If


            End If
            DGVLojas.ClearSelection()
            DGVLojas.Rows(SelectionIndexL).Selected = True
            For l As Integer = 0 To DGVLojas.Rows.Count - 1
                Dim row As DataGridViewRow = DGVLojas.Rows(l)
                row.Height = 30
            Next
            For l As Integer = 0 To DGVDepartamentos.Rows.Count - 1
                Dim row As DataGridViewRow = DGVDepartamentos.Rows(l)
                row.Height = 30
            Next

        Catch ex As Exception
            ' Any failure in the reload, including opening the connection, is shown as an
            ' information box and not rethrown.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        Finally
            If LigacaoL IsNot Nothing Then LigacaoL.Dispose()
            If LigacaoD IsNot Nothing Then LigacaoD.Dispose()
        End Try

    End Sub


    Private Sub DGVLojas_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVLojas.CellEnter

        Try
            If DGVLojas.RowCount > 0 Then
                TxtControloF.Text = DGVLojas.CurrentRow.Cells("Posto").Value
                TxtControloFNome.Text = DGVLojas.CurrentRow.Cells("NomePosto").Value
                TxtControloF2.Text = DGVLojas.CurrentRow.Cells("IP").Value


            Else
                TxtControloF.Text = ""
                TxtControloFNome.Text = ""
                TxtControloF2.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub TxtProcurarLojas_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarLojas.TextChanged
        FilterDataL(TxtProcurarLojas.Text)
    End Sub
    Private Sub TxtProcurarDep_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarDep.TextChanged
        FilterDataD(TxtProcurarDep.Text)

    End Sub
    ''' <summary>
    ''' Rebinds DGVLojas to the stores matching ValoraProcurar, or to all stores of the company when
    ''' no filter applies.
    ''' </summary>
    Public Sub FilterDataL(ByVal ValoraProcurar As String)
        Dim connetionString As String
        Dim sqlConnection1 As SqlConnection
        Dim cmd As SqlCommand
        Dim da As SqlDataAdapter
        Dim dt As DataTable
        Dim sql As String
        Const TSQLL As String = "IP"


        connetionString = ClsLigacaoSql.StrQueryLig

        ' The filter applies only when the box holds real text, not the translated "Pesquisar"
        ' placeholder; it lists every store of the company whose name, IP or number matches.
        If TxtProcurarLojas.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarLojas.Text.Length > 0 Then

            sql = "SELECT POSTO, NOMEPOSTO, IP FROM " + TSQLL + " WITH (NOLOCK) WHERE (NOMEPOSTO LIKE '%' + @Valor + '%' OR IP LIKE '%' + @Valor + '%' OR POSTO LIKE '%' + @Valor + '%') AND CODEMPRESA = " + NEmpresa()
            ' The clear-search icon is shown only while a filter is active.
            PBApagarPesquisa.Visible = True
        Else
            sql = "SELECT POSTO, NOMEPOSTO, IP FROM " + TSQLL + " WITH (NOLOCK) WHERE CODEMPRESA = " + NEmpresa()
            PBApagarPesquisa.Visible = False
        End If

        sqlConnection1 = New SqlConnection(connetionString)
        cmd = New SqlCommand(sql, sqlConnection1)
        ' The parameter is added on either branch; the unfiltered query ignores it. A Nothing
        ' argument becomes "", so @Valor always carries a value.
        cmd.Parameters.AddWithValue("@Valor", If(ValoraProcurar, ""))
        da = New SqlDataAdapter(cmd)
        dt = New DataTable()
        da.Fill(dt)
        sqlConnection1.Close()
        sqlConnection1.Dispose()

        ' Each call binds a new DataTable, so row heights are set again below.
        DGVLojas.DataSource = dt
        DGVLojas.ReadOnly = True
        DGVLojas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVLojas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        For i As Integer = 0 To DGVLojas.Rows.Count - 1
            Dim row As DataGridViewRow = DGVLojas.Rows(i)
            row.Height = 30
        Next
    End Sub

End Class
