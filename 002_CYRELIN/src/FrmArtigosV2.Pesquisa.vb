Imports System.Data.SqlClient

Partial Public Class FrmArtigosV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the main family list, searched by name or code when the search box holds real text.
    ''' </summary>
    Sub FilterDataF()
        Dim ConnectionString As String =
                ClsLigacaoSql.StrQueryLig

        'Change the select clause to filter the data

        Dim sSQL As String
        ' The translated "Pesquisar" text is the placeholder meaning no search, and an empty box
        ' also means no search. The condition uses And, so both sides are always evaluated.
        If TxtProcurarFamilias.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarFamilias.Text.Length > 0 Then

            ' NEmpresa() is concatenated into every query, so each list only shows rows of the
            ' current company.
            sSQL = "SELECT CODFAMILIA, NOMEFAMILIA " _
                   + "FROM FAMILIAS WITH (NOLOCK)" _
                   + " WHERE (NOMEFAMILIA LIKE @Procurar" _
                   + " OR CODFAMILIA LIKE @Procurar)" _
                   + " AND CODEMPRESA = " + NEmpresa()

            Dim thisConnection As New SqlConnection(ConnectionString)
            Dim thisCommand As New SqlCommand(sSQL, thisConnection)
            thisCommand.Parameters.AddWithValue("@Procurar", "%" & TxtProcurarFamilias.Text & "%")
            Dim thisAdapter As New SqlDataAdapter(thisCommand)
            Dim thisTable As New DataTable
            thisAdapter.Fill(thisTable)
            thisConnection.Close()
            thisConnection.Dispose()
            DGVFamilias.DataSource = thisTable
            DGVFamilias.ReadOnly = True
            DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            PBApagarPesquisa.Visible = True
        Else
            sSQL = "SELECT CODFAMILIA, NOMEFAMILIA " _
                   + "FROM FAMILIAS WITH (NOLOCK)" _
                   + " WHERE CODEMPRESA = " + NEmpresa()

            PBApagarPesquisa.Visible = False

            Dim thisConnection As New SqlConnection(ConnectionString)
            Dim thisCommand As New SqlCommand(sSQL, thisConnection)
            Dim thisAdapter As New SqlDataAdapter(thisCommand)
            Dim thisTable As New DataTable
            thisAdapter.Fill(thisTable)
            thisConnection.Close()
            thisConnection.Dispose()
            DGVFamilias.DataSource = thisTable
            DGVFamilias.ReadOnly = True
            DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        End If
        ' Rows are rebuilt on every DataSource assignment, so the 30 pixel height must be
        ' reapplied after each bind.
        For i = 0 To DGVFamilias.Rows.Count - 1
            Dim Row As DataGridViewRow = DGVFamilias.Rows(i)
            Row.Height = 30
        Next

    End Sub

    ''' <summary>
    ''' Fills the family pick grid DGVFamiliasEscolha, not the main family list.
    ''' </summary>
    Sub FilterDataF2(ValoraProcurar As String)

        Dim ConnectionString As String =
                ClsLigacaoSql.StrQueryLig

        'Change the select clause to filter the data

        Dim sSQL As String
        If TxtProcurarFamiliasDet.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarFamiliasDet.Text.Length > 0 Then
            sSQL = "SELECT CODFAMILIA, NOMEFAMILIA " _
                   + "FROM FAMILIAS WITH (NOLOCK)" _
                   + " WHERE (NOMEFAMILIA LIKE @Procurar" _
                   + " OR CODFAMILIA LIKE @Procurar)" _
                   + " AND CODEMPRESA = " + NEmpresa()


            PBApagarPesquisaDet.Visible = True
        Else
            sSQL = "SELECT CODFAMILIA, NOMEFAMILIA " _
                   + "FROM FAMILIAS WITH (NOLOCK)" _
                   + " WHERE CODEMPRESA = " + NEmpresa()


            PBApagarPesquisaDet.Visible = False
        End If
        Dim thisConnection As New SqlConnection(ConnectionString)
        Dim thisCommand As New SqlCommand(sSQL, thisConnection)
        ' The branch is chosen from TxtProcurarFamiliasDet.Text, while the pattern comes from
        ' ValoraProcurar. The two agree only when the caller passes that box's text.
        thisCommand.Parameters.AddWithValue("@Procurar", "%" & ValoraProcurar & "%")
        Dim thisAdapter As New SqlDataAdapter(thisCommand)
        Dim thisTable As New DataTable
        thisAdapter.Fill(thisTable)
        thisConnection.Close()
        thisConnection.Dispose()
        DGVFamiliasEscolha.DataSource = thisTable
        DGVFamiliasEscolha.ReadOnly = True
        DGVFamiliasEscolha.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFamiliasEscolha.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasEscolha.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasEscolha.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        For i = 0 To DGVFamiliasEscolha.Rows.Count - 1
            Dim Row As DataGridViewRow = DGVFamiliasEscolha.Rows(i)
            Row.Height = 30
        Next
    End Sub

    ''' <summary>
    ''' Fills the product list. The query depends on the family box, the product box, ValoraProcurar
    ''' and ChkTodas.
    ''' </summary>
    Sub FilterDataA(ValoraProcurar As String)

        Dim ConnectionString As String =
                ClsLigacaoSql.StrQueryLig

        'Change the select clause to filter the data

        Dim sSQL As String

        ' Branch order matters. This branch runs only when the family search box is truly empty,
        ' which happens once focus has cleared its placeholder. It tests the product box text, not
        ' ValoraProcurar, and searches across all families.
        If TxtProcurarArtigos.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarArtigos.Text.Length > 0 And TxtProcurarFamilias.Text = "" Then
            sSQL = "SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, FLG_PRECO " _
                 + "FROM ARTIGOS WITH(NOLOCK) " _
                 + "LEFT OUTER JOIN CodigoBarras " _
                 + "     ON Artigos.Codigo = CodigoBarras.CodigoArtigo " _
                   + "WHERE (Artigos.Codigo LIKE @Procurar " _
                   + "     OR Artigos.Designacao LIKE @Procurar " _
                   + "     OR CodigoBarras.ID    LIKE @Procurar) " _
                   + "     AND ARTIGOS.CodEmpresa = " + NEmpresa()


            PBApagarPesqArt.Visible = True
        ElseIf TxtProcurarFamilias.Text <> ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar <> ClsIdioma.Traducoes("Pesquisar") Then

            sSQL = "SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, FLG_PRECO " _
                 + "FROM ARTIGOS WITH(NOLOCK) " _
                 + "LEFT OUTER JOIN CodigoBarras " _
                 + "     ON Artigos.Codigo = CodigoBarras.CodigoArtigo " _
                   + "WHERE (Artigos.Codigo LIKE @Procurar " _
                   + "     OR Artigos.Designacao LIKE @Procurar " _
                   + "     OR CodigoBarras.ID    LIKE @Procurar) " _
                   + "     AND ARTIGOS.CodEmpresa = " + NEmpresa() _
                   + " AND FAMILIA = @Familia"


            ' When ChkTodas is checked, the family-restricted search is replaced by every product
            ' of the company, and both search texts are ignored.
            If ChkTodas.Checked = False Then
                PBApagarPesqArt.Visible = True
            Else
                sSQL = "SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO " _
                     + "FROM ARTIGOS WITH(NOLOCK)" _
                     + " WHERE CODEMPRESA = " + NEmpresa() _
                     + "ORDER BY CAST(CODIGO AS NVARCHAR)"

                PBApagarPesqArt.Visible = False
            End If

        ElseIf TxtProcurarFamilias.Text <> ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar = ClsIdioma.Traducoes("Pesquisar") Then

            ' CAST to NVARCHAR sorts codes as text, so "10" comes before "9". With no length
            ' given, SQL Server casts to 30 characters.
            sSQL = "SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO " _
                 + "FROM ARTIGOS WITH (NOLOCK)" _
                 + " WHERE FAMILIA=@Familia AND CODEMPRESA = " + NEmpresa() _
                 + " ORDER BY CAST(CODIGO AS NVARCHAR)"

            PBApagarPesqArt.Visible = False

        ElseIf TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar") And (ValoraProcurar <> ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar <> "") Then

            sSQL = "SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, FLG_PRECO " _
                 + "FROM ARTIGOS WITH(NOLOCK) " _
                 + "LEFT OUTER JOIN CodigoBarras " _
                 + "     ON Artigos.Codigo = CodigoBarras.CodigoArtigo " _
                   + "WHERE (Artigos.Codigo LIKE @Procurar " _
                   + "     OR Artigos.Designacao LIKE @Procurar " _
                   + "     OR CodigoBarras.ID    LIKE @Procurar) " _
                   + "     AND ARTIGOS.CodEmpresa = " + NEmpresa()

            PBApagarPesqArt.Visible = True

        Else


            sSQL = "SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO " _
                 + "FROM ARTIGOS WITH(NOLOCK)" _
                 + " WHERE CODEMPRESA = " + NEmpresa() _
                 + "ORDER BY CAST(CODIGO AS NVARCHAR)"

            PBApagarPesqArt.Visible = False

        End If

        Dim thisConnection As New SqlConnection(ConnectionString)
        Dim thisCommand As New SqlCommand(sSQL, thisConnection)
        ' Both parameters are always added, and queries that do not reference one of them still
        ' run with it unused. ValoraProcurar is wrapped in % so it matches anywhere, e.g. "abc"
        ' becomes "%abc%". Any % or _ typed by the user keeps its LIKE wildcard meaning.
        thisCommand.Parameters.AddWithValue("@Procurar", "%" & ValoraProcurar & "%")
        thisCommand.Parameters.AddWithValue("@Familia", TxtControloF.Text)
        Dim thisAdapter As New SqlDataAdapter(thisCommand)
        Dim thisTable As New DataTable
        thisAdapter.Fill(thisTable)
        thisConnection.Close()
        thisConnection.Dispose()
        DGVArtigos.DataSource = thisTable
        DGVArtigos.ReadOnly = True
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        For i = 0 To DGVArtigos.Rows.Count - 1
            Dim Row As DataGridViewRow = DGVArtigos.Rows(i)
            Row.Height = 30
        Next
    End Sub
    ''' <summary>
    ''' Restoring the placeholder makes the next FilterDataF call take its unfiltered branch.
    ''' Clearing the selection leaves no family highlighted.
    ''' </summary>
    Private Sub PBApagarPesquisa_Click(sender As System.Object, e As System.EventArgs) Handles PBApagarPesquisa.Click
        TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")

        DGVFamilias.ClearSelection()

        DGVFamilias.Focus()

    End Sub

    Private Sub PBApagarPesqArt_Click(sender As System.Object, e As System.EventArgs) Handles PBApagarPesqArt.Click
        TxtProcurarArtigos.Text = ClsIdioma.Traducoes("Pesquisar")

        DGVArtigos.Focus()

    End Sub

    ''' <summary>
    ''' Clearing the placeholder on focus keeps typed text from being appended to it. FilterDataA
    ''' treats the resulting empty box as a family box with no search.
    ''' </summary>
    Private Sub TxtProcurarFamilias_Enter(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.Enter
        If TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurarFamilias.Text = ""
        End If

    End Sub

    Private Sub TxtProcurarFamiliasDet_Enter(sender As Object, e As EventArgs) Handles TxtProcurarFamiliasDet.Enter
        If TxtProcurarFamiliasDet.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurarFamiliasDet.Text = ""
        End If

    End Sub

    Private Sub TxtProcurarArtigos_Enter(sender As Object, e As EventArgs) Handles TxtProcurarArtigos.Enter
        If TxtProcurarArtigos.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurarArtigos.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Switches the screen to new-product mode. It closes the pick panels, reloads every family and
    ''' product of the company without filters, blanks the edit fields and shows the editing borders
    ''' and buttons.
    ''' </summary>
    Private Sub LblNovo_Click(sender As System.Object, e As System.EventArgs) Handles LblNovo.Click
        ' ### FAMÍLIAS ###

        TxtProcurarFamiliasDet.Text = ClsIdioma.Traducoes("Pesquisar")

        PnlFamiliasEscolha.Visible = False

        PnlUnidadesEscolha.Visible = False

        PnlIVASEscolha.Visible = False


        Dim sTableNameAgenda As String
        ' The table name doubles as the DataSet table name, so Tables(sTableNameAgenda) finds the
        ' filled table.
        sTableNameAgenda = "FAMILIAS"
        Dim ConnectionStringAgenda As String = ClsLigacaoSql.StrQueryLig

        Dim queryStringAgenda As String =
            "SELECT CODFAMILIA, NOMEFAMILIA" +
            " FROM " + sTableNameAgenda + " WITH (NOLOCK)" +
            " WHERE CODEMPRESA = " + NEmpresa()


        Dim connectionAgenda As New SqlConnection(ConnectionStringAgenda)
        connectionAgenda.Open()

        Dim commandAgenda As SqlCommand
        Dim adapterAgenda As SqlDataAdapter
        Dim commandBuilderAgenda As SqlCommandBuilder
        Dim dsAgenda As DataSet
        commandAgenda = New SqlCommand(queryStringAgenda, connectionAgenda)
        adapterAgenda = New SqlDataAdapter(commandAgenda)

        commandBuilderAgenda = New SqlCommandBuilder(adapterAgenda)
        dsAgenda = New DataSet

        Try
            adapterAgenda.Fill(dsAgenda, sTableNameAgenda)
        Finally
            connectionAgenda.Close()
            connectionAgenda.Dispose()
        End Try
        Dim tableAgenda As DataTable = dsAgenda.Tables(sTableNameAgenda)
        DGVFamilias.DataSource = dsAgenda.Tables(sTableNameAgenda)
        DGVFamilias.ReadOnly = True
        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None


        For i = 0 To DGVFamilias.Rows.Count - 1
            Dim Row As DataGridViewRow = DGVFamilias.Rows(i)
            Row.Height = 30
        Next


        DGVFamilias.AllowUserToResizeRows = False

        ' ### ARTIGOS ###

        Dim sTableNameAgenda2 As String
        sTableNameAgenda2 = "ARTIGOS"
        Dim ConnectionStringAgenda2 As String = ClsLigacaoSql.StrQueryLig

        Dim queryStringAgenda2 As String =
            "SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO" +
            " FROM " + sTableNameAgenda2 + " WITH (NOLOCK)" +
            " WHERE CODEMPRESA = " + NEmpresa() +
            " ORDER BY CAST(CODIGO AS NVARCHAR)"

        Dim connectionAgenda2 As New SqlConnection(ConnectionStringAgenda2)
        connectionAgenda2.Open()

        Dim commandAgenda2 As SqlCommand
        Dim adapterAgenda2 As SqlDataAdapter
        Dim commandBuilderAgenda2 As SqlCommandBuilder
        Dim dsAgenda2 As DataSet
        commandAgenda2 = New SqlCommand(queryStringAgenda2, connectionAgenda2)
        adapterAgenda2 = New SqlDataAdapter(commandAgenda2)

        commandBuilderAgenda2 = New SqlCommandBuilder(adapterAgenda2)
        dsAgenda2 = New DataSet

        Try
            adapterAgenda2.Fill(dsAgenda2, sTableNameAgenda2)
        Finally
            connectionAgenda2.Close()
            connectionAgenda2.Dispose()
        End Try
        Dim tableAgenda2 As DataTable = dsAgenda2.Tables(sTableNameAgenda2)
        DGVArtigos.DataSource = dsAgenda2.Tables(sTableNameAgenda2)
        DGVArtigos.ReadOnly = True
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' TxtCodigo.Focus runs later in this method, so the cursor ends up in the code field, not
        ' here.
        LblTexto.Select()

        For i = 0 To DGVArtigos.Rows.Count - 1
            Dim Row As DataGridViewRow = DGVArtigos.Rows(i)
            Row.Height = 30
        Next

        DGVArtigos.AllowUserToResizeRows = False

        LblArtigoEsq.Text = ClsIdioma.Traducoes("Novo Artigo")
        ClsCores.CorFundo_VermelhoEditar(LblArtigoEsq)

        ClsCores.CorFundo_VermelhoEditar(PnlSuperiorArtigo)

        PBGravarBranco.Visible = False
        PBGravarVermelho.Visible = True

        ClsCores.CorTextos_Branco(LblNovo)
        LblNovo.BackColor = Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(36, Byte), Integer))

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorTextos_Preto(LblGravar)

        TxtCodigo.Text = ""
        TxtCodigo.Focus()
        TxtCodEAN.Text = ""
        TxtDescricao.Text = ""
        TxtDescricao2.Text = ""
        TxtFam.Text = ""
        TxtDescFamilia.Text = ""
        TxtIva.Text = ""
        TxtDescIva.Text = ""
        TxtUnidades.Text = ""
        TxtDescUnidades.Text = ""
        ' The decimals field starts with the current culture's decimal separator rather than
        ' empty.
        TxtCDecimais.Text = ClsIdioma.NumberDecimalSeparator
        TxtPreco1.Text = ""
        TxtPreco2.Text = ""
        TxtPreco3.Text = ""
        TxtPreco4.Text = ""
        ChkEnviar.Checked = False
        ChkEnviarPreco.Checked = False

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtCodEAN)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(TxtDescricao2)
        ClsCores.CorFundo_Branco(TxtFam)
        ClsCores.CorFundo_Branco(TxtIva)
        ClsCores.CorFundo_Branco(TxtUnidades)
        ClsCores.CorFundo_Branco(TxtPreco1)
        ClsCores.CorFundo_Branco(TxtPreco2)
        ClsCores.CorFundo_Branco(TxtPreco3)
        ClsCores.CorFundo_Branco(TxtPreco4)
        ClsCores.CorFundo_Branco(TxtDescFamilia)
        ClsCores.CorFundo_Branco(TxtDescIva)
        ClsCores.CorFundo_Branco(TxtDescUnidades)
        ' ### VER ARTIGOS E INSERIR MODO DE EDIÇÃO ###

        RSCodigo.Visible = False
        RSCodEan.Visible = False
        RSDescricao.Visible = False
        RSDescricao2_1.Visible = False
        RSFam.Visible = False
        RSIva.Visible = False
        RSUnidadades.Visible = False
        RSPreco1.Visible = False
        RSPreco2.Visible = False
        RSPreco3.Visible = False
        RSPreco4.Visible = False

        ' The plain set of rectangle shapes is hidden above and the "2" set shown here. Each field
        ' has one shape from each set, so both sets must be switched together.
        RSCodigo2.Visible = True
        RSCodEan2.Visible = True
        RSDescricao2.Visible = True
        RSDescricao2_2.Visible = True
        RSFam2.Visible = True
        RSIva2.Visible = True
        RSUnidades2.Visible = True
        RSPreco1_2.Visible = True
        RSPreco2_2.Visible = True
        RSPreco3_2.Visible = True
        RSPreco4_2.Visible = True


        ' The grey pictures give way to the "Ver" pictures for family, VAT and units in edit mode.
        PBFamGrey.Visible = False
        PBIVAGrey.Visible = False
        PBUnidadesGrey.Visible = False

        PBFamVer.Visible = True
        PBIVAVer.Visible = True
        PBUnidadesVer.Visible = True
        ' Delete stays disabled while a new entry is being typed.
        PBDelete.Enabled = False
        PBAllEmpresas.Visible = True

        ' No family or product stays highlighted. TxtControloF keeps its previous value, because
        ' only the "2" control fields are blanked below.
        DGVFamilias.ClearSelection()

        DGVArtigos.ClearSelection()

        TxtControloF2.Text = ""
        TxtControloFNome2.Text = ""

    End Sub


    Private Sub DGVFamilias_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellEnter

        Try

            ' With no rows, the family fields are blanked, so a later product search filters by an
            ' empty family code.
            If DGVFamilias.RowCount > 0 Then

                ' These fields carry the selected family to FilterDataA as @Familia. Cells are
                ' read by the designer column names CodFamilia and NomeFamilia. A DBNull cell
                ' cannot convert to String, and that error ends up in the message box below.
                TxtControloF.Text = DGVFamilias.CurrentRow.Cells("CodFamilia").Value
                TxtControloFNome.Text = DGVFamilias.CurrentRow.Cells("NomeFamilia").Value

                ' VSelecao2 keeps the current row index as text, e.g. row 3 becomes "3".
                Dim CColuna = DGVFamilias.CurrentCell.RowIndex
                VSelecao2 = CType(CColuna, String)
            Else
                TxtControloF.Text = ""
                TxtControloFNome.Text = ""
            End If
        Catch ex As Exception
            ' The error is only shown to the user, and the text boxes keep whatever was assigned
            ' before it.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub


End Class
