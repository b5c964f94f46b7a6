Partial Public Class FrmClientes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the customer on screen for the current company. The lookup decides the branch: no
    ''' matching row inserts and an existing row updates. Both branches then reload the grid,
    ''' refresh the count and show a translated message.
    ''' </summary>
    Private Sub PBGuardar_Click(sender As Object, e As EventArgs) Handles PBGuardar.Click
        Dim NEnviado As Integer
        Dim Tabela As String = "CLIENTES"

        ' Initial Catalog and database name the same setting, and the later one wins, so BaseDados
        ' picks the database rather than master.
        Dim conexao_com_BaseDados As New SqlClient.SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        conexao_com_BaseDados.Open()

        ' The match uses the trimmed, upper-cased code together with NEmpresa(), so the same code
        ' can exist once per company. NOLOCK lets this check read rows another session has not yet
        ' committed.
        Dim Consulta_sql As New SqlClient.SqlCommand("SELECT * FROM " & Tabela & " WITH(NOLOCK) WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa", conexao_com_BaseDados)
        Consulta_sql.Parameters.AddWithValue("@Codigo", Trim(TxtCodigo.Text).ToUpper)
        Consulta_sql.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim LerTabela As SqlClient.SqlDataReader
        LerTabela = Consulta_sql.ExecuteReader

        ' Closing the connection also ends the open reader. The connection has to be closed before
        ' it is reopened for the insert or update below.
        If LerTabela.HasRows = False Then

            'Inserir
            conexao_com_BaseDados.Close()
            Dim SQL As New SqlClient.SqlCommand("INSERT INTO " & Tabela & " (Codigo,CodEmpresa,Nome,Nome2,Morada,Localidade,CodPostal,Concelho,Profissao,Obs,Num_classe,Des_classe,Telemovel, Contribuinte,Telefone,Fax,Email,Num_cond_pag,Cond_pag,Prazo,Desconto,Linha_precos,Saldo,Plafond,Codprod1,Codprod2,Codprod3,Valor_Cartao,Desativo,CliDate,Enviar) Values (@Codigo,@CodEmpresa,@Nome,@Nome2,@Morada,@Localidade,@CodPostal,@Concelho,@Profissao,@Obs,@Num_classe,@Des_classe,@Telemovel,@Contribuinte,@Telefone,@Fax,@Email,@Num_cond_pag,@Cond_pag,@Prazo,@Desconto,@Linha_precos,@Saldo,@Plafond,@Codprod1,@Codprod2,@Codprod3,@Valor_Cartao,@Desativo,@CliDate,@Enviar)", conexao_com_BaseDados)

            ' A non-blank code is stored in the same trimmed, upper-cased form the lookup used.
            If TxtCodigo.Text.Trim <> "" Then
                SQL.Parameters.Add("@Codigo", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper
            Else
                ' A blank code gets MAXClientes() plus one, stored as text. For example, 41
                ' becomes "42".
                SQL.Parameters.Add("@Codigo", SqlDbType.VarChar).Value = (MAXClientes() + 1)
            End If
            SQL.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            SQL.Parameters.Add("@Nome", SqlDbType.VarChar).Value = TxtNome.Text
            SQL.Parameters.Add("@Nome2", SqlDbType.VarChar).Value = TxtNome2.Text
            SQL.Parameters.Add("@Morada", SqlDbType.VarChar).Value = TxtMorada.Text
            SQL.Parameters.Add("@Localidade", SqlDbType.VarChar).Value = TxtLocalidade.Text
            SQL.Parameters.Add("@CodPostal", SqlDbType.VarChar).Value = TxtCodPostal.Text
            SQL.Parameters.Add("@Concelho", SqlDbType.VarChar).Value = TxtSitio.Text
            SQL.Parameters.Add("@Profissao", SqlDbType.VarChar).Value = TxtProfissao.Text
            SQL.Parameters.Add("@Obs", SqlDbType.VarChar).Value = TxtObs.Text


            SQL.Parameters.Add("@Num_Classe", SqlDbType.VarChar).Value = TxtClassID.Text
            SQL.Parameters.Add("@Des_Classe", SqlDbType.VarChar).Value = TxtDesc1.Text

            SQL.Parameters.Add("@Telemovel", SqlDbType.VarChar).Value = TxtTlm.Text
            SQL.Parameters.Add("@Contribuinte", SqlDbType.VarChar).Value = TxtNIF.Text
            SQL.Parameters.Add("@Telefone", SqlDbType.VarChar).Value = TxtTelefone.Text
            SQL.Parameters.Add("@Fax", SqlDbType.VarChar).Value = TxtFax.Text
            SQL.Parameters.Add("@Email", SqlDbType.VarChar).Value = TxtEmail.Text

            If Trim(TxtCondPaga.Text) <> "" Then
                ' The text is converted to TinyInt only when the command runs. A non-numeric
                ' value, or one outside 0 to 255, fails at ExecuteNonQuery, after the lookup has
                ' already run.
                SQL.Parameters.Add("@Num_cond_pag", SqlDbType.TinyInt).Value = TxtCondPaga.Text
            Else
                SQL.Parameters.Add("@Num_cond_pag", SqlDbType.TinyInt).Value = 0
            End If

            SQL.Parameters.Add("@Cond_pag", SqlDbType.VarChar).Value = TxtDesc2.Text
            SQL.Parameters.Add("@Prazo", SqlDbType.VarChar).Value = TxtPrazo.Text
            ' The last character of the discount text is dropped before it is converted to
            ' Decimal, so "10%" is sent as 10; TxtDesconto_TextChanged keeps the box in that form.
            Dim NTextBoxtxt As String = TxtDesconto.Text
            If NTextBoxtxt.Length > 0 Then
                NTextBoxtxt = NTextBoxtxt.Remove(NTextBoxtxt.Length - 1)
            Else
                ' An empty discount is sent as 0.
                NTextBoxtxt = 0
            End If
            SQL.Parameters.Add("@Desconto", SqlDbType.Decimal).Value = NTextBoxtxt
            SQL.Parameters.Add("@Linha_precos", SqlDbType.VarChar).Value = TxtLPreco.Text
            If Trim(TxtSaldo.Text) <> "" Then
                ' Saldo, like Valor_cartao below, is converted from the text when the command
                ' runs. Blank is sent as 0.
                SQL.Parameters.Add("@Saldo", SqlDbType.Decimal).Value = TxtSaldo.Text
            Else
                SQL.Parameters.Add("@Saldo", SqlDbType.Decimal).Value = 0
            End If
            ' Plafond is always written as 0, and Codprod1 to Codprod3 as "1", "2" and "3",
            ' whatever the row held before. An update therefore overwrites them as well.
            SQL.Parameters.Add("@Plafond", SqlDbType.Decimal).Value = 0
            SQL.Parameters.Add("@Codprod1", SqlDbType.VarChar).Value = "1"
            SQL.Parameters.Add("@Codprod2", SqlDbType.VarChar).Value = "2"
            SQL.Parameters.Add("@Codprod3", SqlDbType.VarChar).Value = "3"
            If Trim(TxtCartao.Text) <> "" Then
                SQL.Parameters.Add("@Valor_cartao", SqlDbType.Decimal).Value = TxtCartao.Text
            Else
                SQL.Parameters.Add("@Valor_cartao", SqlDbType.Decimal).Value = 0
            End If

            ' NEnviado holds the disabled flag here, sent as text "1" or "0". In the update branch
            ' it is reused later for the send flag.
            If ChkDesativo.Checked = True Then
                NEnviado = 1
            Else
                NEnviado = 0
            End If
            SQL.Parameters.Add("@Desativo", SqlDbType.VarChar).Value = NEnviado

            If Trim(TxtData.Text) <> "" Then
                SQL.Parameters.Add("@CliDate", SqlDbType.SmallDateTime).Value = TxtData.Text
            Else
                ' With no date typed, the current time is used. SmallDateTime keeps only minutes,
                ' so the seconds are rounded away.
                SQL.Parameters.Add("@CliDate", SqlDbType.SmallDateTime).Value = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
            End If
            ' A new customer is always marked with Enviar = 1. The update branch takes this value
            ' from ChkEnviar instead.
            SQL.Parameters.Add("@Enviar", SqlDbType.Int).Value = 1

            ' Reopened here because the lookup's connection was closed above. Pooling=False in the
            ' connection string means every Open starts a new physical connection.
            Try
                conexao_com_BaseDados.Open()
                SQL.ExecuteNonQuery()
            Finally
                conexao_com_BaseDados.Close()
                conexao_com_BaseDados.Dispose()
            End Try

            Dim vCommand As SqlClient.SqlCommand
            Dim vDataAdapter As SqlClient.SqlDataAdapter
            Dim vSqlCommandBuilder As SqlClient.SqlCommandBuilder
            Dim vDatasSet As DataSet

            Dim NContador As Integer = 0

            ' The grid reload uses its own connection and the same company filter as the lookup.
            Dim vCon As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            Dim vSql As String = "SELECT * FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"

            Dim conexao_SQL As New SqlClient.SqlConnection(vCon)
            conexao_SQL.Open()

            vCommand = New SqlClient.SqlCommand(vSql, conexao_SQL)
            vCommand.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            vDataAdapter = New SqlClient.SqlDataAdapter(vCommand)
            vSqlCommandBuilder = New SqlClient.SqlCommandBuilder(vDataAdapter)
            vDatasSet = New DataSet
            vDataAdapter.Fill(vDatasSet, Tabela)

            Dim vDataTable = vDatasSet.Tables(Tabela)
            conexao_SQL.Close()
            conexao_SQL.Dispose()

            ' The DataTable was filled before the connection closed and holds its rows on its own,
            ' so binding it after Dispose works.
            DGVClientes.DataSource = vDatasSet.Tables(Tabela)
            DGVClientes.ReadOnly = True
            DGVClientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVClientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVClientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVClientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            NContador = DGVClientes.Rows.Count
            ' The label shows the grid's row count as it stands after rebinding.
            LblContador.Text = NContador

            TxtProcurar.Select()

            ' The Portuguese text is the value passed to ClsIdioma.Traducoes, so editing the
            ' wording changes what is looked up.
            MsgBox(ClsIdioma.Traducoes("Cliente inserido com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

        Else

            'Update 
            conexao_com_BaseDados.Close()
            ' Codigo and CodEmpresa are rewritten too. The row is located by @CodigoAtual, the
            ' trimmed, upper-cased code the lookup found, together with the company.
            Dim SQL As New SqlClient.SqlCommand("UPDATE " & Tabela & " SET Codigo = @Codigo, CodEmpresa = @CodEmpresa, Nome = @Nome , Nome2 = @Nome2 , Morada = @Morada, Localidade = @Localidade, CodPostal = @CodPostal , Concelho = @Concelho, Profissao = @Profissao, Obs = @Obs, Num_classe = @Num_classe, Des_classe = @Des_classe, Telemovel = @Telemovel, Contribuinte = @Contribuinte, Telefone = @Telefone, Fax = @Fax, Email = @Email, Num_cond_pag = @Num_cond_pag, Cond_pag = @Cond_pag, Prazo = @Prazo, Desconto = @Desconto, Linha_precos = @Linha_precos, Saldo = @Saldo, Plafond = @Plafond, Codprod1 = @Codprod1, Codprod2 = @Codprod2, Codprod3 = @Codprod3, Valor_Cartao = @Valor_Cartao, Desativo = @Desativo, CliDate = @CliDate, Enviar = @Enviar" &
                                                " WHERE CODIGO = @CodigoAtual AND CODEMPRESA = @CodEmpresa", conexao_com_BaseDados)
            SQL.Parameters.AddWithValue("@CodigoAtual", Trim(TxtCodigo.Text).ToUpper)

            If TxtCodigo.Text <> "" Then
                SQL.Parameters.Add("@Codigo", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper
            Else
                SQL.Parameters.Add("@Codigo", SqlDbType.VarChar).Value = (MAXClientes() + 1)
            End If
            SQL.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            SQL.Parameters.Add("@Nome", SqlDbType.VarChar).Value = TxtNome.Text
            SQL.Parameters.Add("@Nome2", SqlDbType.VarChar).Value = TxtNome2.Text
            SQL.Parameters.Add("@Morada", SqlDbType.VarChar).Value = TxtMorada.Text
            SQL.Parameters.Add("@Localidade", SqlDbType.VarChar).Value = TxtLocalidade.Text
            SQL.Parameters.Add("@CodPostal", SqlDbType.VarChar).Value = TxtCodPostal.Text
            SQL.Parameters.Add("@Concelho", SqlDbType.VarChar).Value = TxtSitio.Text
            SQL.Parameters.Add("@Profissao", SqlDbType.VarChar).Value = TxtProfissao.Text
            SQL.Parameters.Add("@Obs", SqlDbType.VarChar).Value = TxtObs.Text


            SQL.Parameters.Add("@Num_Classe", SqlDbType.VarChar).Value = TxtClassID.Text
            SQL.Parameters.Add("@Des_Classe", SqlDbType.VarChar).Value = TxtDesc1.Text

            SQL.Parameters.Add("@Telemovel", SqlDbType.VarChar).Value = TxtTlm.Text
            SQL.Parameters.Add("@Contribuinte", SqlDbType.VarChar).Value = TxtNIF.Text
            SQL.Parameters.Add("@Telefone", SqlDbType.VarChar).Value = TxtTelefone.Text
            SQL.Parameters.Add("@Fax", SqlDbType.VarChar).Value = TxtFax.Text
            SQL.Parameters.Add("@Email", SqlDbType.VarChar).Value = TxtEmail.Text

            If Trim(TxtCondPaga.Text) <> "" Then
                SQL.Parameters.Add("@Num_cond_pag", SqlDbType.TinyInt).Value = TxtCondPaga.Text
            Else
                SQL.Parameters.Add("@Num_cond_pag", SqlDbType.TinyInt).Value = 0
            End If
            SQL.Parameters.Add("@Cond_pag", SqlDbType.VarChar).Value = TxtDesc2.Text
            SQL.Parameters.Add("@Prazo", SqlDbType.VarChar).Value = TxtPrazo.Text

            Dim NTextBoxtxt As String = TxtDesconto.Text
            If NTextBoxtxt.Length > 0 Then
                NTextBoxtxt = NTextBoxtxt.Remove(NTextBoxtxt.Length - 1)
            Else
                NTextBoxtxt = 0
            End If
            SQL.Parameters.Add("@Desconto", SqlDbType.Decimal).Value = NTextBoxtxt
            SQL.Parameters.Add("@Linha_precos", SqlDbType.VarChar).Value = TxtLPreco.Text
            If Trim(TxtSaldo.Text) <> "" Then
                SQL.Parameters.Add("@Saldo", SqlDbType.Decimal).Value = TxtSaldo.Text
            Else
                SQL.Parameters.Add("@Saldo", SqlDbType.Decimal).Value = 0
            End If

            SQL.Parameters.Add("@Plafond", SqlDbType.Decimal).Value = 0
            SQL.Parameters.Add("@Codprod1", SqlDbType.VarChar).Value = "1"
            SQL.Parameters.Add("@Codprod2", SqlDbType.VarChar).Value = "2"
            SQL.Parameters.Add("@Codprod3", SqlDbType.VarChar).Value = "3"
            If Trim(TxtCartao.Text) <> "" Then
                SQL.Parameters.Add("@Valor_cartao", SqlDbType.Decimal).Value = TxtCartao.Text
            Else
                SQL.Parameters.Add("@Valor_cartao", SqlDbType.Decimal).Value = 0
            End If

            If ChkDesativo.Checked = True Then
                NEnviado = 1
            Else
                NEnviado = 0
            End If
            SQL.Parameters.Add("@Desativo", SqlDbType.VarChar).Value = NEnviado

            If Trim(TxtData.Text) <> "" Then
                SQL.Parameters.Add("@CliDate", SqlDbType.SmallDateTime).Value = TxtData.Text
            Else
                ' Same default as the insert branch, passed as a Date rather than a formatted
                ' string.
                SQL.Parameters.Add("@CliDate", SqlDbType.SmallDateTime).Value = Now
            End If
            ' Unlike the insert, the update stores whatever ChkEnviar says, so an unchecked box
            ' sends 0.
            If ChkEnviar.Checked = True Then
                NEnviado = 1
            Else
                NEnviado = 0
            End If
            SQL.Parameters.Add("@Enviar", SqlDbType.Int).Value = NEnviado

            Try
                conexao_com_BaseDados.Open()
                SQL.ExecuteNonQuery()
            Finally
                conexao_com_BaseDados.Close()
                conexao_com_BaseDados.Dispose()
            End Try


            Dim vCommand As SqlClient.SqlCommand
            Dim vDataAdapter As SqlClient.SqlDataAdapter
            Dim vSqlCommandBuilder As SqlClient.SqlCommandBuilder
            Dim vDatasSet As DataSet

            Dim NContador As Integer = 0

            Dim vCon As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            Dim vSql As String = "SELECT * FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"

            Dim conexao_SQL As New SqlClient.SqlConnection(vCon)
            conexao_SQL.Open()

            vCommand = New SqlClient.SqlCommand(vSql, conexao_SQL)
            vCommand.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            vDataAdapter = New SqlClient.SqlDataAdapter(vCommand)
            vSqlCommandBuilder = New SqlClient.SqlCommandBuilder(vDataAdapter)
            vDatasSet = New DataSet
            vDataAdapter.Fill(vDatasSet, Tabela)

            Dim vDataTable = vDatasSet.Tables(Tabela)
            conexao_SQL.Close()
            conexao_SQL.Dispose()

            DGVClientes.DataSource = vDatasSet.Tables(Tabela)
            DGVClientes.ReadOnly = True
            DGVClientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVClientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVClientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVClientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            NContador = DGVClientes.Rows.Count
            LblContador.Text = NContador

            TxtProcurar.Select()

            MsgBox(ClsIdioma.Traducoes("Cliente Alterado com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If

    End Sub

    ''' <summary>
    ''' Hovering over any area of this form closes the main window's menus. It hides its buttons and
    ''' Panel2 and detaches the four popup panels from PnlGlobal. Remove does nothing for a panel
    ''' that is not attached, and it does not dispose the panel, so the main window can add it back
    ''' later.
    ''' </summary>
    Private Sub PnlDados_MouseHover(sender As Object, e As EventArgs) Handles PnlDados.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    ''' <summary>
    ''' Same body as the other hover handlers. A new menu control in FrmPrincipal has to be hidden
    ''' in all six.
    ''' </summary>
    Private Sub DGVClientes_MouseHover(sender As Object, e As EventArgs) Handles DGVClientes.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    Private Sub PnlSuperiorBlack_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    Private Sub PnlInferiorEsq_MouseHover(sender As Object, e As EventArgs) Handles PnlInferiorEsq.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    Private Sub PnlInferiorDir_MouseHover(sender As Object, e As EventArgs) Handles PnlInferiorDir.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    ''' <summary>
    ''' Sets the labels, headers, menu items and tooltips in the chosen language (the texts FrmLogin
    ''' gave the old screen) and loads the company's customers into the grid, as its twin
    ''' FrmFornecedores_Load does.
    ''' </summary>
    Private Sub FrmClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        ClsIdioma.Traducoes("")
        LblProcurar.Text = ClsIdioma.Traducoes("Procurar")
        lblClientes.Text = ClsIdioma.Traducoes("Clientes").ToUpper
        LblCodigo.Text = ClsIdioma.Traducoes("Código")
        ChkDesativo.Text = ClsIdioma.Traducoes("Desativo")
        LblNome.Text = ClsIdioma.Traducoes("Nome")
        LblNome2.Text = ClsIdioma.Traducoes("Nome") & " 2"
        LblMorada.Text = ClsIdioma.Traducoes("Morada")
        LblLocalidade.Text = ClsIdioma.Traducoes("Localidade")
        LblCodPostal.Text = ClsIdioma.Traducoes("Cód. Postal")
        LblSitio.Text = ClsIdioma.Traducoes("Sítio")
        LblProfissao.Text = ClsIdioma.Traducoes("Profissão")
        LblTelefone.Text = ClsIdioma.Traducoes("Telefone")
        LblNif.Text = ClsIdioma.Traducoes("NIF")
        LblTelemovel.Text = ClsIdioma.Traducoes("Telemovel")
        LblObs.Text = ClsIdioma.Traducoes("Obs.")
        LblEmail.Text = ClsIdioma.Traducoes("Email")
        LblData.Text = ClsIdioma.Traducoes("Data")
        LblFax.Text = ClsIdioma.Traducoes("Fax")
        LblClassID.Text = ClsIdioma.Traducoes("Class ID")
        LblDesc1.Text = ClsIdioma.Traducoes("Desc.")
        LblCPaga.Text = ClsIdioma.Traducoes("Cond. Paga.")
        LblDesc2.Text = ClsIdioma.Traducoes("Desc.")
        LblPrazo.Text = ClsIdioma.Traducoes("Prazo")
        LblDesconto.Text = ClsIdioma.Traducoes("Desconto")
        LblLPreco.Text = ClsIdioma.Traducoes("L. Preço")
        LblSaldo.Text = ClsIdioma.Traducoes("Saldo")
        LblCartao.Text = ClsIdioma.Traducoes("Cartão")
        LblSalubridade.Text = ClsIdioma.Traducoes("Salubridade")
        ChkEnviar.Text = ClsIdioma.Traducoes("Enviar")
        DGVClientes.Columns.Item(0).HeaderText = ClsIdioma.Traducoes("Código")
        DGVClientes.Columns.Item(2).HeaderText = ClsIdioma.Traducoes("Nome")
        DGVClientes.Columns.Item(3).HeaderText = ClsIdioma.Traducoes("Enviar")
        ContextMenuStrip1.Items(0).Text = ClsIdioma.Traducoes("Selecionar todos")
        ContextMenuStrip1.Items(1).Text = ClsIdioma.Traducoes("Desselecionar todos")
        ToolTip1.SetToolTip(PBAdicionar, ClsIdioma.Traducoes("Adicionar"))
        ToolTip1.SetToolTip(PBGuardar, ClsIdioma.Traducoes("Guardar"))
        ToolTip1.SetToolTip(PBEliminar, ClsIdioma.Traducoes("Eliminar"))
        ToolTip1.SetToolTip(PBEnviar, ClsIdioma.Traducoes("Enviar"))
        ToolTip1.SetToolTip(PBReceber, ClsIdioma.Traducoes("Receber"))

        Dim Tabela As String = "CLIENTES"
        Dim vDatasSet As New DataSet
        Using conexao_SQL As New SqlClient.SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
            Dim vCommand As New SqlClient.SqlCommand("SELECT * FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", conexao_SQL)
            vCommand.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim vDataAdapter As New SqlClient.SqlDataAdapter(vCommand)
            vDataAdapter.Fill(vDatasSet, Tabela)
        End Using
        DGVClientes.DataSource = vDatasSet.Tables(Tabela)
        DGVClientes.ReadOnly = True
        DGVClientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVClientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVClientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVClientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        LblContador.Text = DGVClientes.Rows.Count
        TxtProcurar.Select()
        MonthCalendar1.MaxSelectionCount = 1
    End Sub

    ''' <summary>
    ''' Shows the entered customer in the boxes PBGuardar_Click saves from (empty boxes when the grid
    ''' is empty); a NULL column shows as an empty box.
    ''' </summary>
    Private Sub DGVClientes_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVClientes.CellEnter
        Try
            Dim Campos As New Dictionary(Of TextBox, String) From {
                {TxtCodigo, "Codigo"}, {TxtNome, "Nome"}, {TxtNome2, "Nome2"}, {TxtMorada, "Morada"}, {TxtLocalidade, "Localidade"},
                {TxtCodPostal, "CodPostal"}, {TxtSitio, "Concelho"}, {TxtProfissao, "Profissao"}, {TxtObs, "Obs"}, {TxtClassID, "Num_Classe"},
                {TxtDesc1, "Des_Classe"}, {TxtTlm, "Telemovel"}, {TxtNIF, "Contribuinte"}, {TxtTelefone, "Telefone"}, {TxtFax, "Fax"},
                {TxtEmail, "Email"}, {TxtCondPaga, "Num_cond_pag"}, {TxtDesc2, "Cond_pag"}, {TxtPrazo, "Prazo"}, {TxtDesconto, "Desconto"},
                {TxtLPreco, "Linha_precos"}, {TxtSaldo, "Saldo"}, {TxtCartao, "Valor_cartao"}, {TxtData, "CliDate"}}
            Dim Linha As DataGridViewRow = If(DGVClientes.RowCount > 0, DGVClientes.CurrentRow, Nothing)
            For Each Campo In Campos
                Campo.Key.Text = If(Linha Is Nothing, "", Linha.Cells(Campo.Value).Value & "")
            Next
            ChkDesativo.Checked = Linha IsNot Nothing AndAlso Linha.Cells("Desativo").Value.ToString = "True"
            ChkEnviar.Checked = Linha IsNot Nothing AndAlso Linha.Cells("Enviar").Value.ToString = "True"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the customer whose code is in TxtCodigo, for the current company, once the user
    ''' confirms (as FrmNutrientes' PBEliminar_Click does), then reloads the grid and the counter.
    ''' </summary>
    Private Sub PBEliminar_Click(sender As Object, e As EventArgs) Handles PBEliminar.Click
        Dim Tabela As String = "CLIENTES"
        Using conexao_com_BaseDados As New SqlClient.SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
            conexao_com_BaseDados.Open()
            Dim Consulta_sql As New SqlClient.SqlCommand("SELECT COUNT(*) FROM " & Tabela & " WITH(NOLOCK) WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa", conexao_com_BaseDados)
            Consulta_sql.Parameters.AddWithValue("@Codigo", Trim(TxtCodigo.Text))
            Consulta_sql.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            If Consulta_sql.ExecuteScalar() = 0 Then Exit Sub
            If MsgBox(ClsIdioma.Traducoes("Deseja Eliminar o Cliente ") & TxtCodigo.Text & " ?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO")) <> MsgBoxResult.Yes Then Exit Sub
            Consulta_sql.CommandText = "DELETE FROM " & Tabela & " WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa"
            Consulta_sql.ExecuteNonQuery()
        End Using
        ' The Load fills the grid and the counter again; it does not read e.
        FrmClientes_Load(Me, Nothing)
        If DGVClientes.RowCount = 0 Then PBAdicionar_Click(PBAdicionar, Nothing)
    End Sub

    ' Empties the boxes for a new customer (the date takes the calendar's day), as in FrmFornecedores.
    Private Sub PBAdicionar_Click(sender As Object, e As EventArgs) Handles PBAdicionar.Click
        For Each Caixa In {TxtCodigo, TxtNome, TxtNome2, TxtMorada, TxtLocalidade, TxtCodPostal, TxtSitio, TxtProfissao, TxtObs, TxtClassID,
                           TxtDesc1, TxtTlm, TxtNIF, TxtTelefone, TxtFax, TxtEmail, TxtCondPaga, TxtDesc2, TxtPrazo, TxtDesconto, TxtLPreco,
                           TxtSaldo, TxtCartao}
            Caixa.Text = ""
        Next
        TxtData.Text = MonthCalendar1.SelectionStart.Date.ToShortDateString
        ChkDesativo.Checked = False
        ChkEnviar.Checked = False
        TxtCodigo.Select()
    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        Me.Close()
        FrmPrincipal.PnlGlobal.Select()
    End Sub

    ' Shows the discount as a percentage, which is what PBGuardar_Click expects: it drops the last
    ' character (the "%") before saving. Same formatting as FrmFornecedores' TxtDesconto.
    Private Sub TxtDesconto_TextChanged(sender As Object, e As EventArgs) Handles TxtDesconto.TextChanged
        TxtDesconto.Text = Format(Val(TxtDesconto.Text) / 100, "#0%")
        TxtDesconto.SelectionStart = Len(TxtDesconto.Text) - 1
    End Sub

End Class
