Imports System.Data.SqlClient
Imports System.IO

Partial Public Class FrmArtigos
    Inherits Form

    ''' <summary>
    ''' This runs on every cell entry, including moves between cells of the same row, so each move
    ''' reruns every query below.
    ''' </summary>
    Private Sub DGVArtigos_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVArtigos.CellEnter
        Dim Tabela As String = "ARTIGOS"
        Dim Codigo As String
        Dim Designacao As String
        Dim Designacao2 As String
        Dim Familia As String
        Dim N_Iva As String
        Dim Iva As String
        Dim N_Fornec As String
        Dim Num_Unidades As String
        Dim Unidades As String
        Dim Num_Isencao As Integer
        Dim Eventos As Boolean
        Dim Preco1 As String
        Dim Preco2 As String
        Dim Preco3 As String
        Dim Preco4 As String
        Dim NomeFornecedor As String
        Dim Margem1 As String
        Dim Margem2 As String
        Dim Margem3 As String
        Dim Margem4 As String
        Dim Custo As String
        Dim PSIVA1 As String
        Dim PSIVA2 As String
        Dim PSIVA3 As String
        Dim PSIVA4 As String
        Dim Validade1 As String
        Dim Validade2 As String
        Dim QtdIngredientes As String
        Dim QtdNutrientes As String
        Dim QtdBal As String
        Dim Tara_Fixa As String
        Dim Tara_Percentual As String
        Dim Qtd_Min As String
        Dim Qtd_Def As String
        Dim Qtd_Max As String
        Dim Etiqueta As String
        Dim Desconto As String
        Dim Lote As String
        Dim Img As String
        Dim FlgPreco As Boolean
        Dim FlgConfirmarPreco As Boolean
        Dim FlgQtd As Boolean
        Dim FlgObs As Boolean
        Dim Hstock As String
        Dim Rstock As String
        Try
            ' RowCount is zero when the grid is empty, for example after a search with no results.
            ' CurrentRow is only read on this branch.
            If DGVArtigos.RowCount > 0 Then
                ' These resets are what the form shows when the ARTIGOS query returns no row.
                Codigo = ""
                Designacao = ""
                Designacao2 = ""
                Familia = ""
                N_Iva = ""
                Iva = ""
                Num_Unidades = ""
                Unidades = ""
                Num_Isencao = 0
                Preco1 = ""
                Preco2 = ""
                Preco3 = ""
                Preco4 = ""
                Margem1 = ""
                Margem2 = ""
                Margem3 = ""
                Margem4 = ""
                N_Fornec = ""
                NomeFornecedor = ""
                Custo = ""
                PSIVA1 = ""
                PSIVA2 = ""
                PSIVA3 = ""
                PSIVA4 = ""
                Validade1 = ""
                Validade2 = ""
                QtdIngredientes = ""
                QtdNutrientes = ""
                QtdBal = ""
                Tara_Fixa = ""
                Tara_Percentual = ""
                Qtd_Min = ""
                Qtd_Def = ""
                Qtd_Max = ""
                Etiqueta = ""
                Desconto = ""
                Lote = ""
                Img = ""
                Hstock = ""
                Rstock = ""
                Dim CodBarras As String = ""
                Dim CodBarras_Desc As String = ""
                Dim CodBarras_Qtd As String = ""
                Dim CodBarras_EnviarEvento As Boolean
                Dim Familiax2 As String = ""
                Dim Taxa As String = ""
                Dim UnidadeDesc As String = ""

                ' Pooling=False makes every Open create a new physical connection, and one cell
                ' entry can open up to six. The later database= keyword overrides Initial
                ' Catalog=master, so the queries run in BaseDados.
                Using SQLConnection As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" + BaseDados)

                SQLConnection.Open()
                ' The table name is a fixed local; only the company and the code go in as
                ' parameters. WITH(NOLOCK) reads uncommitted data, so the form can show values
                ' another transaction later rolls back.
                Dim strSQL1 As String = "SELECT * FROM " + Tabela + " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo"
                Dim SqlCmd1 As SqlCommand = New SqlCommand(strSQL1, SQLConnection)
                SqlCmd1.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                ' The cell is found by the column name ClsIdioma.Traducoes returns for "Código",
                ' so the grid column must be named with that same text.
                SqlCmd1.Parameters.AddWithValue("@Codigo", DGVArtigos.CurrentRow.Cells(ClsIdioma.Traducoes("Código")).Value.ToString)
                Dim SQLDataReader1 As SqlDataReader = SqlCmd1.ExecuteReader()
                ' With no matching article, the locals keep their "" or False values and the form
                ' shows blanks. The barcode lookups then search with an empty code.
                If SQLDataReader1.HasRows Then
                    ' Only the first matching row is read; any further row with the same company
                    ' and code is ignored.
                    SQLDataReader1.Read()
                    ' Codigo is assigned with no DBNull check, so this column must always hold a
                    ' value.
                    Codigo = SQLDataReader1("Codigo")

                    If Not IsDBNull(SQLDataReader1("Designacao")) Then
                        Designacao = SQLDataReader1("Designacao")
                    Else
                        Designacao = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Designacao2")) Then
                        Designacao2 = SQLDataReader1("Designacao2")
                    Else
                        Designacao2 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Familia")) Then
                        Familia = SQLDataReader1("Familia")
                    Else
                        Familia = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("N_IVA")) Then
                        N_Iva = SQLDataReader1("N_IVA")
                    Else
                        N_Iva = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("IVA")) Then
                        Iva = SQLDataReader1("IVA")
                    Else
                        Iva = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Num_unidades")) Then
                        Num_Unidades = SQLDataReader1("Num_unidades")
                    Else
                        Num_Unidades = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Unidades")) Then
                        Unidades = SQLDataReader1("Unidades")
                    Else
                        Unidades = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Num_isencao")) Then
                        ' Num_Isencao is an Integer, so a NULL shows as "0" in TxtNIsencao.
                        Num_Isencao = SQLDataReader1("Num_isencao")
                    Else
                        Num_Isencao = 0
                    End If
                    If Not IsDBNull(SQLDataReader1("Enviar")) Then
                        Eventos = SQLDataReader1("Enviar")
                    Else
                        Eventos = False
                    End If
                    If Not IsDBNull(SQLDataReader1("Preco1")) Then
                        ' Numeric columns become text through VB conversion with the current
                        ' culture. For example, a price of 2.5 appears as "2,5" under Portuguese
                        ' settings.
                        Preco1 = SQLDataReader1("Preco1")
                    Else
                        Preco1 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Preco2")) Then
                        Preco2 = SQLDataReader1("Preco2")
                    Else
                        Preco2 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Preco3")) Then
                        Preco3 = SQLDataReader1("Preco3")
                    Else
                        Preco3 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Preco4")) Then
                        Preco4 = SQLDataReader1("Preco4")
                    Else
                        Preco4 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Margem1")) Then
                        Margem1 = SQLDataReader1("Margem1")
                    Else
                        Margem1 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Margem2")) Then
                        Margem2 = SQLDataReader1("Margem2")
                    Else
                        Margem2 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Margem3")) Then
                        Margem3 = SQLDataReader1("Margem3")
                    Else
                        Margem3 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Margem4")) Then
                        Margem4 = SQLDataReader1("Margem4")
                    Else
                        Margem4 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Flg_preco")) Then
                        FlgPreco = SQLDataReader1("Flg_preco")
                    Else
                        FlgPreco = False
                    End If
                    If Not IsDBNull(SQLDataReader1("CodFornecedor")) Then
                        N_Fornec = SQLDataReader1("CodFornecedor")
                    Else
                        ' N_Fornec is a String, so a NULL supplier shows as "0" in
                        ' TxtCodFornecedor, not as an empty box.
                        N_Fornec = 0
                    End If
                    If Not IsDBNull(SQLDataReader1("DescFornecedor")) Then
                        NomeFornecedor = SQLDataReader1("DescFornecedor")
                    Else
                        NomeFornecedor = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("PrecoCusto")) Then
                        Custo = SQLDataReader1("PrecoCusto")
                    Else
                        Custo = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("PSIVA1")) Then
                        PSIVA1 = SQLDataReader1("PSIVA1")
                    Else
                        PSIVA1 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("PSIVA2")) Then
                        PSIVA2 = SQLDataReader1("PSIVA2")
                    Else
                        PSIVA2 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("PSIVA3")) Then
                        PSIVA3 = SQLDataReader1("PSIVA3")
                    Else
                        PSIVA3 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("PSIVA4")) Then
                        PSIVA4 = SQLDataReader1("PSIVA4")
                    Else
                        PSIVA4 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("DataValidade1")) Then
                        Validade1 = SQLDataReader1("DataValidade1")
                    Else
                        Validade1 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("DataValidade2")) Then
                        Validade2 = SQLDataReader1("DataValidade2")
                    Else
                        Validade2 = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Num_ing")) Then
                        QtdIngredientes = SQLDataReader1("Num_ing")
                    Else
                        QtdIngredientes = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Num_nutr")) Then
                        QtdNutrientes = SQLDataReader1("Num_nutr")
                    Else
                        QtdNutrientes = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Num_bal")) Then
                        QtdBal = SQLDataReader1("Num_bal")
                    Else
                        QtdBal = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Tara_fixa")) Then
                        Tara_Fixa = SQLDataReader1("Tara_fixa")
                    Else
                        Tara_Fixa = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Tara_Percentual")) Then
                        Tara_Percentual = SQLDataReader1("Tara_Percentual")
                    Else
                        Tara_Percentual = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Qtd_min")) Then
                        Qtd_Min = SQLDataReader1("Qtd_min")
                    Else
                        Qtd_Min = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Qtd_def")) Then
                        Qtd_Def = SQLDataReader1("Qtd_def")
                    Else
                        Qtd_Def = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Qtd_max")) Then
                        Qtd_Max = SQLDataReader1("Qtd_max")
                    Else
                        Qtd_Max = ""
                    End If
                    ' TxtEtiqueta is saved to Num_etq (PBGuardar_Click), so that is the column it shows.
                    If Not IsDBNull(SQLDataReader1("Num_etq")) Then
                        Etiqueta = SQLDataReader1("Num_etq")
                    Else
                        Etiqueta = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Desconto")) Then
                        Desconto = SQLDataReader1("Desconto")
                    Else
                        Desconto = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Cod_Lote")) Then
                        Lote = SQLDataReader1("Cod_Lote")
                    Else
                        Lote = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("img")) Then
                        Img = SQLDataReader1("img")
                    Else
                        Img = ""
                    End If
                    If Not IsDBNull(SQLDataReader1("Confirmar_Preco")) Then
                        FlgConfirmarPreco = SQLDataReader1("Confirmar_Preco")
                    Else
                        FlgConfirmarPreco = False
                    End If
                    If Not IsDBNull(SQLDataReader1("Flg_qtd")) Then
                        FlgQtd = SQLDataReader1("Flg_qtd")
                    Else
                        FlgQtd = False
                    End If
                    If Not IsDBNull(SQLDataReader1("Flg_obs_unic")) Then
                        FlgObs = SQLDataReader1("Flg_obs_unic")
                    Else
                        FlgObs = False
                    End If
                    If Not IsDBNull(SQLDataReader1("Hist_Stock")) Then
                        Hstock = SQLDataReader1("Hist_Stock")
                    Else
                        ' Hstock is a String, so this False is stored as the text "False".
                        Hstock = False
                    End If
                    If Not IsDBNull(SQLDataReader1("Reset_Stock")) Then
                        Rstock = SQLDataReader1("Reset_Stock")
                    Else
                        Rstock = False
                    End If
                End If
                ' Closing the connection also ends the reader. Every value needed has already been
                ' copied into locals.
                SQLConnection.Close()
                End Using

                TxtCodigo.Text = Codigo
                TxtNome.Text = Designacao
                TxtNome2.Text = Designacao2
                TxtFamilia.Text = Familia
                TxtIVA.Text = N_Iva
                ' This value only lasts until the TAXAS lookup below overwrites LblValorIva.
                LblValorIva.Text = Iva
                TxtUnidade.Text = Num_Unidades
                ' This value only lasts until the UNIDADES lookup below overwrites LblUN.
                LblUN.Text = Unidades
                TxtNIsencao.Text = Num_Isencao
                TxtPreco1.Text = Preco1
                TxtPreco2.Text = Preco2
                TxtPreco3.Text = Preco3
                TxtPreco4.Text = Preco4
                LblNomeArtCodbarras.Text = Designacao
                If Eventos = True Then
                    ChkEnviar.Checked = True
                Else
                    ChkEnviar.Checked = False
                End If
                If FlgPreco = True Then
                    ChkEnviarPreco.Checked = True
                Else
                    ChkEnviarPreco.Checked = False
                End If

                TxtCodFornecedor.Text = N_Fornec
                TxtNomeFornecedor.Text = NomeFornecedor
                TxtCusto.Text = Custo
                TxtMargem1.Text = Margem1
                TxtMargem2.Text = Margem2
                TxtMargem3.Text = Margem3
                TxtMargem4.Text = Margem4
                TxtPSIVA1.Text = PSIVA1
                TxtPSIVA2.Text = PSIVA2
                TxtPSIVA3.Text = PSIVA3
                TxtPSIVA4.Text = PSIVA4
                TxtValidade1.Text = Validade1
                TxtValidade2.Text = Validade2
                TxtIngredientes.Text = QtdIngredientes
                TxtNutrientes.Text = QtdNutrientes
                TxtBalanca.Text = QtdBal
                TxtTara.Text = Tara_Fixa
                TxtTaraPercentagem.Text = Tara_Percentual
                TxtQtdmin.Text = Qtd_Min
                TxtQtdDef.Text = Qtd_Def
                TxtQtdMax.Text = Qtd_Max
                TxtEtiqueta.Text = Etiqueta
                TxtDesconto.Text = Desconto
                TxtLote.Text = Lote
                If FlgConfirmarPreco = True Then
                    ChkConfirmarPreco.Checked = True
                Else
                    ChkConfirmarPreco.Checked = False
                End If
                If FlgQtd = True Then
                    ChkConfirmarQtd.Checked = True
                Else
                    ChkConfirmarQtd.Checked = False
                End If
                If FlgObs = True Then
                    ChkUnicaObs.Checked = True
                Else
                    ChkUnicaObs.Checked = False
                End If
                ' Hstock and Rstock are strings, so this comparison converts them back to Boolean.
                ' Their text must be "True", "False" or a number.
                If Hstock = True Then
                    ChkRegistarHStock.Checked = True
                Else
                    ChkRegistarHStock.Checked = False
                End If
                If Rstock = True Then
                    ChkApagarStock.Checked = True
                Else
                    ChkApagarStock.Checked = False
                End If

                Dim TabelaCBarras As String = "CODIGOBARRAS"
                Dim strSQL As String
                Dim SQLconnectionCB As SqlConnection
                Dim SqlCommand As SqlCommand
                Dim SQLdatareader As SqlDataReader

                SQLconnectionCB = New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" + BaseDados)

                Using SQLconnectionCB
                SQLconnectionCB.Open()

                'Preenche Tabela Ativa
                strSQL = "SELECT * FROM " & TabelaCBarras & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODIGOARTIGO = @CodigoArtigo"
                SqlCommand = New SqlCommand(strSQL, SQLconnectionCB)
                SqlCommand.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                SqlCommand.Parameters.AddWithValue("@CodigoArtigo", Codigo)
                SQLdatareader = SqlCommand.ExecuteReader()
                Dim nc = 0
                ' Both branches reload the grid with the same query. When the article has no
                ' barcodes, the grid is bound to an empty table and LblTotalCodBarras shows 0.
                If SQLdatareader.HasRows Then
                    SQLdatareader.Read()
                    ' Data, Descricao, Quantidade and Enviar are read with no DBNull check, so all
                    ' four must hold values. Only the first row returned fills the text boxes, and
                    ' without ORDER BY, SQL Server does not guarantee which row that is.
                    CodBarras = SQLdatareader("Data") 'codigo de barras
                    CodBarras_Desc = SQLdatareader("Descricao")
                    CodBarras_Qtd = SQLdatareader("Quantidade")
                    CodBarras_EnviarEvento = SQLdatareader("Enviar")

                    TxtCodBarras.Text = CodBarras
                    TxtDescCodBarras.Text = CodBarras_Desc
                    TxtQtdCodBarras.Text = CodBarras_Qtd
                    If CodBarras_EnviarEvento = True Then
                        ChkEnviarCBarras.Checked = True
                    Else
                        ChkEnviarCBarras.Checked = False
                    End If

                    'Linhas DataGridView
                    Dim nr As Integer = 0

                    Dim TabelaCB As String = "CODIGOBARRAS"

                    Dim Condicao As Integer = 0

                    'String de Conexão à Base de Dados   
                    Dim StringConexao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" + BaseDados

                    'Expressão SQL
                    Dim ExpressaoSql As String = "SELECT * FROM " + TabelaCB + " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODIGOARTIGO = @CodigoArtigo"

                    'Conexão à Base de Dados
                    Using ConexaoSql As New SqlConnection(StringConexao)

                    'Abre Conexão
                    ConexaoSql.Open()

                    'Comando SQL
                    Dim DataReader As New SqlCommand(ExpressaoSql, ConexaoSql)
                    DataReader.Parameters.AddWithValue("@CodEmpresa", NEmpresa.ToString)
                    DataReader.Parameters.AddWithValue("@CodigoArtigo", Codigo)

                    'Adaptador de Dados
                    Dim Adaptador As New SqlDataAdapter(DataReader)

                    'Construtor de Comandos
                    Dim ComandoBuilder As New SqlCommandBuilder(Adaptador)

                    'DataSet a ser preenchido
                    Dim ds_CODIGOBARRAS As New DataSet

                    'Preenche DataSet com o resultado do DataReader
                    Adaptador.Fill(ds_CODIGOBARRAS, TabelaCB)

                    'Armazenando resultados na Tabela
                    Dim Result_CODIGOBARRAS As DataTable = ds_CODIGOBARRAS.Tables(TabelaCB)

                    ' Fill leaves an already open connection open, so it has to be closed here.
                    ConexaoSql.Close()
                    ConexaoSql.Dispose()

                    'Preenchendo as linhas do Grid
                    DGVCBarras.DataSource = ds_CODIGOBARRAS.Tables(TabelaCB)
                    ' These grid settings are reapplied on every load.
                    DGVCBarras.ReadOnly = True
                    DGVCBarras.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DGVCBarras.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGVCBarras.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    DGVCBarras.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                    'Total de Registos 
                    nr = DGVCBarras.Rows.Count

                    LblTotalCodBarras.Text = nr
                    End Using
                Else
                    TxtCodBarras.Text = ""
                    TxtDescCodBarras.Text = ""
                    TxtQtdCodBarras.Text = ""
                    ChkEnviarCBarras.Checked = False

                    'Linhas DataGridView
                    Dim nr As Integer = 0

                    Dim TabelaCB As String = "CODIGOBARRAS"

                    Dim Condicao As Integer = 0

                    'String de Conexão à Base de Dados   
                    Dim StringConexao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" + BaseDados

                    'Expressão SQL
                    Dim ExpressaoSql As String = "SELECT * FROM " + TabelaCB + " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODIGOARTIGO = @CodigoArtigo"

                    'Conexão à Base de Dados
                    Using ConexaoSql As New SqlConnection(StringConexao)

                    'Abre Conexão
                    ConexaoSql.Open()

                    'Comando SQL
                    Dim DataReader As New SqlCommand(ExpressaoSql, ConexaoSql)
                    DataReader.Parameters.AddWithValue("@CodEmpresa", NEmpresa.ToString)
                    DataReader.Parameters.AddWithValue("@CodigoArtigo", Codigo)

                    'Adaptador de Dados
                    Dim Adaptador As New SqlDataAdapter(DataReader)

                    'Construtor de Comandos
                    Dim ComandoBuilder As New SqlCommandBuilder(Adaptador)

                    'DataSet a ser preenchido
                    Dim ds_CODIGOBARRAS As New DataSet

                    'Preenche DataSet com o resultado do DataReader
                    Adaptador.Fill(ds_CODIGOBARRAS, TabelaCB)

                    'Armazenando resultados na Tabela
                    Dim Result_CODIGOBARRAS As DataTable = ds_CODIGOBARRAS.Tables(TabelaCB)

                    ConexaoSql.Close()
                    ConexaoSql.Dispose()

                    'Preenchendo as linhas do Grid
                    DGVCBarras.DataSource = ds_CODIGOBARRAS.Tables(TabelaCB)
                    DGVCBarras.ReadOnly = True
                    DGVCBarras.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DGVCBarras.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGVCBarras.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    DGVCBarras.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                    'Total de Registos 
                    nr = DGVCBarras.Rows.Count

                    LblTotalCodBarras.Text = nr
                    End Using
                End If
                ' The first barcode reader stays open on SQLconnectionCB until this Close. Without
                ' MARS, a connection with an open reader cannot run another command, so the grid
                ' fill above must use a connection of its own.
                SQLconnectionCB.Close()
                End Using


                'Colocar o Nome de acordo com o Código da Familia
                Dim Tabela_Familias As String = "FAMILIAS"
                Dim strSQLx2 As String
                Dim SQLconnectionx2 As SqlConnection
                Dim SqlCommandx2 As SqlCommand
                Dim SQLdatareaderx2 As SqlDataReader
                SQLconnectionx2 = New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" + BaseDados)

                Using SQLconnectionx2
                SQLconnectionx2.Open()
                strSQLx2 = "SELECT * FROM " & Tabela_Familias & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa And CODFAMILIA = @CodFamilia"
                SqlCommandx2 = New SqlCommand(strSQLx2, SQLconnectionx2)
                SqlCommandx2.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                SqlCommandx2.Parameters.AddWithValue("@CodFamilia", Familia)
                SQLdatareaderx2 = SqlCommandx2.ExecuteReader()
                If SQLdatareaderx2.HasRows Then
                    SQLdatareaderx2.Read()
                    ' NomeFamilia is read with no DBNull check. When no FAMILIAS row matches,
                    ' Familiax2 stays "" and TxtDescFamilia is cleared.
                    Familiax2 = SQLdatareaderx2("NomeFamilia")
                End If
                SQLconnectionx2.Close()
                End Using
                TxtDescFamilia.Text = Familiax2


                'Colocar a Taxa de acordo com o Código da Taxa
                Dim Tabela_Taxas As String = "TAXAS"
                Dim strSQLx3 As String
                Dim SQLconnectionx3 As SqlConnection
                Dim SqlCommandx3 As SqlCommand
                Dim SQLdatareaderx3 As SqlDataReader
                SQLconnectionx3 = New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" + BaseDados)

                Using SQLconnectionx3
                SQLconnectionx3.Open()
                strSQLx3 = "SELECT * FROM " & Tabela_Taxas & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa And NUMERO = @Numero"
                SqlCommandx3 = New SqlCommand(strSQLx3, SQLconnectionx3)
                SqlCommandx3.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                ' The rate is looked up by TxtIVA.Text, so TxtIVA must be filled from N_Iva before
                ' this runs. With no TAXAS row, LblValorIva becomes empty, replacing the IVA value
                ' read from ARTIGOS.
                SqlCommandx3.Parameters.AddWithValue("@Numero", TxtIVA.Text)
                SQLdatareaderx3 = SqlCommandx3.ExecuteReader()
                If SQLdatareaderx3.HasRows Then
                    SQLdatareaderx3.Read()
                    ' Taxa is read with no DBNull check, so the column must hold a value for any
                    ' matching row.
                    Taxa = SQLdatareaderx3("Taxa")
                End If
                SQLconnectionx3.Close()
                End Using
                LblValorIva.Text = Taxa


                'Colocar a Unidade de acordo com o Código da Unidade
                Dim Tabela_Unidades As String = "UNIDADES"
                Dim strSQLx4 As String
                Dim SQLconnectionx4 As SqlConnection
                Dim SqlCommandx4 As SqlCommand
                Dim SQLdatareaderx4 As SqlDataReader
                SQLconnectionx4 = New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" + BaseDados)

                Using SQLconnectionx4
                SQLconnectionx4.Open()
                strSQLx4 = "SELECT * FROM " & Tabela_Unidades & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa And NUMERO = @Numero"
                SqlCommandx4 = New SqlCommand(strSQLx4, SQLconnectionx4)
                SqlCommandx4.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                ' The unit is looked up by TxtUnidade.Text, which holds the Num_unidades code, not
                ' the Unidades text. With no UNIDADES row, LblUN becomes empty.
                SqlCommandx4.Parameters.AddWithValue("@Numero", TxtUnidade.Text)
                SQLdatareaderx4 = SqlCommandx4.ExecuteReader()
                If SQLdatareaderx4.HasRows Then
                    SQLdatareaderx4.Read()
                    ' Descricao is read with no DBNull check, so the column must hold a value for
                    ' any matching row.
                    UnidadeDesc = SQLdatareaderx4("Descricao")
                End If
                SQLconnectionx4.Close()
                End Using
                LblUN.Text = UnidadeDesc

                'Mostrar Imagem
                TxtImagem.Text = Img
                ' Trim makes a name of only spaces count as no picture.
                If Trim(TxtImagem.Text) <> "" Then
                    ' The folder and the file name are joined with "\"; with a single argument,
                    ' Path.Combine returns that text unchanged. For example, "D:\ETPOS" and
                    ' "a.jpg" give "D:\ETPOS\a.jpg".
                    Dim nomeFicheiro As String = Path.Combine(My.Settings.DiscoETPOS & "\" & TxtImagem.Text)
                    ' A missing picture file raises FileNotFoundException, which sets Err.Number
                    ' to 53, so the first Catch ends the handler with no message and clears
                    ' PBFoto. While a picture is shown, Image.FromFile keeps its
                    ' file locked.
                    Dim fotoAnterior As Image = PBFoto.Image
                    PBFoto.Image = Image.FromFile(nomeFicheiro)
                    If fotoAnterior IsNot Nothing Then fotoAnterior.Dispose()
                Else
                    PBFoto.Image = Nothing
                End If
            Else
                ' With no grid rows, the form is cleared without any query. This branch also
                ' blanks TxtEAN and the BtnMargem buttons, which loading never sets. DGVCBarras
                ' and LblTotalCodBarras keep their previous content.
                TxtCodigo.Text = ""
                TxtNome.Text = ""
                TxtNome2.Text = ""
                TxtEAN.Text = ""
                TxtFamilia.Text = ""
                TxtDescFamilia.Text = ""
                TxtIVA.Text = ""
                LblValorIva.Text = ""
                TxtUnidade.Text = ""
                LblUN.Text = ""
                TxtNIsencao.Text = ""
                TxtPreco1.Text = ""
                TxtPreco2.Text = ""
                TxtPreco3.Text = ""
                TxtPreco4.Text = ""
                ChkEnviar.Checked = False
                ChkEnviarPreco.Checked = False
                TxtCodFornecedor.Text = ""
                TxtNomeFornecedor.Text = ""
                TxtCusto.Text = ""
                TxtMargem1.Text = ""
                TxtMargem2.Text = ""
                TxtMargem3.Text = ""
                TxtMargem4.Text = ""
                BtnMargem1.Text = ""
                BtnMargem2.Text = ""
                BtnMargem3.Text = ""
                BtnMargem4.Text = ""
                TxtPSIVA1.Text = ""
                TxtPSIVA2.Text = ""
                TxtPSIVA3.Text = ""
                TxtPSIVA4.Text = ""
                TxtValidade1.Text = ""
                TxtValidade2.Text = ""
                TxtIngredientes.Text = ""
                TxtNutrientes.Text = ""
                TxtBalanca.Text = ""
                TxtTara.Text = ""
                TxtTaraPercentagem.Text = ""
                TxtQtdmin.Text = ""
                TxtQtdDef.Text = ""
                TxtQtdMax.Text = ""
                TxtEtiqueta.Text = ""
                TxtDesconto.Text = ""
                TxtLote.Text = ""
                TxtImagem.Text = ""
                ChkConfirmarPreco.Checked = False
                ChkConfirmarQtd.Checked = False
                ChkUnicaObs.Checked = False
                PBFoto.Image = Nothing
                ChkRegistarHStock.Checked = False
                ChkApagarStock.Checked = False

                LblNomeArtCodbarras.Text = ""
                TxtCodBarras.Text = ""
                TxtDescCodBarras.Text = ""
                TxtQtdCodBarras.Text = ""
                ChkEnviarCBarras.Checked = False
            End If
        Catch ex1 As Exception When Err.Number = 53
            PBFoto.Image = Nothing
        Catch ex As Exception
            ' Any other error only shows its message. Controls set before the failure keep their
            ' new values, and the rest still show the previous article.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub
End Class
