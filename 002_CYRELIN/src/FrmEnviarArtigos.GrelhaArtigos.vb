Imports System.Data.SqlClient

Partial Public Class FrmEnviarArtigos
    Inherits System.Windows.Forms.Form

    '*****Sair*****************************************************************
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click

        FrmPrincipal.Close()
        DGVArtigos.Dispose()

        ' The array starts with one empty slot so ReDim Preserve can grow it by one per control.
        ' Three controls, for example, fill FormNames(0) to FormNames(2). With no controls, i
        ' stays 0 and the If below skips the removal, so the empty slot is never searched.
        Dim FormNames() As String = {""}
        Dim i As Integer

        ' Names are collected first and removed in a second pass, because removing controls while
        ' For Each walks the same Controls collection would change it mid-loop.
        For Each Ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve FormNames(i)
            FormNames(i) = Ctrl.name
            i += 1
        Next

        'Close all child forms of parent form
        If i > 0 Then
            For n = LBound(FormNames) To UBound(FormNames)
                ' Find searches nested controls too, but RemoveByKey only removes a direct child
                ' of PnlGlobal, and only the first one with that name. Find rejects an empty key,
                ' so every control in PnlGlobal needs a Name or this loop throws.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(FormNames(n), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(FormNames(n))
                End If
            Next
        End If

        If MdlGeral.FormIsOpen(Application.OpenForms, GetType(FrmArtigosV2)) Then
            ' TopLevel must be False before a Form can be added to another control's Controls
            ' collection, because a top-level form is rejected there. AutoSize and Dock then let
            ' it fill PnlGlobal.
            Dim MyFrmArtigosV2 As New FrmArtigosV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            MyFrmArtigosV2.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyFrmArtigosV2)
            MyFrmArtigosV2.Show()
        Else
            Dim MyFrmArtigosV2 As New FrmArtigosV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            MyFrmArtigosV2.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyFrmArtigosV2)
            MyFrmArtigosV2.Show()
        End If

        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigosV2)

        ClsCores.CorFundo_PretoMAX(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorFundo_PretoMAX(FrmPrincipalV2.PnlArtigosV2)

        ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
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

        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_branco_50x50
        ' These later calls override the black background set above, so BtnArtigos ends red with
        ' white text and the white icon. Moving them above the earlier calls would change the
        ' final look.
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigos)

        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50

        ' The indicator bar takes the height and top of BtnArtigos so it sits beside the button
        ' that is now active.
        FrmPrincipalV2.PnlBarraBotoes.Height = FrmPrincipalV2.BtnArtigos.Height
        FrmPrincipalV2.PnlBarraBotoes.Top = FrmPrincipalV2.BtnArtigos.Top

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
    '**************************************************************************

    Private Sub DGVArtigos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVArtigos.CellClick
        ' A click in the Details tick (SelectedDet) toggles SELECTEDDET and a click in the Prices
        ' tick (SelectedPr) toggles SELECTEDPR. This empty branch keeps SelectedPr out of the
        ' ElseIf, so only the second block below handles it. Any other column does nothing. The
        ' columns are found by name: their indexes depend on where the runtime puts the bound
        ' columns (under Mono 6 and 8 are Flg_Preco and the filler Column2).
        If e.ColumnIndex >= 0 AndAlso DGVArtigos.Columns(e.ColumnIndex).Name = "SelectedPr" Then
        ElseIf e.ColumnIndex >= 0 AndAlso DGVArtigos.Columns(e.ColumnIndex).Name = "SelectedDet" Then
            ' CBool works on the cell text, so "True"/"False" and numeric text such as "0" or "1"
            ' both convert. A DBNull cell gives "" and CBool then throws, so this flag must never
            ' be NULL for an item shown in the grid.
            Dim IsSelectedDet As Boolean = CBool(DGVArtigos.CurrentRow.Cells("SELECTEDDET").Value.ToString())
            Dim Codigo As String = DGVArtigos.CurrentRow.Cells("CODIGO").Value
            If IsSelectedDet = True Then
                Dim MyCnnUpd = New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' The UPDATE writes the opposite of the value the grid currently shows, so two
                ' clicks on a grid that was not reloaded in between both write the same value. The
                ' CODEMPRESA condition limits the change to the current company even when another
                ' company uses the same CODIGO.
                Dim MySqlCmdUpd = New SqlCommand("UPDATE ARTIGOS SET SELECTEDDET = 0 WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo", MyCnnUpd)
                MySqlCmdUpd.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                MySqlCmdUpd.Parameters.AddWithValue("@Codigo", If(Codigo, String.Empty))
                MyCnnUpd.Open()

                MySqlCmdUpd.ExecuteNonQuery()

                MyCnnUpd.Close()
                MyCnnUpd.Dispose()

                Dim MySqlCmdDet As SqlCommand
                Dim MySqlDAdapterDet As SqlDataAdapter
                Dim MySqlCBDet As SqlCommandBuilder
                Dim MyDataSetDet As DataSet
                Dim MyDataTableDet As DataTable
                Dim Nome As String = "ARTIGOS"
                Dim StrLigTodosDet As String = ClsLigacaoSql.StrQueryLig
                Dim StrQueryDet As String
                ' A Silver LblEditados marks the all-items view. That view loads every item, while
                ' the other loads only items with at least one of ENVIAR, SELECTEDDET, FLG_PRECO
                ' or SELECTEDPR set. The same colour test picks the counter wording below, so the
                ' label colour must change together with the view.
                If LblEditados.ForeColor = Color.Silver Then
                    ' WITH (NOLOCK) reads without waiting on other transactions, so the list and
                    ' its flags can include changes that are not yet committed or that are later
                    ' rolled back.
                    StrQueryDet = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Nome & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND FAMILIA = @Familia"
                Else
                    StrQueryDet = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Nome & " WITH (NOLOCK) WHERE(Enviar = 1 Or SelectedDet = 1 Or Flg_Preco = 1 Or SelectedPr = 1) AND CODEMPRESA = @CodEmpresa AND FAMILIA = @Familia"
                End If
                Dim MyCnnRefreshDet As SqlConnection = New SqlConnection(StrLigTodosDet)
                MyCnnRefreshDet.Open()
                MySqlCmdDet = New SqlCommand(StrQueryDet, MyCnnRefreshDet)
                MySqlCmdDet.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                ' @Familia is the family chosen in DGVFamilias (TxtControloF). This SelectedDet
                ' reload filters by FAMILIA, while the SelectedPr reload below loads the whole
                ' company.
                MySqlCmdDet.Parameters.AddWithValue("@Familia", TxtControloF.Text)
                MySqlDAdapterDet = New SqlDataAdapter(MySqlCmdDet)
                MySqlCBDet = New SqlCommandBuilder(MySqlDAdapterDet)

                'ligação aos dados
                MyDataSetDet = New DataSet
                MySqlDAdapterDet.Fill(MyDataSetDet, Nome)
                MyDataTableDet = MyDataSetDet.Tables(Nome)
                ' Fill has already copied the rows into the DataSet, so the connection can close
                ' here and the grid keeps showing the data.
                MyCnnRefreshDet.Close()
                MyCnnRefreshDet.Dispose()

                DGVArtigos.DataSource = MyDataSetDet.Tables(Nome)
                ' ReadOnly stops a click on a flag cell from editing it in place. The stored value
                ' changes only through the UPDATE above, and the grid shows it after the reload.
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                ' Rows are recreated each time DataSource is set, so the 30-pixel height has to be
                ' applied again after every reload.
                For i = 0 To DGVArtigos.Rows.Count - 1
                    Dim MyRow As DataGridViewRow = DGVArtigos.Rows(i)
                    MyRow.Height = 30
                Next

                'Retirar a FocusCell 
                DGVArtigos.Focus()
                ' With no edited or selected items left, the filtered view would be empty. So this
                ' switches to the all-items view through LblTodos_Click and skips writing the
                ' counter here.
                If MdlGeral.ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                ElseIf LblEditados.ForeColor = Color.Silver Then
                    ' A worked example with 120 items in total and 5 edited: before translation,
                    ' this view shows "Total de 120 Artigos | 5 Editados/Seleccionados". The
                    ' filtered view below puts the edited count first, as "5
                    ' Editados/Seleccionados de 120 Artigos".
                    LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") _
                            & " " & MdlGeral.TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " _
                            & MdlGeral.ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                Else
                    LblContadorArt.Text = MdlGeral.ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" _
                            & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & MdlGeral.TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos")
                End If

                ' Called last, after the grid and counter are rebuilt: the list is read again as
                ' the screen shows it (its view, search and chosen family), so it is kept. The
                ' family click handler would filter on DGVFamilias' current row, the first one
                ' when no family was chosen.
                FilterDataA(TxtProcurarArtigos.Text)
            Else
                Dim MyCnnUpd = New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim MySqlCmdUpd = New SqlCommand("UPDATE ARTIGOS SET SELECTEDDET = 1 WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo", MyCnnUpd)
                MySqlCmdUpd.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                MySqlCmdUpd.Parameters.AddWithValue("@Codigo", If(Codigo, String.Empty))
                MyCnnUpd.Open()

                MySqlCmdUpd.ExecuteNonQuery()

                MyCnnUpd.Close()
                MyCnnUpd.Dispose()

                Dim MySqlCmdDet As SqlCommand
                Dim MySqlDAdapterDet As SqlDataAdapter
                Dim MySqlCBDet As SqlCommandBuilder
                Dim MyDataSetDet As DataSet
                Dim MyDataTableDet As DataTable
                Dim Nome As String = "ARTIGOS"
                Dim StrLigTodosDet As String = ClsLigacaoSql.StrQueryLig
                Dim StrQueryDet As String
                If LblEditados.ForeColor = Color.Silver Then
                    StrQueryDet = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Nome & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND FAMILIA = @Familia"
                Else
                    StrQueryDet = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Nome & " WITH (NOLOCK) WHERE(Enviar = 1 Or SelectedDet = 1 Or Flg_Preco = 1 Or SelectedPr = 1) AND CODEMPRESA = @CodEmpresa AND FAMILIA = @Familia"
                End If
                Dim MyCnnRefreshDet As SqlConnection = New SqlConnection(StrLigTodosDet)
                MyCnnRefreshDet.Open()
                MySqlCmdDet = New SqlCommand(StrQueryDet, MyCnnRefreshDet)
                MySqlCmdDet.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                MySqlCmdDet.Parameters.AddWithValue("@Familia", TxtControloF.Text)
                MySqlDAdapterDet = New SqlDataAdapter(MySqlCmdDet)
                MySqlCBDet = New SqlCommandBuilder(MySqlDAdapterDet)

                'ligação aos dados
                MyDataSetDet = New DataSet
                MySqlDAdapterDet.Fill(MyDataSetDet, Nome)
                MyDataTableDet = MyDataSetDet.Tables(Nome)
                MyCnnRefreshDet.Close()
                MyCnnRefreshDet.Dispose()

                DGVArtigos.DataSource = MyDataSetDet.Tables(Nome)
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                For i = 0 To DGVArtigos.Rows.Count - 1
                    Dim MyRow As DataGridViewRow = DGVArtigos.Rows(i)
                    MyRow.Height = 30
                Next

                'Retirar a FocusCell 
                DGVArtigos.Focus()
                If MdlGeral.ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                ElseIf LblEditados.ForeColor = Color.Silver Then
                    LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") _
                            & " " & MdlGeral.TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " _
                            & MdlGeral.ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                Else
                    LblContadorArt.Text = MdlGeral.ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" _
                            & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & MdlGeral.TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos")
                End If

                FilterDataA(TxtProcurarArtigos.Text)
            End If
        End If

        If e.ColumnIndex >= 0 AndAlso DGVArtigos.Columns(e.ColumnIndex).Name = "SelectedPr" Then
            ' This is the same toggle as SelectedDet's, applied to SELECTEDPR. The reload in this
            ' block has no FAMILIA filter, so the grid lists every item of the company that matches
            ' the current view, until FilterDataA reads the list as the screen shows it.
            Dim IsSelectedPr As Boolean = CBool(DGVArtigos.CurrentRow.Cells("SELECTEDPR").Value.ToString())
            Dim Codigo As String = DGVArtigos.CurrentRow.Cells("CODIGO").Value
            If IsSelectedPr = True Then
                Dim MyCnnUpd = New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim MySqlCmdUpd = New SqlCommand("UPDATE ARTIGOS SET SELECTEDPR = 0 WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo", MyCnnUpd)
                MySqlCmdUpd.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                MySqlCmdUpd.Parameters.AddWithValue("@Codigo", If(Codigo, String.Empty))
                MyCnnUpd.Open()

                MySqlCmdUpd.ExecuteNonQuery()

                MyCnnUpd.Close()
                MyCnnUpd.Dispose()

                Dim MySqlCmdDet As SqlCommand
                Dim MySqlDAdapterDet As SqlDataAdapter
                Dim MySqlCBDet As SqlCommandBuilder
                Dim MyDataSetDet As DataSet
                Dim MyDataTableDet As DataTable
                Dim Nome As String = "ARTIGOS"
                Dim StrLigTodosDet As String = ClsLigacaoSql.StrQueryLig
                Dim StrQueryDet As String
                If LblEditados.ForeColor = Color.Silver Then
                    StrQueryDet = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Nome & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
                Else
                    StrQueryDet = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Nome & " WITH (NOLOCK) WHERE(Enviar = 1 Or SelectedDet = 1 Or Flg_Preco = 1 Or SelectedPr = 1) AND CODEMPRESA = @CodEmpresa"
                End If
                Dim MyCnnRefreshDet As SqlConnection = New SqlConnection(StrLigTodosDet)
                MyCnnRefreshDet.Open()
                MySqlCmdDet = New SqlCommand(StrQueryDet, MyCnnRefreshDet)
                MySqlCmdDet.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                MySqlDAdapterDet = New SqlDataAdapter(MySqlCmdDet)
                MySqlCBDet = New SqlCommandBuilder(MySqlDAdapterDet)

                'ligação aos dados
                MyDataSetDet = New DataSet
                MySqlDAdapterDet.Fill(MyDataSetDet, Nome)
                MyDataTableDet = MyDataSetDet.Tables(Nome)
                MyCnnRefreshDet.Close()
                MyCnnRefreshDet.Dispose()

                DGVArtigos.DataSource = MyDataSetDet.Tables(Nome)
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                For i = 0 To DGVArtigos.Rows.Count - 1
                    Dim MyRow As DataGridViewRow = DGVArtigos.Rows(i)
                    MyRow.Height = 30
                Next

                'Retirar a FocusCell 
                DGVArtigos.Focus()
                If MdlGeral.ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                ElseIf LblEditados.ForeColor = Color.Silver Then
                    LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") _
                            & " " & MdlGeral.TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " _
                            & MdlGeral.ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                Else
                    LblContadorArt.Text = MdlGeral.ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" _
                            & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & MdlGeral.TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos")
                End If

                FilterDataA(TxtProcurarArtigos.Text)
            Else
                Dim MyCnnUpd = New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim MySqlCmdUpd = New SqlCommand("UPDATE ARTIGOS SET SELECTEDPR = 1 WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo", MyCnnUpd)
                MySqlCmdUpd.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                MySqlCmdUpd.Parameters.AddWithValue("@Codigo", If(Codigo, String.Empty))
                MyCnnUpd.Open()

                MySqlCmdUpd.ExecuteNonQuery()

                MyCnnUpd.Close()
                MyCnnUpd.Dispose()

                Dim MySqlCmdDet As SqlCommand
                Dim MySqlDAdapterDet As SqlDataAdapter
                Dim MySqlCBDet As SqlCommandBuilder
                Dim MyDataSetDet As DataSet
                Dim MyDataTableDet As DataTable
                Dim Nome As String = "ARTIGOS"
                Dim StrLigTodosDet As String = ClsLigacaoSql.StrQueryLig
                Dim StrQueryDet As String
                If LblEditados.ForeColor = Color.Silver Then
                    StrQueryDet = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Nome & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
                Else
                    StrQueryDet = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Nome & " WITH (NOLOCK) WHERE(Enviar = 1 Or SelectedDet = 1 Or Flg_Preco = 1 Or SelectedPr = 1) AND CODEMPRESA = @CodEmpresa"
                End If
                Dim MyCnnRefreshDet As SqlConnection = New SqlConnection(StrLigTodosDet)
                MyCnnRefreshDet.Open()
                MySqlCmdDet = New SqlCommand(StrQueryDet, MyCnnRefreshDet)
                MySqlCmdDet.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
                MySqlDAdapterDet = New SqlDataAdapter(MySqlCmdDet)
                MySqlCBDet = New SqlCommandBuilder(MySqlDAdapterDet)

                'ligação aos dados
                MyDataSetDet = New DataSet
                MySqlDAdapterDet.Fill(MyDataSetDet, Nome)
                MyDataTableDet = MyDataSetDet.Tables(Nome)
                MyCnnRefreshDet.Close()
                MyCnnRefreshDet.Dispose()

                DGVArtigos.DataSource = MyDataSetDet.Tables(Nome)
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                For i = 0 To DGVArtigos.Rows.Count - 1
                    Dim MyRow As DataGridViewRow = DGVArtigos.Rows(i)
                    MyRow.Height = 30
                Next

                'Retirar a FocusCell 
                DGVArtigos.Focus()
                If MdlGeral.ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                ElseIf LblEditados.ForeColor = Color.Silver Then
                    LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") _
                            & " " & MdlGeral.TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " _
                            & MdlGeral.ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                Else
                    LblContadorArt.Text = MdlGeral.ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" _
                            & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & MdlGeral.TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos")
                End If

                FilterDataA(TxtProcurarArtigos.Text)
            End If
        End If
    End Sub


    Private Sub PBEditados_Click(sender As Object, e As EventArgs) Handles PBEditados.Click
        LblTodos_Click(LblTodos, Nothing)
    End Sub
    Private Sub PBTodos_Click(sender As Object, e As EventArgs) Handles PBTodos.Click
        LblEditados_Click(LblEditados, Nothing)
    End Sub

    ''' <summary>
    ''' Hovering any panel of this screen takes the flyout sub-menu panels off PnlGlobal so they
    ''' close. Remove does nothing for a panel that is not there, so repeated hovers are harmless.
    ''' The same list appears in four hover handlers and must be kept in step.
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

End Class
