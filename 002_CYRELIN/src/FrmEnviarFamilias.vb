Imports System.Reflection
Imports System.ComponentModel
''' <summary>
''' First step of the send-families wizard. It lists the company's families from FAMILIAS and writes
''' each tick change straight to the database, so the grid always reloads after a change.
''' </summary>
Public Class FrmEnviarFamilias

    Public Idioma As String

    Private FonteNegrito As Font

    Private Sub FrmEnviarFamilias_Load(sender As Object, e As EventArgs) Handles Me.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        ClsIdioma.Traducoes("")
        LblNome.Text = ClsIdioma.Traducoes("Enviar Famílias").ToUpper
        LblSelecTaxas.Text = ClsIdioma.Traducoes("Selecionar Famílias")
        LblSelecionar.Text = ClsIdioma.Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = ClsIdioma.Traducoes("Progresso do Envio")

        LblTexto.Text = ClsIdioma.Traducoes("Lista de Famílias")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione as famílias para enviar")
        TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")

        LblLegenda.Text = ClsIdioma.Traducoes("Editado")

        LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblProximo.Text = ClsIdioma.Traducoes("Próximo Passo").ToUpper

        LblCCodigo.Text = ClsIdioma.Traducoes("Código")

        LBLCDescricao.Text = ClsIdioma.Traducoes("Descrição")

        LblTodos.Text = ClsIdioma.Traducoes("Todos")
        LblEditados.Text = ClsIdioma.Traducoes("Editadas") + "/" + ClsIdioma.Traducoes("Seleccionadas")

        LblEditados.ForeColor = Color.Black
        LblTodos.ForeColor = Color.Silver

        DGVFamilias.ColumnHeadersVisible = False

        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorFundo_Vermelho(OS1)
        ClsCores.CorFundo_Vermelho(Lbl1)

        ClsCores.CorTextos_Preto(LblVoltar)
        ClsCores.CorTextos_PretoMAX(LblProximo)

        ClsRoundObjetos.ArredondaObjetos(PnlSelecao)

        UpdateNullsFAMILIASELECT("FAMILIAS")

        'COMPATIBILIDADE
        Dim DataTable = "FAMILIAS"
        ' WITH (NOLOCK) reads without shared locks, so rows that another session is still writing
        ' can appear.
        Dim NQuery = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA FROM " & DataTable & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND (ENVIAR = 1 OR FAMILIASELECT = 1) "

        'SE NÃO EXISTIR
        Dim StrConLig As String = ClsLigacaoSql.StrQueryLig

        Dim SCLig As New SqlClient.SqlConnection(StrConLig)
        SCLig.Open()

        Dim SComLig As New SqlClient.SqlCommand(NQuery, SCLig)
        Dim SDALig As New SqlClient.SqlDataAdapter(SComLig)
        Dim SCBLig As New SqlClient.SqlCommandBuilder(SDALig)

        Dim DSLig As New DataSet
        SDALig.Fill(DSLig, DataTable)

        Dim DTLig = DSLig.Tables.Item(DataTable)

        SCLig.Close() : SCLig.Dispose()

        DGVFamilias.DataSource = DSLig.Tables(DataTable)

        DGVFamilias.ReadOnly = True
        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AllowUserToResizeRows = False

        ' Checked is already False from the designer, so this raises no CheckedChanged and does
        ' not run the company-wide FAMILIASELECT update in ChKTodos_CheckedChanged.
        ChKTodos.Checked = False

        ' Both view clicks query and rebind the grid, so the binding made above is replaced before
        ' the form shows. A company with edited or selected families opens in the Editados view.
        If ToTalFamEdit() = 0 Then
            LblTodos_Click(LblTodos, Nothing)
        Else
            LblEditados_Click(LblEditados, Nothing)
        End If


        ' The list is already loaded at this point. A zero permission only disables the form,
        ' which also disables VOLTAR and the step buttons.
        If GetPermissoes(My.Settings.NomeLogin, "EnviarDados") = 0 Then
            Me.Enabled = False
        Else
            Me.Enabled = True
        End If

    End Sub

    Private Sub VScrollBar1_Scroll(sender As Object, e As ScrollEventArgs)
        If e.NewValue > -1 And e.NewValue < DGVFamilias.Rows.Count Then
            DGVFamilias.FirstDisplayedScrollingRowIndex = e.NewValue
        End If
    End Sub

    Private Sub FrmEnviarFamilias_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' Keeps rows at 30 pixels when the hosting panel resizes the form.
        For y As Integer = 0 To DGVFamilias.Rows.Count - 1
            Dim row As DataGridViewRow = DGVFamilias.Rows.Item(y)
            row.Height = 30
        Next
    End Sub

    ''' <summary>
    ''' Runs on every text change, including when code sets the placeholder or the Enter handler
    ''' clears it.
    ''' </summary>
    Private Sub TxtProcurarTaxas_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.TextChanged
        FilterDataF(TxtProcurarFamilias.Text)
    End Sub

    ''' <summary>
    ''' Rebinds the grid from the search text and the current view. The translated "Pesquisar"
    ''' placeholder counts as no search.
    ''' </summary>
    Public Sub FilterDataF(ByVal ValoraProcurar As String)

        'COMPATIBILIDADE
        Dim NQueryLig As String
        Dim StrConLig As String = ClsLigacaoSql.StrQueryLig

        'MOSTRAR NO DATA GRID VIEW
        If TxtProcurarFamilias.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarFamilias.Text.Length > 0 And LblEditados.ForeColor = Color.Silver Then

            ' The term is passed as a parameter, but % and _ in it still act as LIKE wildcards, so
            ' "A_1" also matches "AB1".
            NQueryLig = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE (NOMEFAMILIA Like '%' + @Procura + '%' OR CODFAMILIA Like '%' + @Procura + '%') AND CODEMPRESA = " & NEmpresa()
            PBApagarPesquisa.Visible = True

        Else

            ' Editados view with a real search term: the same search, limited to ENVIAR = 1 or
            ' FAMILIASELECT = 1.
            If LblEditados.ForeColor = Color.Black And ValoraProcurar <> ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar <> "" Then

                NQueryLig = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE (NOMEFAMILIA Like '%' + @Procura + '%' OR CODFAMILIA Like '%' + @Procura + '%') AND (ENVIAR = 1 OR FAMILIASELECT = 1) AND CODEMPRESA = " & NEmpresa()
                PBApagarPesquisa.Visible = True

            Else

                If LblEditados.ForeColor = Color.Black Then

                    ' With the placeholder turned into "", LIKE '%%' matches every row whose name
                    ' or code is not NULL. The whole Editados list shows and the clear button
                    ' stays visible.
                    If ValoraProcurar.Trim = ClsIdioma.Traducoes("Pesquisar") Then
                        ValoraProcurar = ""
                    End If

                    NQueryLig = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE (NOMEFAMILIA Like '%' + @Procura + '%' OR CODFAMILIA Like '%' + @Procura + '%') AND (ENVIAR = 1 OR FAMILIASELECT = 1) AND CODEMPRESA = " & NEmpresa()
                    PBApagarPesquisa.Visible = True

                Else

                    NQueryLig = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()
                    PBApagarPesquisa.Visible = False

                End If

            End If

        End If

        Dim NScLig As New SqlClient.SqlConnection(StrConLig)
        Dim NScmLig As New SqlClient.SqlCommand(NQueryLig, NScLig)
        NScmLig.Parameters.AddWithValue("@Procura", ValoraProcurar)
        Dim NSdaLig As New SqlClient.SqlDataAdapter(NScmLig)

        Dim DTLig As New DataTable
        NSdaLig.Fill(DTLig)

        NScLig.Close() : NScLig.Dispose()

        DGVFamilias.DataSource = DTLig
        DGVFamilias.ReadOnly = True

        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' Setting DataSource recreates the rows at the template height, so every rebind repeats
        ' this loop to keep rows at 30 pixels.
        For y As Integer = 0 To DGVFamilias.Rows.Count - 1
            Dim row As DataGridViewRow = DGVFamilias.Rows.Item(y)
            row.Height = 30
        Next

    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click

        ' Resetting the placeholder reloads the grid through TextChanged before this form is
        ' replaced below.
        TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")

        Dim DetalheF() As String = {""}
        Dim Count As Integer = 0

        ' Names are collected first because removing controls inside the For Each would change the
        ' collection being enumerated. DetalheF starts as {""}; with no controls Count stays 0 and
        ' nothing is removed.
        For Each ctrl In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve DetalheF(Count)
            DetalheF(Count) = ctrl.name
            Count += 1
        Next

        If Count > 0 Then

            For Count = LBound(DetalheF) To UBound(DetalheF)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(DetalheF(Count), True).Length > 0 Then
                    RemoverControlo(DetalheF(Count))
                End If
            Next

        End If

        ' Both branches host a new instance the same way, as a non-top-level child filling
        ' PnlGlobal. This reopens the screen with no search.
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarFamilias)) = True Then

            Dim frm As New FrmEnviarFamilias
            With frm
                .TopLevel = False
                .AutoSize = True
            End With
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()

        Else

            Dim FrmNovo As New FrmEnviarFamilias
            With FrmNovo
                .TopLevel = False
                .AutoSize = True
            End With
            FrmNovo.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmNovo)
            FrmNovo.Show()

        End If

        DGVFamilias.Focus()

    End Sub

    Private Sub TxtProcurarFamilias_Enter(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.Enter
        ' Clearing the placeholder raises TextChanged, which reloads the grid for an empty term.
        If TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurarFamilias.Text = ""
        End If
    End Sub

    Private Sub DGVFamilias_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellContentClick
        Dim Texto As String
        Texto = TxtProcurarFamilias.Text
        ' Restoring the placeholder raises TextChanged and reloads the grid as if no search were
        ' typed.
        If Texto.Length = 0 Then
            TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")
        End If

    End Sub

    ''' <summary>
    ''' Hover swaps the picture button for the red-bordered rectangle, and MouseLeave swaps them
    ''' back. The label and the small icon do the same.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
    Private Sub LblVoltar_MouseLeave(sender As Object, e As EventArgs) Handles LblVoltar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblProximo_MouseHover(sender As Object, e As EventArgs) Handles LblProximo.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblProximo_MouseLeave(sender As Object, e As EventArgs) Handles LblProximo.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    ''' <summary>
    ''' Returns to FrmFamiliasV3 and restyles the side menu so Famílias is the active entry.
    ''' </summary>
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click

        FrmPrincipal.Close()

        Dim DetalheF() As String = {""}
        Dim Count As Integer = 0

        For Each ctrl In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve DetalheF(Count)
            DetalheF(Count) = ctrl.name
            Count += 1
        Next

        If Count > 0 Then

            For Count = LBound(DetalheF) To UBound(DetalheF)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(DetalheF(Count), True).Length > 0 Then
                    RemoverControlo(DetalheF(Count))
                End If
            Next

        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmFamiliasV3)) = True Then

            Dim frm As New FrmFamiliasV3
            With frm
                .TopLevel = False
                .AutoSize = True
            End With
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()

        Else

            Dim FrmNovo As New FrmFamiliasV3
            With FrmNovo
                .TopLevel = False
                .AutoSize = True
            End With
            FrmNovo.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmNovo)
            FrmNovo.Show()

        End If

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)

        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamiliasV2)
        ' BtnFamilias gets a black background here, but the red background set further down runs
        ' later and wins.
        ClsCores.CorFundo_PretoMAX(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_PretoMAX(FrmPrincipalV2.PnlFamiliasV2)
        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)

        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)

        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_branco_50x50
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamilias)

        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50

        ' The bar takes the height and top of BtnFamilias to mark it as the current entry.
        FrmPrincipalV2.PnlBarraBotoes.Height = FrmPrincipalV2.BtnFamilias.Height
        FrmPrincipalV2.PnlBarraBotoes.Top = FrmPrincipalV2.BtnFamilias.Top

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnArtigosV2)
        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnLojasV2)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentosV2)
        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUnidadesV2)
        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnTaxasV2)
        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadoresV2)

        FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16

        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
        ClsCores.CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)

        FrmPrincipal.Close()

    End Sub

    Private Sub DGVFamilias_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVFamilias.CellFormatting

        ' Recolours every row on each formatted cell, alternating from the top: rows 0, 1 and 2
        ' get White, WhiteSmoke, White. A row's own DefaultCellStyle takes precedence over the
        ' designer's WhiteSmoke RowsDefaultCellStyle.
        Dim _color As Color = Color.White
        For Each Linha As DataGridViewRow In DGVFamilias.Rows
            Linha.DefaultCellStyle.BackColor = _color
            _color = If(_color = Color.White, Color.WhiteSmoke, Color.White)
        Next

        Dim NewBoldFont As Font
        If FonteNegrito Is Nothing Then FonteNegrito = New Font(DGVFamilias.Font, FontStyle.Bold)
        NewBoldFont = FonteNegrito

        'MUDA COR DA LINHA
        If DGVFamilias.Rows.Item(e.RowIndex).Selected = True Then

            ' The selected row is drawn in bold, and the other rows keep the grid font.
            e.CellStyle.Font = NewBoldFont

            If DGVFamilias.Columns(e.ColumnIndex).Name = "Enviar" Then
                If Not e.Value Is Nothing Then
                    ' CInt(True) is -1 and CInt(False) is 0, so -1 means the bit is set.
                    If CInt(e.Value) = -1 Then
                        ' Selected rows sit on the red selection colour, so they get the white
                        ' dot, while unselected rows get the other dot below.
                        e.Value = My.Resources.circulo_5x5_Bra
                    Else
                        ' A blank 1x1 bitmap leaves the image cell empty when the family is not
                        ' marked for sending.
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If

            If DGVFamilias.Columns(e.ColumnIndex).Name = "FAMILIASELECT" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then
                        ' The bound value is swapped for a bitmap. The on and off images are the
                        ' same whether or not the row is selected.
                        e.Value = My.Resources.chk_on_Enviar
                    Else
                        e.Value = My.Resources.chk_off_Enviar
                    End If
                End If
            End If

        Else

            Dim NewBoldFont2 As Font
            NewBoldFont2 = FonteNegrito

            If DGVFamilias.Columns(e.ColumnIndex).Name = "Enviar" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then
                        e.Value = My.Resources.circulo_5x5_Ver
                    Else
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If

            If DGVFamilias.Columns(e.ColumnIndex).Name = "FAMILIASELECT" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then
                        e.Value = My.Resources.chk_on_Enviar
                    Else
                        e.Value = My.Resources.chk_off_Enviar
                    End If
                End If
            End If

        End If

    End Sub

    Private Sub ChKTodos_CheckedChanged(sender As Object, e As EventArgs) Handles ChKTodos.CheckedChanged

        If ChKTodos.Checked = True Then

            PBChkGrey.Visible = True
            PBChkVer.Visible = False

            'UPDATE COMPATIBILIADE - LIGAÇÃO 
            Dim SCLigUpd As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
            ' Clears FAMILIASELECT for every family of the company, including ones hidden by the
            ' current view or search.
            Dim SComLigUpd As New SqlClient.SqlCommand("UPDATE FAMILIAS SET FAMILIASELECT = 0 WHERE CODEMPRESA = " & NEmpresa(), SCLigUpd)
            SCLigUpd.Open()
            SComLigUpd.ExecuteNonQuery()
            SCLigUpd.Close()
            SCLigUpd.Dispose()

            'COMPATIBILIDADE
            Dim DataTable = "FAMILIAS"
            ' Sorting on the text form orders codes as strings: 1, 10, 2. A CAST to NVARCHAR
            ' without a length keeps 30 characters.
            Dim NQuery = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA FROM " & DataTable & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(CODFAMILIA AS NVARCHAR)"

            'SE NÃO EXISTIR
            Dim StrConLig As String = ClsLigacaoSql.StrQueryLig

            Dim SCLig As New SqlClient.SqlConnection(StrConLig)
            SCLig.Open()

            Dim SComLig As New SqlClient.SqlCommand(NQuery, SCLig)
            Dim SDALig As New SqlClient.SqlDataAdapter(SComLig)
            Dim SCBLig As New SqlClient.SqlCommandBuilder(SDALig)

            Dim DSLig As New DataSet
            SDALig.Fill(DSLig, DataTable)

            Dim DTLig = DSLig.Tables.Item(DataTable)

            SCLig.Close() : SCLig.Dispose()

            DGVFamilias.DataSource = DSLig.Tables(DataTable)
            DGVFamilias.ReadOnly = True
            DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            For y As Integer = 0 To DGVFamilias.Rows.Count - 1
                Dim row As DataGridViewRow = DGVFamilias.Rows.Item(y)
                row.Height = 30
            Next

            DGVFamilias.Focus()

            ' LblTodos_Click rebinds the grid with its own unordered query, so the ordered table
            ' loaded above is replaced.
            LblTodos_Click(LblTodos, Nothing)

        Else

            PBChkGrey.Visible = False
            PBChkVer.Visible = True

            'UPDATE COMPATIBILIADE - LIGAÇÃO 
            Dim SCLigUpd As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
            Dim SComLigUpd As New SqlClient.SqlCommand("UPDATE FAMILIAS SET FAMILIASELECT = 1 WHERE CODEMPRESA = " & NEmpresa(), SCLigUpd)
            SCLigUpd.Open()
            SComLigUpd.ExecuteNonQuery()
            SCLigUpd.Close()
            SCLigUpd.Dispose()

            'COMPATIBILIDADE
            Dim DataTable = "FAMILIAS"
            Dim NQuery = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA FROM " & DataTable & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(CODFAMILIA AS NVARCHAR)"

            'SE NÃO EXISTIR
            Dim StrConLig As String = ClsLigacaoSql.StrQueryLig

            Dim SCLig As New SqlClient.SqlConnection(StrConLig)
            SCLig.Open()

            Dim SComLig As New SqlClient.SqlCommand(NQuery, SCLig)
            Dim SDALig As New SqlClient.SqlDataAdapter(SComLig)
            Dim SCBLig As New SqlClient.SqlCommandBuilder(SDALig)

            Dim DSLig As New DataSet
            SDALig.Fill(DSLig, DataTable)

            Dim DTLig = DSLig.Tables.Item(DataTable)

            SCLig.Close() : SCLig.Dispose()

            DGVFamilias.DataSource = DSLig.Tables(DataTable)
            DGVFamilias.ReadOnly = True
            DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            For y As Integer = 0 To DGVFamilias.Rows.Count - 1
                Dim row As DataGridViewRow = DGVFamilias.Rows.Item(y)
                row.Height = 30
            Next


            '########## SE DESMARCAR (BLACKLIST)
            Dim SCLigX As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
            ' Sets BLACKLIST to the fixed value for every family of the company, and only on the
            ' tick-all path.
            Dim SComLigX As New SqlClient.SqlCommand("UPDATE FAMILIAS SET BLACKLIST = 'AAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAA=' WHERE CODEMPRESA = " & NEmpresa(), SCLigX)
            SCLigX.Open()
            SComLigX.ExecuteNonQuery()
            SCLigX.Close()
            SCLigX.Dispose()

            DGVFamilias.Focus()

            LblTodos_Click(LblTodos, Nothing)

        End If

    End Sub

    Private Sub LblEditados_Click(sender As Object, e As EventArgs) Handles LblEditados.Click

        ' Setting the placeholder raises TextChanged when the text changes. FilterDataF then runs
        ' with the previous view's colours, and the query below replaces its result.
        TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")

        PBEditados.Visible = True
        PBTodos.Visible = False
        ' These two colours are the view flag read by FilterDataF and DGVFamilias_CellClick.
        LblEditados.ForeColor = Color.Black
        LblTodos.ForeColor = Color.Silver

        'COMPATIBILIDADE
        Dim DataTable = "FAMILIAS"
        Dim NQuery = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA  FROM " & DataTable & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND (ENVIAR = 1 OR FAMILIASELECT = 1) ORDER BY CAST(CODFAMILIA AS NVARCHAR)"

        'SE NÃO EXISTIR
        Dim StrConLig As String = ClsLigacaoSql.StrQueryLig

        Dim SCLig As New SqlClient.SqlConnection(StrConLig)
        SCLig.Open()

        Dim SComLig As New SqlClient.SqlCommand(NQuery, SCLig)
        Dim SDALig As New SqlClient.SqlDataAdapter(SComLig)
        Dim SCBLig As New SqlClient.SqlCommandBuilder(SDALig)

        Dim DSLig As New DataSet
        SDALig.Fill(DSLig, DataTable)

        Dim DTLig = DSLig.Tables.Item(DataTable)

        SCLig.Close() : SCLig.Dispose()

        DGVFamilias.DataSource = DSLig.Tables(DataTable)
        DGVFamilias.ReadOnly = True
        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        SetDoubleBuffered(DGVFamilias)
        DGVFamilias.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

        For y As Integer = 0 To DGVFamilias.Rows.Count - 1
            Dim row As DataGridViewRow = DGVFamilias.Rows.Item(y)
            row.Height = 30
        Next

        DGVFamilias.Focus()

        If ToTalFamEdit() = 0 Then
            LblTodos_Click(LblTodos, Nothing)
        Else

            ' ForeColor was set to Black above, so only the Else text is built here, for example
            ' "7 Editadas/Seleccionadas de 120 Famílias" with the Portuguese texts.
            If LblEditados.ForeColor = Color.Silver Then
                LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + ToTalFamilias() + " " + ClsIdioma.Traducoes("Famílias") + " | " + ToTalFamEdit() + " " + ClsIdioma.Traducoes("Editadas") + "/" + ClsIdioma.Traducoes("Seleccionadas")
            Else
                LblContador.Text = ToTalFamEdit() + " " + ClsIdioma.Traducoes("Editadas") + "/" + ClsIdioma.Traducoes("Seleccionadas") + " " + ClsIdioma.Traducoes("de") + " " + ToTalFamilias() + " " + ClsIdioma.Traducoes("Famílias")
            End If

        End If

        SetDoubleBuffered(DGVFamilias)

    End Sub

    Private Sub LblTodos_Click(sender As Object, e As EventArgs) Handles LblTodos.Click

        TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")

        PBTodos.Visible = True
        PBEditados.Visible = False
        LblEditados.ForeColor = Color.Silver
        LblTodos.ForeColor = Color.Black

        'COMPATIBILIDADE
        Dim DataTable = "FAMILIAS"
        Dim NQuery = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA FROM " & DataTable & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()

        'SE NÃO EXISTIR
        Dim StrConLig As String = ClsLigacaoSql.StrQueryLig

        Dim SCLig As New SqlClient.SqlConnection(StrConLig)
        SCLig.Open()

        Dim SComLig As New SqlClient.SqlCommand(NQuery, SCLig)
        Dim SDALig As New SqlClient.SqlDataAdapter(SComLig)
        Dim SCBLig As New SqlClient.SqlCommandBuilder(SDALig)

        Dim DSLig As New DataSet
        SDALig.Fill(DSLig, DataTable)

        Dim DTLig = DSLig.Tables.Item(DataTable)

        SCLig.Close() : SCLig.Dispose()

        DGVFamilias.DataSource = DSLig.Tables(DataTable)
        DGVFamilias.ReadOnly = True
        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        SetDoubleBuffered(DGVFamilias)
        DGVFamilias.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

        For y As Integer = 0 To DGVFamilias.Rows.Count - 1
            Dim row As DataGridViewRow = DGVFamilias.Rows.Item(y)
            row.Height = 30
        Next

        If ToTalFamEdit() = 0 Then
            LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + ToTalFamilias() + " " + ClsIdioma.Traducoes("Famílias") + " | 0 " + ClsIdioma.Traducoes("Editadas") + "/" + ClsIdioma.Traducoes("Seleccionadas")
        Else
            LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + ToTalFamilias() + " " + ClsIdioma.Traducoes("Famílias") + " | " + ToTalFamEdit() + " " + ClsIdioma.Traducoes("Editadas") + "/" + ClsIdioma.Traducoes("Seleccionadas")
        End If

        SetDoubleBuffered(DGVFamilias)

    End Sub
    ''' <summary>
    ''' DoubleBuffered is a protected Control property, so it is set through reflection with
    ''' NonPublic. Setting it again is harmless, which is why callers may call this twice.
    ''' </summary>
    Public Shared Sub SetDoubleBuffered(ByVal control As Control)
        GetType(Control).InvokeMember("DoubleBuffered",
                            BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.SetProperty,
                            Nothing, control, New Object() {True})
    End Sub

    Private Sub RemoverControlo(ByVal Nome As String)
        Dim Removido As Control = FrmPrincipalV2.PnlGlobal.Controls(Nome)
        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Nome)
        ' Hosted forms are disposed once the current event has finished; shared panels are kept.
        If TypeOf Removido Is Form Then FrmPrincipalV2.BeginInvoke(New MethodInvoker(AddressOf Removido.Dispose))
    End Sub

    ''' <summary>
    ''' Moves to the next step only when TFamiliasSend() is above 0. Otherwise PnlGlobal is left as
    ''' it is and a message is shown.
    ''' </summary>
    Private Sub LblProximo_Click(sender As Object, e As EventArgs) Handles LblProximo.Click

        If TFamiliasSend() > 0 Then

            Dim DetalheF() As String = {""}
            Dim Count As Integer = 0

            For Each ctrl In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve DetalheF(Count)
                DetalheF(Count) = ctrl.name
                Count += 1
            Next

            If Count > 0 Then

                For Count = LBound(DetalheF) To UBound(DetalheF)
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(DetalheF(Count), True).Length > 0 Then
                        RemoverControlo(DetalheF(Count))
                    End If
                Next

            End If

            ' Hosts FrmEnviarFamilias2 in PnlGlobal the same way this form is hosted.
            If FormIsOpen(Application.OpenForms, GetType(FrmEnviarFamilias2)) = True Then

                Dim Frm As New FrmEnviarFamilias2
                With Frm
                    .TopLevel = False
                    .AutoSize = True
                End With
                Frm.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(Frm)
                Frm.Show()

            Else

                Dim FrmNovo As New FrmEnviarFamilias2
                With FrmNovo
                    .TopLevel = False
                    .AutoSize = True
                End With
                FrmNovo.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmNovo)
                FrmNovo.Show()

            End If

        Else

            MsgBox(ClsIdioma.Traducoes("Não existem registos para Enviar"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

        End If

    End Sub

    Private Sub DGVFamilias_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellClick

        ' The tick column (FAMILIASELECT) toggles the tick. It is found by name: its index depends
        ' on where the runtime puts the bound columns (under Mono index 2 is the hidden CodEmpresa).
        ' DGVFamilias_CellMouseEnter tests the same column for the hand cursor.
        If e.ColumnIndex >= 0 AndAlso DGVFamilias.Columns(e.ColumnIndex).Name = "FAMILIASELECT" Then

            ' A DBNull in FAMILIASELECT gives an empty string here, and CBool("") throws. "True",
            ' "False" and numeric strings convert.
            Dim Enviar As Boolean = CBool(DGVFamilias.CurrentRow.Cells("FAMILIASELECT").Value.ToString)
            Dim CodFamilia As String = DGVFamilias.CurrentRow.Cells("CODFAMILIA").Value

            If Enviar = True Then

                'UPDATE COMPATIBILIADE - LIGAÇÃO 
                Dim SCLig As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' Only FAMILIASELECT is cleared and ENVIAR is untouched, so a family with ENVIAR =
                ' 1 stays in the Editados view after unticking.
                Dim SComLig As New SqlClient.SqlCommand("UPDATE FAMILIAS SET FAMILIASELECT = 0 WHERE CODEMPRESA = " & NEmpresa() & " AND CODFAMILIA = @CodFamilia", SCLig)
                SComLig.Parameters.AddWithValue("@CodFamilia", CodFamilia)
                SCLig.Open()
                SComLig.ExecuteNonQuery()
                SCLig.Close()
                SCLig.Dispose()


                'COMPATIBILIDADE
                Dim DataTable = "FAMILIAS"
                Dim NQueryLig As String

                If LblEditados.ForeColor = Color.Silver Then
                    NQueryLig = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA  FROM " & DataTable & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()
                Else
                    NQueryLig = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA  FROM " & DataTable & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND (ENVIAR = 1 OR FAMILIASELECT = 1) "
                End If

                Dim StrConLig = ClsLigacaoSql.StrQueryLig

                Dim SCLig1 As New SqlClient.SqlConnection(StrConLig)
                SCLig1.Open()

                Dim SComLig1 As New SqlClient.SqlCommand(NQueryLig, SCLig1)
                Dim SDALig1 As New SqlClient.SqlDataAdapter(SComLig1)
                Dim SCBLig1 As New SqlClient.SqlCommandBuilder(SDALig1)

                Dim DSLig1 As New DataSet
                SDALig1.Fill(DSLig1, DataTable)

                Dim DTLig1 = DSLig1.Tables.Item(DataTable)

                SCLig1.Close() : SCLig1.Dispose()

                DGVFamilias.DataSource = DSLig1.Tables(DataTable)
                DGVFamilias.ReadOnly = True
                DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                For y As Integer = 0 To DGVFamilias.Rows.Count - 1
                    Dim row As DataGridViewRow = DGVFamilias.Rows.Item(y)
                    row.Height = 30
                Next

                DGVFamilias.Focus()

                If ToTalFamEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else

                    If LblEditados.ForeColor = Color.Silver Then
                        LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + ToTalFamilias() + " " + ClsIdioma.Traducoes("Famílias") + " | " + ToTalFamEdit() + " " + ClsIdioma.Traducoes("Editadas") + "/" + ClsIdioma.Traducoes("Seleccionadas")
                    Else
                        LblContador.Text = ToTalFamEdit() + " " + ClsIdioma.Traducoes("Editadas") + "/" + ClsIdioma.Traducoes("Seleccionadas") + " " + ClsIdioma.Traducoes("de") + " " + ToTalFamilias() + " " + ClsIdioma.Traducoes("Famílias")
                    End If

                End If

                ' Rebinding resets the current cell, and this puts it back on the clicked row. The
                ' returned value is not used.
                Dim i = SelecaoLinha(e.RowIndex)

            Else

                'UPDATE COMPATIBILIADE - LIGAÇÃO 
                Dim SCLig As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim SComLig As New SqlClient.SqlCommand("UPDATE FAMILIAS SET FAMILIASELECT = 1 WHERE CODEMPRESA = " & NEmpresa() & " AND CODFAMILIA = @CodFamilia", SCLig)
                SComLig.Parameters.AddWithValue("@CodFamilia", CodFamilia)
                SCLig.Open()
                SComLig.ExecuteNonQuery()
                SCLig.Close()
                SCLig.Dispose()


                'COMPATIBILIDADE
                Dim DataTable = "FAMILIAS"
                Dim NQueryLig As String

                If LblEditados.ForeColor = Color.Silver Then
                    NQueryLig = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA  FROM " & DataTable & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()
                Else
                    NQueryLig = "SELECT FAMILIASELECT, ENVIAR, CODFAMILIA, NOMEFAMILIA  FROM " & DataTable & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND (ENVIAR = 1 OR FAMILIASELECT = 1) "
                End If

                Dim StrConLig = ClsLigacaoSql.StrQueryLig

                Dim SCLig1 As New SqlClient.SqlConnection(StrConLig)
                SCLig1.Open()

                Dim SComLig1 As New SqlClient.SqlCommand(NQueryLig, SCLig1)
                Dim SDALig1 As New SqlClient.SqlDataAdapter(SComLig1)
                Dim SCBLig1 As New SqlClient.SqlCommandBuilder(SDALig1)

                Dim DSLig1 As New DataSet
                SDALig1.Fill(DSLig1, DataTable)

                Dim DTLig1 = DSLig1.Tables.Item(DataTable)

                SCLig1.Close() : SCLig1.Dispose()

                DGVFamilias.DataSource = DSLig1.Tables(DataTable)
                DGVFamilias.ReadOnly = True
                DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                'ACERTO - "TODOS" NAO MOSTRAVA A BOLA A VERMELHO WIN7

                Dim SCLigX As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' Writes the fixed BLACKLIST value (an empty list) to every family of the company
                ' that has none yet, so each family sent carries one; a saved BLACKLIST is kept.
                ' Unticking never touches BLACKLIST.
                Dim SComLigX As New SqlClient.SqlCommand("UPDATE FAMILIAS SET BLACKLIST = 'AAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAA=' WHERE CODEMPRESA = " & NEmpresa() & " AND (BLACKLIST IS NULL OR BLACKLIST = '')", SCLigX)
                SCLigX.Open()
                SComLigX.ExecuteNonQuery()
                SCLigX.Close()
                SCLigX.Dispose()

                For y As Integer = 0 To DGVFamilias.Rows.Count - 1
                    Dim row As DataGridViewRow = DGVFamilias.Rows.Item(y)
                    row.Height = 30
                Next

                DGVFamilias.Focus()

                If ToTalFamEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else

                    If LblEditados.ForeColor = Color.Silver Then
                        LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + ToTalFamilias() + " " + ClsIdioma.Traducoes("Famílias") + " | " + ToTalFamEdit() + " " + ClsIdioma.Traducoes("Editadas") + "/" + ClsIdioma.Traducoes("Seleccionadas")
                    Else
                        LblContador.Text = ToTalFamEdit() + " " + ClsIdioma.Traducoes("Editadas") + "/" + ClsIdioma.Traducoes("Seleccionadas") + " " + ClsIdioma.Traducoes("de") + " " + ToTalFamilias() + " " + ClsIdioma.Traducoes("Famílias")
                    End If

                End If

                Dim i = SelecaoLinha(e.RowIndex)

            End If

        End If

    End Sub

    ''' <summary>
    ''' The hand cursor shows only over the tick column (FAMILIASELECT), the column
    ''' DGVFamilias_CellClick treats as the toggle.
    ''' </summary>
    Private Sub DGVFamilias_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellMouseEnter
        If e.ColumnIndex >= 0 AndAlso DGVFamilias.Columns(e.ColumnIndex).Name = "FAMILIASELECT" Then
            Cursor = Cursors.Hand
        Else
            Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' PBChkVer is visible only after the Else branch ran, so Checked is False here. The assignment
    ''' raises CheckedChanged before the explicit call runs the handler again.
    ''' </summary>
    Private Sub PBChkVer_Click(sender As Object, e As EventArgs) Handles PBChkVer.Click
        ChKTodos.Checked = True
        ChKTodos_CheckedChanged(ChKTodos, Nothing)
    End Sub

    ''' <summary>
    ''' PBChkGrey is the picture shown at start. Assigning Checked raises CheckedChanged only when
    ''' the value changes. On the first click, with Checked already False, the explicit call is the
    ''' only run. Later clicks run the handler twice: once from the event and once from the call.
    ''' </summary>
    Private Sub PBChkGrey_Click(sender As Object, e As EventArgs) Handles PBChkGrey.Click
        ChKTodos.Checked = False
        ChKTodos_CheckedChanged(ChKTodos, Nothing)
    End Sub

    ''' <summary>
    ''' The two view icons share one spot and only one is visible at a time. Clicking the visible
    ''' icon switches to the other view.
    ''' </summary>
    Private Sub PBEditados_Click(sender As Object, e As EventArgs) Handles PBEditados.Click
        LblTodos_Click(LblTodos, Nothing)
    End Sub

    Private Sub PBTodos_Click(sender As Object, e As EventArgs) Handles PBTodos.Click
        LblEditados_Click(LblEditados, Nothing)
    End Sub

    ''' <summary>
    ''' Removes the main form's menu flyout panels when the pointer reaches this form. Remove does
    ''' nothing for a panel that is not in PnlGlobal.
    ''' </summary>
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel3.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PnlSelecao_MouseHover(sender As Object, e As EventArgs) Handles PnlSelecao.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel2_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel1_MouseHover(sender As Object, e As EventArgs) Handles Panel1.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel9_MouseHover(sender As Object, e As EventArgs) Handles Panel9.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel11_MouseHover(sender As Object, e As EventArgs) Handles Panel11.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PnlSuperiorBlack_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel5_MouseHover(sender As Object, e As EventArgs) Handles Panel5.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' Same flyout removal as the panel hovers, run on every mouse move over grid cells.
    ''' </summary>
    Private Sub DGVFamilias_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVFamilias.CellMouseMove
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        LblProximo_Click(LblProximo, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblProximo_Click(LblProximo, Nothing)
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        LblVoltar_MouseHover(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        LblVoltar_MouseLeave(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox9_MouseHover(sender As Object, e As EventArgs) Handles PictureBox9.MouseHover
        LblProximo_MouseHover(LblProximo, Nothing)
    End Sub

    ''' <summary>
    ''' Also handles PBEnviar.MouseLeave, which has no handler of its own.
    ''' </summary>
    Private Sub PictureBox9_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox9.MouseLeave, PBEnviar.MouseLeave
        LblProximo_MouseLeave(LblProximo, Nothing)
    End Sub

    ''' <summary>
    ''' Returns Nothing on both paths. Callers use it only to set the current cell.
    ''' </summary>
    Private Function SelecaoLinha(Linha)
        Dim i As Integer = CInt(Linha)

        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        ' If row Linha no longer exists after the rebind, the handler selects the row above. For
        ' example, if the last of 5 rows (index 4) drops out of the Editados view and 4 remain,
        ' index 3 is selected.
        On Error GoTo L0

        DGVFamilias.CurrentCell = DGVFamilias(0, i)

        Return Nothing

L0:

        ' A second error here is not caught by this handler and reaches the caller. This happens,
        ' for example, when Linha is 0 and i becomes -1.
        i = Linha - 1
        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFamilias.CurrentCell = DGVFamilias(0, i)

    End Function

    ''' <summary>
    ''' Marking the key handled stops the grid from acting on Tab and Delete.
    ''' </summary>
    Private Sub DGVFamilias_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVFamilias.KeyDown
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Public Count As Integer = 0

End Class
