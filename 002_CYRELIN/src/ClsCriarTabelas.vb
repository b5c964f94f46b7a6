Imports System.Data.SqlClient

Public Class ClsCriarTabelas


    ''' <summary>
    ''' Creates every table the program uses and adds newer columns to older databases. Each
    ''' step is its own batch, guarded by IF NOT EXISTS or COL_LENGTH, so a second run changes
    ''' nothing that already exists. Editing a CREATE TABLE below has no effect on a database
    ''' where that table already exists; such a change also needs its own guarded ALTER step
    ''' like the ones at the end.
    ''' </summary>
    Public Shared Sub Criar_Tabelas()

        ' Verifica se as Tabelas existem; se as tabelas não existirem são criadas. Caso uma fique pela metade deve ser reportado.

        Dim CN As New SqlConnection(ClsLigacaoSql.StrQueryLig)

        ' The ALTER and COL_LENGTH steps at the end spell OPERADORES, CAIXAIP, SERVIDORES,
        ' FAMILIAS and FAMILIAPOSTO literally. Renaming a table through these variables does
        ' not carry over to those steps. Those uppercase names also match the mixed-case table
        ' names only under a case-insensitive collation.
        Dim NomTabArtigos As String = "Artigos"
        Dim NomTabArtigoPosto As String = "ArtigoPosto"

        ' The table is named IP; both this variable and the "Postos" comment further down
        ' refer to that table.
        Dim NomTabPrinters As String = "IP"
        Dim NomTabFamilias As String = "Familias"
        Dim NomTabFamiliaPosto As String = "FamiliaPosto"

        Dim NomTabOperadores As String = "Operadores"
        Dim NomTabClientes As String = "Clientes"
        Dim NomTabFornecedores As String = "Fornecedores"
        Dim NomTabTaxas As String = "Taxas"
        Dim NomTabModoPagamento As String = "ModosPagamento"
        Dim NomTabTipoDocumentos As String = "TiposDocumentos"
        Dim NomTabUnidades As String = "Unidades"
        Dim NomTabUtilizadores As String = "Utilizadores"
        Dim NomTabReports As String = "Reports"
        Dim NomTabReports2 As String = "Reports2"
        Dim NomTabDocumentosCab As String = "DocumentoCabecalhos"
        Dim NomTabDocumentosLinhas As String = "DocumentoLinhas"
        Dim NomTabNutrientes As String = "Nutrientes"
        Dim NomTabIngredientes As String = "Ingredientes"
        Dim NomTabVendedores As String = "Vendedores"
        Dim NomTabCaixa As String = "Caixa"
        Dim NomTabCaixaIP As String = "CaixaIP"
        Dim NomTabGeral As String = "Geral"
        Dim NomTabLicenca As String = "Licenca"
        Dim NomTabGrupos As String = "Grupos"
        Dim NomTabTarefas As String = "TiposTarefas"
        Dim NomTabEmpresas As String = "Empresas"
        Dim NomTabBarCodes As String = "CodigoBarras"
        Dim NomTabServidores As String = "Servidores"
        Dim NomTabBM5CaixaIP As String = "BM5CAIXAIP"
        Dim NomTabPerfis As String = "Perfis"
        Dim NomTabLigacaoIP As String = "LigacaoIP"
        Dim NomTabBackups As String = "Backups"

        Dim CmdCri As New SqlCommand()
        Dim StrQuerySearch As String             'String com o comando de pesquisa na Base de dados


        Try


            Dim CON As New SqlConnection(ClsLigacaoSql.StrQueryLig)

            ' Cria tabela de Artigos

            StrQuerySearch = ""

            ' USE CYRELIN appears only in this batch. Later batches do not repeat it, so the
            ' database they act on depends on the connection's database when they run, not on
            ' this line.
            StrQuerySearch = "USE CYRELIN IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabArtigos & "]')) "
            ' Costs, margins, prices, VAT and stock are nvarchar(50) in Artigos, while
            ' ArtigoPosto keeps prices as DECIMAL(19,2). Arithmetic or numeric ordering on
            ' these columns needs an explicit conversion; as text, "10" sorts before "9". The
            ' key (CodEmpresa, Codigo) lets the same article code exist once per company.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabArtigos & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Codigo nvarchar(30) NOT NULL, " &
                " Codigo2 nvarchar(30) NULL, " &
                " Designacao nvarchar(100) NULL, " &
                " Designacao2 nvarchar(100) NULL, " &
                " Familia nvarchar(50) NULL, " &
                " img nvarchar(200) NULL, " &
                " Desactivo BIT NULL, " &
                " Num_unidades Tinyint NULL, " &
                " Unidades nvarchar(50) NULL, " &
                " Ultimo_custo nvarchar(50) NULL, " &
                " Custo_medio nvarchar(50) NULL, " &
                " Margem1 nvarchar(50) NULL, " &
                " Margem2 nvarchar(50) NULL, " &
                " Margem3 nvarchar(50) NULL, " &
                " Margem4 nvarchar(50) NULL, " &
                " Preco1 nvarchar(50) NULL, " &
                " Preco2 nvarchar(50) NULL, " &
                " Preco3 nvarchar(50) NULL, " &
                " Preco4 nvarchar(50) NULL, " &
                " PSIVA1 nvarchar(50) NULL, " &
                " PSIVA2 nvarchar(50) NULL, " &
                " PSIVA3 nvarchar(50) NULL, " &
                " PSIVA4 nvarchar(50) NULL, " &
                " DataValidade1 nvarchar(10) NULL, " &
                " DataValidade2 nvarchar(10) NULL, " &
                " Desconto nvarchar(50) NULL, " &
                " N_iva Tinyint NULL, " &
                " Iva nvarchar(50) NULL, " &
                " N_iva_compra nvarchar(50) NULL, " &
                " Iva_compra nvarchar(50) NULL, " &
                " Stock_minimo nvarchar(50) NULL, " &
                " Stock nvarchar(50) NULL, " &
                " D_entrada Smalldatetime NULL, " &
                " D_saida Smalldatetime NULL, " &
                " D_alterado Smalldatetime NULL, " &
                " Baixa_stock BIT NULL, " &
                " Flg_rast BIT NULL, " &
                " Flg_mov_val BIT NULL, " &
                " Flg_obs_unic BIT NULL, " &
                " Flg_preco BIT NULL, " &
                " Flg_qtd BIT NULL, " &
                " Sel_aux BIT NULL, " &
                " Flg_alt Tinyint NULL, " &
                " Seccao Tinyint NULL, " &
                " Seccao2 Tinyint NULL, " &
                " Num_ing nvarchar(50) NULL, " &
                " Num_isencao Tinyint NULL, " &
                " Num_etq Tinyint NULL, " &
                " Qtd_etq SmallInt NULL, " &
                " Num_bal Tinyint NULL, " &
                " Num_emb Tinyint NULL, " &
                " Tara_fixa nvarchar(50) NULL, " &
                " Tara_Percentual nvarchar(50) NULL, " &
                " Desc_peso nvarchar(50) NULL, " &
                " Peso_unit nvarchar(50) NULL, " &
                " Cod_lote nvarchar(20) NULL, " &
                " Prazo Tinyint NULL, " &
                " Prazo2 Tinyint NULL, " &
                " Quant_unidad nvarchar(50) NULL, " &
                " Quant_base nvarchar(50) NULL, " &
                " Unidade_base nvarchar(30) NULL, " &
                " Qtd_min nvarchar(50) NULL, " &
                " Qtd_max nvarchar(50) NULL, " &
                " Qtd_def nvarchar(50) NULL, " &
                " Btn_fnt nvarchar(50) NULL, " &
                " Btn_plt nvarchar(50) NULL, " &
                " Btn_rgb nvarchar(50) NULL, " &
                " Num_nutr nvarchar(50) NULL, " &
                " Flg_assoc_tot BIT NULL, " &
                " Flg_menu_tot BIT NULL, " &
                " Enviar BIT NULL, " &
                " CodFornecedor nvarchar(10) NULL, " &
                " DescFornecedor nvarchar(50) NULL, " &
                " PrecoCusto nvarchar(50) NULL, " &
                " Hist_Stock BIT NULL, " &
                " Reset_Stock BIT NULL, " &
                " Confirmar_Preco BIT NULL, " &
                " SelectedDet BIT NULL, " &
                " SelectedPr BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, Codigo) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            ' Every step opens CON, runs one batch and closes it again. No transaction spans
            ' the steps, so each one is applied as soon as it runs.
            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de artigos por posto

            StrQuerySearch = ""

            ' Per-station article data, keyed by (CodEmpresa, CodArtigo, Posto), so one row
            ' per article per station and company. DECIMAL(19,2) keeps two decimals; a value
            ' of 1.005 is stored as 1.01.
            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabArtigoPosto & "]') AND type in (N'U')) "
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabArtigoPosto & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " CodArtigo nvarchar(30) NOT NULL, " &
                " Posto nvarchar(30) NOT NULL, " &
                " NomeArtigo nvarchar(50) NULL, " &
                " Enviar BIT NULL, " &
                " no_button BIT NULL, " &
                " VarPer DECIMAL(19,2) NULL, " &
                " VarFix DECIMAL(19,2) NULL, " &
                " Preco DECIMAL(19,2) NULL, " &
                " VarPer1 DECIMAL(19,2) NULL, " &
                " VarFix1 DECIMAL(19,2) NULL, " &
                " Preco1 DECIMAL(19,2) NULL, " &
                " VarPer2 DECIMAL(19,2) NULL, " &
                " VarFix2 DECIMAL(19,2) NULL, " &
                " Preco2 DECIMAL(19,2) NULL, " &
                " VarPer3 DECIMAL(19,2) NULL, " &
                " VarFix3 DECIMAL(19,2) NULL, " &
                " Preco3 DECIMAL(19,2) NULL, " &
                " ArtigoSelect BIT NULL,  " &
                " Stock DECIMAL(19,2) NULL, " &
                " AplicarStock nvarchar(30) NULL, " &
                " UltimaActStock Smalldatetime NULL, " &
                " Envia_no_button BIT NULL, " &
                " Envia_Stock BIT NULL, " &
                " Envia_Inventario BIT NULL, " &
                " Envia_Ingredientes BIT NULL, " &
                " Envia_Nutrientes BIT NULL, " &
                " Envia_Preco BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, CodArtigo, Posto ) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Postos

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabPrinters & "]') AND type in (N'U')) "
            ' Posto is tinyint here, so it holds 0 to 255. ArtigoPosto, Caixa and CaixaIP
            ' store Posto as nvarchar(30), and FamiliaPosto stores CodPosto as nvarchar(10).
            ' Comparing stations across these tables therefore needs a conversion between
            ' number and text. The key is (Posto, CodEmpresa), so station numbers repeat per
            ' company.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabPrinters & " (" &
                "Posto Tinyint NOT NULL, " &
                " CodEmpresa nvarchar(10) NOT NULL, " &
                " NomePosto nvarchar(50) NULL, " &
                " Enviar BIT NULL, " &
                " IP nvarchar(50) NULL, " &
                " Ultimo nvarchar(50) NULL, " &
                " IPSelect BIT NULL, " &
                " Versao Tinyint NULL, " &
                " AnoAtual nvarchar(10) NULL, " &
                " Localizacao nvarchar(30) NULL, " &
                " Armazem nvarchar(30) NULL, " &
                " Responsavel nvarchar(30) NULL, " &
                " Telefone nvarchar(30) NULL, " &
                " Email nvarchar(100) NULL, " &
                " PRIMARY KEY (Posto, CodEmpresa) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Familias

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabFamilias & "]') AND type in (N'U')) "
            ' Familias is keyed by (CodFamilia, CodEmpresa). The PostosSend and SendP columns
            ' are not listed here; they are added by the guarded ALTER steps at the end, so
            ' they always follow Enviar_Teclas in column order.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabFamilias & " (" &
                "CodFamilia nvarchar(30) NOT NULL, " &
                " CodEmpresa nvarchar(10) NOT NULL, " &
                " NomeFamilia nvarchar(100) NULL, " &
                " Enviar BIT NULL, " &
                " ImagemFamilia nvarchar(100) NULL, " &
                " TipoIva DECIMAL(19,2) NULL, " &
                " Departamento nvarchar(5) NULL, " &
                " FamiliaSelect BIT NULL, " &
                " No_button BIT NULL, " &
                " Descricao2 nvarchar(100) NULL, " &
                " Grupo nvarchar(5) NULL, " &
                " Tipo_produto nvarchar(5) NULL, " &
                " Categoria nvarchar(5) NULL, " &
                " Seccao nvarchar(5) NULL, " &
                " Seccao2 nvarchar(5) NULL, " &
                " Btn_fnt nvarchar(50) NULL, " &
                " Btn_plt nvarchar(50) NULL, " &
                " Btn_rgb nvarchar(50) NULL, " &
                " Blacklist nvarchar(500) NULL, " &
                " Enviar_Teclas nvarchar(200) NULL, " &
                " PRIMARY KEY (CodFamilia,CodEmpresa) ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de familias por posto

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabFamiliaPosto & "]') AND type in (N'U')) "
            ' CodFamilia is nvarchar(30), the same as in Familias. The key allows one row
            ' per company, station and family.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabFamiliaPosto & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " CodPosto nvarchar(10) NOT NULL, " &
                " CodFamilia nvarchar(30) NOT NULL, " &
                " Blacklist nvarchar(500) NULL, " &
                " NomeFamilia nvarchar(100) NULL, " &
                " Enviar BIT NULL, " &
                " PRIMARY KEY (CodEmpresa,CodPosto,CodFamilia) ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Operadores

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabOperadores & "]') AND type in (N'U')) "
            ' Operadores has no CodEmpresa, so an operator code is unique across all
            ' companies. The Perfil column is added later by ALTER, which makes it the last
            ' column.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabOperadores & " (" &
                "CodOp nvarchar(30) NOT NULL, " &
                " TipoOp tinyint NULL, " &
                " PassOP nvarchar(30) NULL, " &
                " ActivoOP tinyint NULL, " &
                " BloqDoc nvarchar(50) NULL, " &
                " BloqTabela nvarchar(50) NULL, " &
                " BloqMapa nvarchar(50) NULL, " &
                " BloqMenu nvarchar(50) NULL, " &
                " BloqBarra nvarchar(50) NULL, " &
                " Imagem Image NULL, " &
                " Idioma nvarchar(15), " &
                " PRIMARY KEY (CodOp) " &
                ") "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Clientes

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabClientes & "]') AND type in (N'U')) "
            ' Keyed by (Codigo, CodEmpresa), so customer codes repeat per company. Some names
            ' match Fornecedores with a different type: Sem_credito is text here and BIT
            ' there, and Exportado is BIT here and tinyint there. Code handling both tables
            ' cannot assume one type.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabClientes & " (" &
                "Codigo nvarchar(10) NOT NULL, " &
                " CodEmpresa nvarchar(10) NOT NULL, " &
                " Nome nvarchar(100) NULL, " &
                " Nome2 nvarchar(100) NULL, " &
                " Morada nvarchar(100) NULL, " &
                " Localidade nvarchar(100) NULL, " &
                " CodPostal nvarchar(100) NULL, " &
                " Concelho nvarchar(100) NULL, " &
                " Profissao nvarchar(100) NULL, " &
                " Obs nvarchar(100) NULL, " &
                " Num_classe nvarchar(100) NULL, " &
                " Des_classe nvarchar(100) NULL, " &
                " Telemovel nvarchar(20) NULL, " &
                " Contribuinte nvarchar(20) NULL, " &
                " Telefone nvarchar(20) NULL, " &
                " Fax nvarchar(20) NULL, " &
                " Email nvarchar(100) NULL, " &
                " Num_cond_pag tinyint NULL, " &
                " Cond_pag nvarchar(10) NULL, " &
                " Prazo nvarchar(10) NULL, " &
                " Desconto DECIMAL(19,2) NULL, " &
                " Linha_precos nvarchar(10) NULL, " &
                " Saldo DECIMAL(19,2) NULL, " &
                " Plafond DECIMAL(19,2) NULL, " &
                " Codprod1 nvarchar(10) NULL, " &
                " Codprod2 nvarchar(10) NULL, " &
                " Codprod3 nvarchar(10) NULL, " &
                " Valor_cartao DECIMAL(19,2) NULL, " &
                " Desativo BIT NULL, " &
                " Exportado BIT NULL, " &
                " Iva_caixa BIT NULL, " &
                " Flg_rec_equi BIT NULL, " &
                " Num_isencao tinyint NULL, " &
                " Flg_isencao BIT NULL, " &
                " Sel_aux BIT NULL, " &
                " Debit_limit nvarchar(20) NULL, " &
                " Sem_credito nvarchar(20) NULL, " &
                " Anonimo BIT NULL, " &
                " CliDate SmallDatetime NULL, " &
                " Enviar BIT NULL, " &
                " PRIMARY KEY (Codigo, CodEmpresa) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Fornecedores

            StrQuerySearch = ""

            StrQuerySearch = "If Not EXISTS (Select * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabFornecedores & "]') AND type in (N'U')) "
            ' Same key shape as Clientes, (Codigo, CodEmpresa). Supplier codes are at most ten
            ' characters, matching CodFornecedor in Artigos.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabFornecedores & " (" &
                "Codigo nvarchar(10) NOT NULL, " &
                " CodEmpresa nvarchar(10) NOT NULL, " &
                " Nome nvarchar(100) NULL, " &
                " Nome2 nvarchar(100) NULL, " &
                " Morada nvarchar(100) NULL, " &
                " Localidade nvarchar(100) NULL, " &
                " CodPostal nvarchar(100) NULL, " &
                " Concelho nvarchar(100) NULL, " &
                " Profissao nvarchar(100) NULL, " &
                " Obs nvarchar(100) NULL, " &
                " Telemovel nvarchar(20) NULL, " &
                " Contribuinte nvarchar(20) NULL, " &
                " Telefone nvarchar(20) NULL, " &
                " Fax nvarchar(20) NULL, " &
                " Email nvarchar(100) NULL, " &
                " Num_cond_pag tinyint NULL, " &
                " Cond_pag nvarchar(10) NULL, " &
                " Prazo nvarchar(10) NULL, " &
                " Desconto DECIMAL(19,2) NULL, " &
                " Saldo DECIMAL(19,2) NULL, " &
                " Plafond DECIMAL(19,2) NULL, " &
                " D_ini SmallDatetime NULL, " &
                " Codprod1 nvarchar(10) NULL, " &
                " Codprod2 nvarchar(10) NULL, " &
                " Codprod3 nvarchar(10) NULL, " &
                " Codpais tinyint NULL, " &
                " Valor_cartao DECIMAL(19,2) NULL, " &
                " Desativo BIT NULL, " &
                " Exportado tinyint NULL, " &
                " Iva_caixa BIT NULL, " &
                " Flg_rec_equi BIT NULL, " &
                " Num_isencao tinyint NULL, " &
                " Flg_isencao BIT NULL, " &
                " Sel_aux BIT NULL, " &
                " Sem_credito BIT NULL, " &
                " Anonimo BIT NULL, " &
                " Enviar BIT NULL, " &
                " PRIMARY KEY (Codigo, CodEmpresa) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Taxas

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabTaxas & "]') AND type in (N'U')) "
            ' The key is (Numero, Zona_fiscal) and CodEmpresa may be NULL. One tax number per
            ' fiscal zone is therefore shared by all companies; a second company cannot hold
            ' its own row for the same number and zone.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabTaxas & " (" &
                "CodEmpresa nvarchar(10) NULL, " &
                " Zona_fiscal nvarchar(10) NOT NULL, " &
                " Numero nvarchar(10) NOT NULL, " &
                " Descricao nvarchar(30) NULL, " &
                " Taxa DECIMAL(19,2) NULL, " &
                " Taxa_re DECIMAL(19,2) NULL, " &
                " Flag BIT NULL, " &
                " Enviar BIT NULL, " &
                " Selected BIT NULL, " &
                " PRIMARY KEY (Numero, Zona_fiscal) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Modo de Pagamento

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabModoPagamento & "]') AND type in (N'U')) "
            ' Keyed by (CodEmpresa, Mpay_number), with Mpay_number held as text of up to 20
            ' characters.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabModoPagamento & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Mpay_number nvarchar(20) NOT NULL, " &
                " Idioma tinyint NULL, " &
                " Descricao nvarchar(30) NULL, " &
                " Flag BIT NULL, " &
                " Cambio DECIMAL(19,2) NULL, " &
                " Perc_custo DECIMAL(19,2) NULL, " &
                " Flg_info BIT NULL, " &
                " Valor_aviso DECIMAL(19,2) NULL, " &
                " Valor_minimo DECIMAL(19,2) NULL, " &
                " Valor_maximo DECIMAL(19,2) NULL, " &
                " Selected BIT NULL, " &
                " ModoPagoSelect BIT NULL, " &
                " Type INT NULL, " &
                " PRIMARY KEY (CodEmpresa, Mpay_number) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Tipos de Documentos

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabTipoDocumentos & "]') AND type in (N'U')) "
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabTipoDocumentos & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Numero nvarchar(10) NOT NULL, " &
                " Designacao nvarchar(40) NULL, " &
                " Des_para_cco nvarchar(40) NULL, " &
                " Abvr nvarchar(10) NULL, " &
                " Doc_serie nvarchar(10) NULL, " &
                " Doc_type nvarchar(10) NULL, " &
                " Cf nvarchar(10) NULL, " &
                " Flg_cco nvarchar(10) NULL, " &
                " Movim_financ BIT NULL, " &
                " Movime_stock nvarchar(10) NULL, " &
                " Movimenta_cx nvarchar(10) NULL, " &
                " Com_cliente nvarchar(10) NULL, " &
                " Abre_gaveta BIT NULL, " &
                " Sem_iva BIT NULL, " &
                " Isento_iva BIT NULL, " &
                " Select_pagam BIT NULL, " &
                " Des_imp_base nvarchar(40) NULL, " &
                " Ficheiro nvarchar(40) NULL, " &
                " Des_perif nvarchar(40) NULL, " &
                " N_vias tinyint NULL, " &
                " Des_imp_altr nvarchar(40) NULL, " &
                " Ficheiro2 nvarchar(40) NULL, " &
                " Des_perif2 nvarchar(40) NULL, " &
                " N_vias2 tinyint NULL, " &
                " Tab_dad_docs tinyint NULL, " &
                " Logo_cab tinyint NULL, " &
                " Logo_fim tinyint NULL, " &
                " Num_etq_logo_cab tinyint NULL, " &
                " Num_etq_logo_fim tinyint NULL, " &
                " Ticket_art BIT NULL, " &
                " Num_etq_artg tinyint NULL, " &
                " Num_etq_chqs tinyint NULL, " &
                " Com_obs BIT NULL, " &
                " Imp_compls BIT NULL, " &
                " Conf_data nvarchar(10) NULL, " &
                " Extras nvarchar(10) NULL, " &
                " Pri_prc_siva BIT NULL, " &
                " Resume_imp BIT NULL, " &
                " Confirm_vias BIT NULL, " &
                " Imp_resu_iva BIT NULL, " &
                " Dados_client nvarchar(10) NULL, " &
                " Art36civa BIT NULL, " &
                " Ins_doc_ext BIT NULL, " &
                " Limite_maxim DECIMAL(19,2) NULL, " &
                " Dist_registo nvarchar(10) NULL, " &
                " Texto_extra1 nvarchar(50) NULL, " &
                " Texto_extra2 nvarchar(50) NULL, " &
                " Texto_extra3 nvarchar(50) NULL, " &
                " Texto_extra4 nvarchar(50) NULL, " &
                " Cod_barras nvarchar(50) NULL, " &
                " Blacklist nvarchar(500) NULL, " &
                " Print_preview BIT NULL, " &
                " Flags tinyint NULL, " &
                " Imp_ingred BIT NULL, " &
                " Flg_rem BIT NULL, " &
                " Idioma_id tinyint NULL, " &
                " Idioma_desc nvarchar(40) NULL, " &
                " Imp_res_unid BIT NULL, " &
                " Enviar BIT NULL, " &
                " Ativo BIT NULL, " &
                " MovFinanceiro BIT NULL, " &
                " MovStock tinyint NULL, " &
                " PRIMARY KEY (CodEmpresa, Numero) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabelas de Unidades

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabUnidades & "]') AND type in (N'U')) "
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabUnidades & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Numero nvarchar(10) NOT NULL, " &
                " Descricao nvarchar(30) NULL, " &
                " CasasDecimais tinyint NULL, " &
                " Enviar BIT NULL, " &
                " Selected BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, Numero) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabelas de Utilizadores

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabUtilizadores & "]') AND type in (N'U')) "
            ' Numero is tinyint, so each company can hold user numbers 0 to 255 only.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabUtilizadores & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Numero tinyint NOT NULL, " &
                " Nome nvarchar(100) NULL, " &
                " Password nvarchar(100) NULL, " &
                " Blacklist nvarchar(500) NULL, " &
                " Admin BIT NULL, " &
                " Mod_formacao BIT NULL, " &
                " Imagem nvarchar(200) NULL, " &
                " Niss nvarchar(20) NULL, " &
                " Desc_max DECIMAL(19,2) NULL, " &
                " Desc_max_art DECIMAL(19,2) NULL, " &
                " Obriga_ponto BIT NULL, " &
                " Marcou_ponto BIT NULL, " &
                " Aber_fech_cx BIT NULL, " &
                " Conf_caixa BIT NULL, " &
                " Abert_gaveta BIT NULL, " &
                " Abre_gaveta BIT NULL, " &
                " Nr_gaveta tinyint NULL, " &
                " Alt_precos BIT NULL, " &
                " Sem_preco BIT NULL, " &
                " Rem_artlist nvarchar(20) NULL, " &
                " No_tran_mesa BIT NULL, " &
                " No_parc_tran BIT NULL, " &
                " Fecha_contas BIT NULL, " &
                " Ins_alt_fich BIT NULL, " &
                " Acess_mapas BIT NULL, " &
                " Anul_docs BIT NULL, " &
                " Acess_d_forn BIT NULL, " &
                " No_reimp_doc BIT NULL, " &
                " Reabert_docs BIT NULL, " &
                " No_imp_cons BIT NULL, " &
                " Tckr_manual BIT NULL, " &
                " Vales_tckr nvarchar(20) NULL, " &
                " Linha_precos tinyint NULL, " &
                " Change_psw BIT NULL, " &
                " Sel_aux BIT NULL, " &
                " Enviar BIT NULL, " &
                " Selected BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, Numero) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabelas de Reports

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabReports & "]') AND type in (N'U')) "
            ' Reports has no CodEmpresa and is keyed by Alias alone, so report aliases are
            ' global. Reports2 below is likewise keyed only by CodReport.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabReports & " (" &
                "Alias nvarchar(50) NOT NULL, " &
                " Description nvarchar(200) NULL, " &
                " Path nvarchar(50) NULL, " &
                " Language nvarchar(50) NULL, " &
                " Tipo tinyint NULL, " &
                " Resumido BIT NULL, " &
                " PRIMARY KEY (Alias) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabReports2 & "]') AND type in (N'U')) "
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabReports2 & " (" &
                "CodReport nvarchar(50) NOT NULL, " &
                " NomeReport nvarchar(200) NULL, " &
                " Ficheiro nvarchar(50) NULL, " &
                " Tipo tinyint NULL, " &
                " SubTipo tinyint NULL, " &
                " PRIMARY KEY (CodReport) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabelas de Documentos

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabDocumentosCab & "]') AND type in (N'U')) "
            ' The header key is (CodDoc, CodEmpresa, TipoDoc, Posto, Terminal, AnoAtual), so
            ' the same CodDoc may repeat in another year, terminal, station or document type.
            ' TipoDoc, Posto and Terminal are tinyint, limited to 0 to 255. Document dates and
            ' times are nvarchar(10) text, not date types.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabDocumentosCab & " (" &
                "CodDoc nvarchar(30) NOT NULL, " &
                " CodEmpresa nvarchar(10) NOT NULL, " &
                " TipoDoc tinyint NOT NULL, " &
                " Posto tinyint NOT NULL, " &
                " Terminal tinyint NOT NULL, " &
                " AnoAtual nvarchar(10) NOT NULL, " &
                " Emitido tinyint NULL, " &
                " Anulado BIT NULL, " &
                " Estado nvarchar(10) NULL, " &
                " Referencia nvarchar(10) NULL, " &
                " D_doc nvarchar(10) NULL, " &
                " H_doc nvarchar(10) NULL, " &
                " D_venc nvarchar(10) NULL, " &
                " D_sys nvarchar(10) NULL, " &
                " D_lanc nvarchar(10) NULL, " &
                " Num_operador nvarchar(5) NULL, " &
                " Num_vendedor nvarchar(5) NULL, " &
                " Cnv_doc_tipo nvarchar(5) NULL, " &
                " Cnv_doc_pst nvarchar(5) NULL, " &
                " Cnv_doc_num nvarchar(5) NULL, " &
                " Cnv_doc_mov nvarchar(5) NULL, " &
                " Num_cf SmallInt NULL, " &
                " Nome_cf nvarchar(30) NULL, " &
                " Perc_desc DECIMAL(19,2) NULL, " &
                " Contribuinte nvarchar(20) NULL, " &
                " Obs nvarchar(150) NULL, " &
                " Num_pagament SmallInt NULL, " &
                " Des_pagament nvarchar(30) NULL, " &
                " Prazo SmallInt NULL, " &
                " Num_form_pag SmallInt NULL, " &
                " Des_form_pag nvarchar(30) NULL, " &
                " Com_form_pag nvarchar(30) NULL, " &
                " N_dec SmallInt NULL, " &
                " Tot_material DECIMAL(19,2) NULL, " &
                " Tot_desconto DECIMAL(19,2) NULL, " &
                " Tot_liquido DECIMAL(19,2) NULL, " &
                " Tot_iva DECIMAL(19,2) NULL, " &
                " Tot_iva_re DECIMAL(19,2) NULL, " &
                " Tot_valor DECIMAL(19,2) NULL, " &
                " Suj_valor1 DECIMAL(19,2) NULL, " &
                " Suj_valor2 DECIMAL(19,2) NULL, " &
                " Suj_valor3 DECIMAL(19,2) NULL, " &
                " Suj_valor4 DECIMAL(19,2) NULL, " &
                " Suj_taxa1 DECIMAL(19,2) NULL, " &
                " Suj_taxa2 DECIMAL(19,2) NULL, " &
                " Suj_taxa3 DECIMAL(19,2) NULL, " &
                " Suj_taxa4 DECIMAL(19,2) NULL, " &
                " Suj_iva1 DECIMAL(19,2) NULL, " &
                " Suj_iva2 DECIMAL(19,2) NULL, " &
                " Suj_iva3 DECIMAL(19,2) NULL, " &
                " Suj_iva4 DECIMAL(19,2) NULL, " &
                " Suj_taxa_re1 DECIMAL(19,2) NULL, " &
                " Suj_taxa_re2 DECIMAL(19,2) NULL, " &
                " Suj_taxa_re3 DECIMAL(19,2) NULL, " &
                " Suj_taxa_re4 DECIMAL(19,2) NULL, " &
                " Suj_iva_re1 DECIMAL(19,2) NULL, " &
                " Suj_iva_re2 DECIMAL(19,2) NULL, " &
                " Suj_iva_re3 DECIMAL(19,2) NULL, " &
                " Suj_iva_re4 DECIMAL(19,2) NULL, " &
                " Recebido2 DECIMAL(19,2) NULL, " &
                " Pago2 DECIMAL(19,2) NULL, " &
                " Pendente DECIMAL(19,2) NULL, " &
                " D_alt nvarchar(10) NULL, " &
                " H_alt nvarchar(10) NULL, " &
                " Aux1 DECIMAL(19,2) NULL, " &
                " Aux2 DECIMAL(19,2) NULL, " &
                " Flags SmallInt NULL, " &
                " Nr_parcelas tinyint NULL, " &
                " Key_bin nvarchar(500) NULL, " &
                " Key_chrs nvarchar(200) NULL, " &
                " Key_version SmallInt NULL, " &
                " Nr_cert SmallInt NULL, " &
                " At_doc_id nvarchar(100) NULL, " &
                " Ref_guia_cir nvarchar(100) NULL, " &
                " Num_doc_man SmallInt NULL, " &
                " App_version SmallInt NULL, " &
                " Nr_pes SmallInt NULL, " &
                " PRIMARY KEY (CodDoc, CodEmpresa, TipoDoc, Posto, Terminal, AnoAtual) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela das linhas dos Documentos

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabDocumentosLinhas & "]') AND type in (N'U')) "
            ' Lines repeat the header key and add ItemDoc; the type column is spelled Tipo_Doc
            ' here but TipoDoc in the header, so joins must name each one. ItemDoc is tinyint,
            ' which allows 256 line numbers per document (0 to 255).
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabDocumentosLinhas & " (" &
                "CodDoc nvarchar(30) NOT NULL, " &
                " CodEmpresa nvarchar(10) NOT NULL, " &
                " Tipo_Doc tinyint NOT NULL, " &
                " Posto tinyint NOT NULL, " &
                " ItemDoc tinyint NOT NULL, " &
                " Terminal tinyint NOT NULL, " &
                " AnoAtual nvarchar(10) NOT NULL, " &
                " Numero Int NULL, " &
                " Linha_f Int NULL, " &
                " Codigo nvarchar(50) NULL, " &
                " Designacao nvarchar(150) NULL, " &
                " Unidade nvarchar(15) NULL, " &
                " Com_iva BIT NULL, " &
                " Quantidade DECIMAL(19,2) NULL, " &
                " Preco_unit DECIMAL(19,2) NULL, " &
                " Perc_desc1 DECIMAL(19,2) NULL, " &
                " Desconto1 DECIMAL(19,2) NULL, " &
                " Perc_desc2 DECIMAL(19,2) NULL, " &
                " Desconto2 DECIMAL(19,2) NULL, " &
                " Iva DECIMAL(19,2) NULL, " &
                " Valor DECIMAL(19,2) NULL, " &
                " Ultimo_custo DECIMAL(19,2) NULL, " &
                " Custo_medio DECIMAL(19,2) NULL, " &
                " Tara DECIMAL(19,2) NULL, " &
                " Dec smallint NULL, " &
                " Opr smallint NULL, " &
                " Grupo smallint NULL, " &
                " Flags smallint NULL, " &
                " Lote smallint NULL, " &
                " Org smallint NULL, " &
                " Seccao smallint NULL, " &
                " Sem_stk BIT NULL, " &
                " Num_isencao smallint NULL, " &
                " Tp_preco smallint NULL, " &
                " Nr_parcelas smallint NULL, " &
                " Org_tipo_doc smallint NULL, " &
                " Org_posto smallint NULL, " &
                " Org_serie nvarchar(20) NULL, " &
                " Org_numero smallint NULL, " &
                " Org_data nvarchar(10) NULL, " &
                " Checksum nvarchar(50) NULL, " &
                " PRIMARY KEY (CodDoc, CodEmpresa, Tipo_Doc, Posto, ItemDoc, Terminal, AnoAtual) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Nutrientes

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabNutrientes & "]') AND type in (N'U')) "
            ' Nutrientes has twenty slots per series: Txt0 to Txt19, Val_a0 to Val_a19 and
            ' Val_b0 to Val_b19.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabNutrientes & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Numero INT NOT NULL, " &
                " Designacao nvarchar(50) NULL, " &
                " Designacao2 nvarchar(50) NULL, " &
                " Mod_a nvarchar(50) NULL, " &
                " Mod_b nvarchar(50) NULL, " &
                " Txt0 nvarchar(50) NULL, " &
                " Txt1 nvarchar(50) NULL, " &
                " Txt2 nvarchar(50) NULL, " &
                " Txt3 nvarchar(50) NULL, " &
                " Txt4 nvarchar(50) NULL, " &
                " Txt5 nvarchar(50) NULL, " &
                " Txt6 nvarchar(50) NULL, " &
                " Txt7 nvarchar(50) NULL, " &
                " Txt8 nvarchar(50) NULL, " &
                " Txt9 nvarchar(50) NULL, " &
                " Txt10 nvarchar(50) NULL, " &
                " Txt11 nvarchar(50) NULL, " &
                " Txt12 nvarchar(50) NULL, " &
                " Txt13 nvarchar(50) NULL, " &
                " Txt14 nvarchar(50) NULL, " &
                " Txt15 nvarchar(50) NULL, " &
                " Txt16 nvarchar(50) NULL, " &
                " Txt17 nvarchar(50) NULL, " &
                " Txt18 nvarchar(50) NULL, " &
                " Txt19 nvarchar(50) NULL, " &
                " Val_a0 nvarchar(50) NULL, " &
                " Val_a1 nvarchar(50) NULL, " &
                " Val_a2 nvarchar(50) NULL, " &
                " Val_a3 nvarchar(50) NULL, " &
                " Val_a4 nvarchar(50) NULL, " &
                " Val_a5 nvarchar(50) NULL, " &
                " Val_a6 nvarchar(50) NULL, " &
                " Val_a7 nvarchar(50) NULL, " &
                " Val_a8 nvarchar(50) NULL, " &
                " Val_a9 nvarchar(50) NULL, " &
                " Val_a10 nvarchar(50) NULL, " &
                " Val_a11 nvarchar(50) NULL, " &
                " Val_a12 nvarchar(50) NULL, " &
                " Val_a13 nvarchar(50) NULL, " &
                " Val_a14 nvarchar(50) NULL, " &
                " Val_a15 nvarchar(50) NULL, " &
                " Val_a16 nvarchar(50) NULL, " &
                " Val_a17 nvarchar(50) NULL, " &
                " Val_a18 nvarchar(50) NULL, " &
                " Val_a19 nvarchar(50) NULL, " &
                " Val_b0 nvarchar(50) NULL, " &
                " Val_b1 nvarchar(50) NULL, " &
                " Val_b2 nvarchar(50) NULL, " &
                " Val_b3 nvarchar(50) NULL, " &
                " Val_b4 nvarchar(50) NULL, " &
                " Val_b5 nvarchar(50) NULL, " &
                " Val_b6 nvarchar(50) NULL, " &
                " Val_b7 nvarchar(50) NULL, " &
                " Val_b8 nvarchar(50) NULL, " &
                " Val_b9 nvarchar(50) NULL, " &
                " Val_b10 nvarchar(50) NULL, " &
                " Val_b11 nvarchar(50) NULL, " &
                " Val_b12 nvarchar(50) NULL, " &
                " Val_b13 nvarchar(50) NULL, " &
                " Val_b14 nvarchar(50) NULL, " &
                " Val_b15 nvarchar(50) NULL, " &
                " Val_b16 nvarchar(50) NULL, " &
                " Val_b17 nvarchar(50) NULL, " &
                " Val_b18 nvarchar(50) NULL, " &
                " Val_b19 nvarchar(50) NULL, " &
                " Enviar BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, Numero) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Ingredientes

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabIngredientes & "]') AND type in (N'U')) "
            ' Ingredientes has forty text slots, numbered from Txt1 to Txt40.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabIngredientes & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Numero INT NOT NULL, " &
                " Designacao nvarchar(50) NULL, " &
                " Imp_no_doc BIT NULL, " &
                " Txt1 nvarchar(50) NULL, " &
                " Txt2 nvarchar(50) NULL, " &
                " Txt3 nvarchar(50) NULL, " &
                " Txt4 nvarchar(50) NULL, " &
                " Txt5 nvarchar(50) NULL, " &
                " Txt6 nvarchar(50) NULL, " &
                " Txt7 nvarchar(50) NULL, " &
                " Txt8 nvarchar(50) NULL, " &
                " Txt9 nvarchar(50) NULL, " &
                " Txt10 nvarchar(50) NULL, " &
                " Txt11 nvarchar(50) NULL, " &
                " Txt12 nvarchar(50) NULL, " &
                " Txt13 nvarchar(50) NULL, " &
                " Txt14 nvarchar(50) NULL, " &
                " Txt15 nvarchar(50) NULL, " &
                " Txt16 nvarchar(50) NULL, " &
                " Txt17 nvarchar(50) NULL, " &
                " Txt18 nvarchar(50) NULL, " &
                " Txt19 nvarchar(50) NULL, " &
                " Txt20 nvarchar(50) NULL, " &
                " Txt21 nvarchar(50) NULL, " &
                " Txt22 nvarchar(50) NULL, " &
                " Txt23 nvarchar(50) NULL, " &
                " Txt24 nvarchar(50) NULL, " &
                " Txt25 nvarchar(50) NULL, " &
                " Txt26 nvarchar(50) NULL, " &
                " Txt27 nvarchar(50) NULL, " &
                " Txt28 nvarchar(50) NULL, " &
                " Txt29 nvarchar(50) NULL, " &
                " Txt30 nvarchar(50) NULL, " &
                " Txt31 nvarchar(50) NULL, " &
                " Txt32 nvarchar(50) NULL, " &
                " Txt33 nvarchar(50) NULL, " &
                " Txt34 nvarchar(50) NULL, " &
                " Txt35 nvarchar(50) NULL, " &
                " Txt36 nvarchar(50) NULL, " &
                " Txt37 nvarchar(50) NULL, " &
                " Txt38 nvarchar(50) NULL, " &
                " Txt39 nvarchar(50) NULL, " &
                " Txt40 nvarchar(50) NULL, " &
                " Enviar BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, Numero) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Vendedores

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabVendedores & "]') AND type in (N'U')) "
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabVendedores & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Numero SmallInt NOT NULL, " &
                " Nome nvarchar(50) NULL, " &
                " Telefone INT NULL, " &
                " Email nvarchar(150) NULL, " &
                " Obs nvarchar(150) NULL, " &
                " Niss nvarchar(30) NULL, " &
                " Com_vend DECIMAL(19,2) NULL, " &
                " Com_rec DECIMAL(19,2) NULL, " &
                " Blacklist nvarchar(500) NULL, " &
                " Tipo_doc Tinyint NULL, " &
                " Sel_aux BIT NULL, " &
                " Turno nvarchar(30) NULL, " &
                " Enviar BIT NULL, " &
                " Selected BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, Numero) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Caixa

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabCaixa & "]') AND type in (N'U')) "
            ' The key spans seven columns, so two rows may differ in a single key column only,
            ' such as Cash_mpay or Doc_number. Doc_number is NOT NULL and must be given on
            ' every row.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabCaixa & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Posto nvarchar(30) NOT NULL, " &
                " Cash_date SmallDateTime NOT NULL, " &
                " Cash_counter INT NOT NULL, " &
                " Cash_ID nvarchar(30) NOT NULL, " &
                " Cash_mpay INT NOT NULL, " &
                " Cash_user INT NULL, " &
                " Cash_event INT NULL, " &
                " Cash_value DECIMAL(19,2) NULL, " &
                " Doc_log INT NULL, " &
                " Doc_type INT NULL, " &
                " Doc_number INT NOT NULL, " &
                " Cash_obs nvarchar(30) NULL, " &
                " ID INT NULL, " &
                " Cash_time SMALLDATETIME NULL, " &
                " Doc_mov nvarchar(30) NULL, " &
                " TM nvarchar(30) NULL, " &
                " Desc_info nvarchar(30) NULL, " &
                " Valor DECIMAL(19,2) NULL, " &
                " PRIMARY KEY (CodEmpresa, Posto, Cash_date, Cash_counter, Cash_ID, Cash_mpay, Doc_number) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Caixa IP

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabCaixaIP & "]') AND type in (N'U')) "
            ' Keyed by (CodEmpresa, Posto, Cash_ID). ServidorPOS and TipoServidorPOS are
            ' appended later by the guarded ALTER steps.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabCaixaIP & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Posto nvarchar(30) NOT NULL, " &
                " Cash_ID nvarchar(30) NOT NULL, " &
                " Cash_IP nvarchar(30) NULL, " &
                " Cash_Desc nvarchar(30) NULL, " &
                " Servidor nvarchar(50) NULL, " &
                " TipoServidor BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, Posto, Cash_ID) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela Geral

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabGeral & "]') AND type in (N'U')) "
            ' Geral is keyed on ID alone with a nullable CodEmpresa, so each ID exists once
            ' for the whole database, not once per company.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabGeral & " (" &
                "CodEmpresa nvarchar(10) NULL, " &
                " ID SMALLINT NOT NULL, " &
                " TempoCiclo SMALLINT NULL, " &
                " CaminhoMapas nvarchar(200) NULL, " &
                " FicheiroExporta nvarchar(200) NULL, " &
                " NRegs SMALLINT NULL, " &
                " FixVar BIT NULL, " &
                " FixVar1 BIT NULL, " &
                " FixVar2 BIT NULL, " &
                " FixVar3 BIT NULL, " &
                " AbrirAuto BIT NULL, " &
                " Sincronizar BIT NULL, " &
                " PermitirLog BIT NULL, " &
                " Pausa nvarchar(20) NULL, " &
                " DesactivaTarefas Tinyint NULL, " &
                " PromoExpandido BIT NULL, " &
                " AtivaLogin BIT NULL, " &
                " DefaultUser nvarchar(20) NULL, " &
                " LastUser nvarchar(20) NULL, " &
                " AtivaMargemCompra BIT NULL, " &
                " AtivaMargemVenda BIT NULL, " &
                " Visivel BIT NULL, " &
                " PRIMARY KEY (ID) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()


            ' Tabela da Licença

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabLicenca & "]') AND type in (N'U')) "
            ' Licenca has no primary key, so nothing here prevents several rows with the same
            ' ID.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabLicenca & " (" &
                "ID Tinyint NULL, " &
                " LicAtiva NVarchar(100) NULL, " &
                " LicData NVarchar(10) NULL, " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Grupos

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabGrupos & "]') AND type in (N'U')) "
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabGrupos & " (" &
                "CodEmpresa nvarchar(10) NOT NULL, " &
                " Numero NVarchar(30) NOT NULL, " &
                " Descricao NVarchar(30) NULL, " &
                " Enviar BIT NULL, " &
                " Selected BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, Numero) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            'Cria tabela Tipo tarefas

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabTarefas & "]') AND type in (N'U')) "
            ' Task types carry no CodEmpresa; CodTipoTarefa is unique across the whole
            ' database.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabTarefas & " (" &
                "CodTipoTarefa nVarchar(10) NOT NULL, " &
                " Ordem nVarchar(10) NULL, " &
                " Ativo BIT NULL, " &
                " DescTarefa1 nVarchar(100), " &
                " DescTarefa2 nVarchar(100), " &
                " DescTarefa3 nVarchar(100), " &
                " DescTarefa4 nVarchar(100), " &
                " SemPostos BIT NULL, " &
                " PRIMARY KEY (CodTipoTarefa) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            'Cabeçalho de Empresas

            StrQuerySearch = ""

            ' This check reads sysobjects by name and xtype 'U' instead of OBJECT_ID on dbo. A
            ' user table named Empresas in any schema therefore counts as existing.
            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sysobjects WHERE name = '" & NomTabEmpresas & "' AND xtype = 'U') "
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabEmpresas & " (" &
                "CodEmpresa nVarchar(10) NOT NULL, " &
                " NomeEmpresa nVarchar(50) NULL, " &
                " DataCriacao SMALLDATETIME NULL, " &
                " DataAlteracao SMALLDATETIME NULL, " &
                " EnviarDicionario BIT NULL, " &
                " EnviarCabecalho BIT NULL, " &
                " EnviarArtigo BIT NULL, " &
                " EnviarEtiqueta BIT NULL, " &
                " EnviarCarne BIT NULL, " &
                " EnviarCabCarne BIT NULL, " &
                " NCD nVarchar(10) NULL, " &
                " BM5 BIT NULL, " &
                " AnoAtual nvarchar(10) NULL, " &
                " FixVar BIT NULL, " &
                " FixVar1 BIT NULL, " &
                " FixVar2 BIT NULL, " &
                " FixVar3 BIT NULL, " &
                " NCDPreco nVarchar(10) NULL, " &
                " TamCodArtigo nVarchar(40) NULL, " &
                " TamCodFamilia nVarchar(40) NULL, " &
                " EmpresaAtual BIT NULL, " &
                " NTerminais INT NULL, " &
                " IPS_Terminais nVarchar(max) NULL, " &
                " ResponsavelLoja nVarchar(25) NULL, " &
                " ContatoResponsavel nVarchar(20) NULL, " &
                " Email nvarchar(100) NULL, " &
                " Localizacao nvarchar(20) NULL, " &
                " PRIMARY KEY (CodEmpresa) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()


            ' Aqui insere a empresa DEMO caso não exista 

            Dim DataHoraAtual As String = Date.Now.ToString("yyyyMMdd HH:mm:ss", CultureInfo.InvariantCulture)
            ' This is a second, separate read of the clock. After minute rounding in
            ' SMALLDATETIME it normally equals DataHoraAtual, but two reads that fall on
            ' either side of a rounding boundary store different creation and change times.
            Dim DataHoraInsert As String = Date.Now.ToString("yyyyMMdd HH:mm:ss", CultureInfo.InvariantCulture)
            ' Year(Now) returns an Integer. Here it is held as its four-digit text, which is
            ' what the nvarchar(10) AnoAtual column of the demo company receives.
            Dim AnoActual As String = Year(Now)


            ' The check looks only for CodEmpresa 99, so the demo company is inserted once and
            ' never refreshed. Later edits to that row survive every rerun.
            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM " & NomTabEmpresas & " WHERE CODEMPRESA = '99') "
            ' Positional insert of 27 values in the column order of the Empresas CREATE TABLE.
            ' '99' is CodEmpresa, 'DEMO' is NomeEmpresa, and the two timestamps fill
            ' DataCriacao and DataAlteracao. A column added to Empresas must be added here in
            ' the same place, or this insert fails whenever company 99 is missing.
            ' SMALLDATETIME keeps whole minutes only, so the seconds in the timestamp strings
            ' are rounded away.
            StrQuerySearch = StrQuerySearch & "begin 
                             insert into " & NomTabEmpresas & " values ('99','DEMO','" & DataHoraAtual & "','" & DataHoraInsert & "',1,1,1,1,1,1,1,1,'" & AnoActual & "',1,1,1,1,'2','5','2',1,0,'','','','','')
                        End"

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela do cod de barras

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabBarCodes & "]') AND type in (N'U')) "
            ' Several barcodes per article are allowed; each is told apart by ID within
            ' (CodEmpresa, CodigoArtigo).
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabBarCodes & " (" &
                "CodEmpresa nVarchar(10) NOT NULL, " &
                " CodigoArtigo nVarchar(50) NOT NULL, " &
                " ID nVarchar(30) NOT NULL, " &
                " Data nVarchar(30) NULL, " &
                " Descricao nVarchar(30) NULL, " &
                " Quantidade nVarchar(10) NULL, " &
                " Enviar BIT NULL, " &
                " Selected BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, CodigoArtigo, ID) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Servidores

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabServidores & "]') AND type in (N'U')) "
            ' Servidores has no key and every column is nullable, so duplicate rows are
            ' possible. ServidorPOS, TipoServidorPOS and ID are appended in that order by the
            ' ALTER steps at the end.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabServidores & " (" &
                "TipoServidor BIT NULL, " &
                " Nome nVarchar(50) NULL, " &
                " IP nVarchar(50) NULL, " &
                " Porta nVarchar(50) NULL, " &
                " CodEmpresa nVarchar(50) NULL, " &
                " Codigo nVarchar(50) NULL " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Caixa IP BM5

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabBM5CaixaIP & "]') AND type in (N'U')) "
            ' Keyed by (CodEmpresa, Posto, CASH_ID), the same shape as CaixaIP but with
            ' nvarchar(50) columns.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabBM5CaixaIP & " (" &
                "CodEmpresa nVarchar(50) NOT NULL, " &
                " Posto nVarchar(50) NOT NULL, " &
                " CASH_ID nVarchar(50) NOT NULL, " &
                " CASH_IP nVarchar(50) NULL, " &
                " CASH_DESC nVarchar(50) NULL, " &
                " Servidor nVarchar(50) NULL, " &
                " TipoServidor BIT NULL, " &
                " OnOff BIT NULL, " &
                " IDServer BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, Posto, CASH_ID) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Perfis

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabPerfis & "]') AND type in (N'U')) "
            ' The seventeen BIT columns from Ativo to AdmInicial are filled by position in the
            ' ADMIN insert below. Inserting, removing or reordering one here changes which
            ' permission each value sets.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabPerfis & " (" &
                "CodEmpresa nVarchar(50) NOT NULL, " &
                " NomePerfil nVarchar(50) NOT NULL, " &
                " Ativo BIT NULL, " &
                " SelectAll BIT NULL, " &
                " CriarEditarPerfis BIT NULL, " &
                " CriarEditarUtilizadores BIT NULL, " &
                " AlterarPrecos BIT NULL, " &
                " AlterarArtigos BIT NULL, " &
                " AlterarTaxas BIT NULL, " &
                " AlterarUnidades BIT NULL, " &
                " AlterarFamilias BIT NULL, " &
                " EnviarDados BIT NULL, " &
                " ReceberDados BIT NULL, " &
                " ImportarDocumentos BIT NULL, " &
                " ImportarTabelas BIT NULL, " &
                " AlterarBaseDados BIT NULL, " &
                " VerPrecosCusto BIT NULL, " &
                " Admin BIT NULL, " &
                " AdmInicial BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, NomePerfil) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Insere perfil Admin

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM " & NomTabPerfis & " WHERE NomePerfil = 'ADMIN') "
            ' Positional insert of '99', 'ADMIN' and seventeen 1s for Ativo through
            ' AdmInicial, so every permission bit of this profile is set. The check above
            ' matches NomePerfil alone, so an ADMIN profile under any company prevents this
            ' row, even though the key is (CodEmpresa, NomePerfil).
            StrQuerySearch = StrQuerySearch & "begin 
                             insert into " & NomTabPerfis & " values ('99','ADMIN', 1,1,1,1,1,1,1,1,1,1,1,1,1,1,1,1,1)
                        End"

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Verifica campo perfil

            StrQuerySearch = "IF COL_LENGTH('OPERADORES','Perfil') IS NULL "
            ' COL_LENGTH returns NULL while the column is absent, so Perfil is added once and
            ' then skipped on every later run. This must run after Operadores is created and
            ' before the ADMIN operator insert, which supplies a value for Perfil.
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE OPERADORES ADD Perfil NVarchar(50)"
            StrQuerySearch = StrQuerySearch & "END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Insere operador Admin

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM " & NomTabOperadores & " WHERE CodOp = 'ADMIN') "
            ' Positional insert with no column list. The twelve values map in table order to
            ' CodOp, TipoOp, PassOP, ActivoOP, BloqDoc, BloqTabela, BloqMapa, BloqMenu,
            ' BloqBarra, Imagem, Idioma and Perfil. Perfil exists only after the ALTER above,
            ' so this step must stay after it. Any further column added to Operadores makes
            ' the value count wrong, and this insert then fails whenever the ADMIN row is
            ' missing. TipoOp 255 is the top of the tinyint range.
            StrQuerySearch = StrQuerySearch & "begin 
                             insert into " & NomTabOperadores & " values ('ADMIN', 255,'admin',1,0,0,0,0,0,'','pt_PT','ADMIN')
                        End"

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela de Ligação IP

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabLigacaoIP & "]') AND type in (N'U')) "
            ' Keyed by (CodEmpresa, IP), so the same address may be listed once for each
            ' company.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabLigacaoIP & " (" &
                "CodEmpresa nVarchar(50) NOT NULL, " &
                " IP NVarchar(50) NOT NULL, " &
                " Porta NVarchar(10) NULL, " &
                " EmUso BIT NULL, " &
                " PRIMARY KEY (CodEmpresa, IP) " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()


            ' Insere servidor

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM " & NomTabLigacaoIP & " WHERE IP = '127.0.0.1') "
            StrQuerySearch = StrQuerySearch & "begin 
                             insert into " & NomTabLigacaoIP & " values ('99','127.0.0.1','1433',1)
                        End"

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Cria tabela dos Backups

            StrQuerySearch = ""

            StrQuerySearch = "IF NOT EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[" & NomTabBackups & "]') AND type in (N'U')) "
            ' Backups has no key, and dates and times are kept as text, so rows sort by string
            ' order rather than by time.
            StrQuerySearch = StrQuerySearch & " CREATE TABLE " & NomTabBackups & " (" &
                "CodEmpresa nVarchar(50) NULL, " &
                " NomeBK NVarchar(50) NULL, " &
                " DataBK NVarchar(20) NULL, " &
                " HoraBK NVarchar(20) NULL, " &
                " UserBK NVarchar(50) NULL " &
                " ) "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' COL_LENGTH is NULL while the column is missing, so each ADD below runs once.
            ' These steps rely on CaixaIP and Servidores having been created earlier in this
            ' same run or before.
            StrQuerySearch = ""

            ' Atualizar tabela da caixa IP 

            StrQuerySearch = "IF COL_LENGTH('CAIXAIP','ServidorPOS') IS NULL "
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE CAIXAIP ADD ServidorPOS NVarchar(50) "
            StrQuerySearch = StrQuerySearch & " END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            StrQuerySearch = ""

            StrQuerySearch = "IF COL_LENGTH('CAIXAIP','TipoServidorPOS') IS NULL "
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE CAIXAIP ADD TipoServidorPOS BIT NULL "
            StrQuerySearch = StrQuerySearch & " END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            'Atualizar tabela de servidores

            StrQuerySearch = ""

            ' New Servidores columns go after Codigo in this order: ServidorPOS,
            ' TipoServidorPOS, then ID. Any positional insert into Servidores must follow that
            ' order.
            StrQuerySearch = "IF COL_LENGTH('SERVIDORES','ServidorPOS') IS NULL "
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE SERVIDORES ADD ServidorPOS NVarchar(50) "
            StrQuerySearch = StrQuerySearch & " END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            StrQuerySearch = ""

            StrQuerySearch = "IF COL_LENGTH('SERVIDORES','TipoServidorPOS') IS NULL "
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE SERVIDORES ADD TipoServidorPOS BIT NULL "
            StrQuerySearch = StrQuerySearch & " END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Acrescenta o campo ID aos servidores

            StrQuerySearch = ""

            ' ID is nvarchar(5) and becomes the last column of Servidores.
            StrQuerySearch = "IF COL_LENGTH('SERVIDORES','ID') IS NULL "
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE SERVIDORES ADD ID NVarchar(5) "
            StrQuerySearch = StrQuerySearch & " END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            ' Campo Posto Send 

            StrQuerySearch = ""

            ' Only PostosSend1 is tested, so the ten PostosSend columns are treated as one
            ' set. When PostosSend1 exists, none of the ADD statements run and the other nine
            ' are assumed present.
            StrQuerySearch = "IF COL_LENGTH('FAMILIAS','PostosSend1') IS NULL "
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend1 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend2 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend3 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend4 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend5 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend6 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend7 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend8 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend9 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD PostosSend10 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & " END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            StrQuerySearch = ""

            ' As above, SendP1 alone stands for the whole set SendP1 to SendP10.
            StrQuerySearch = "IF COL_LENGTH('FAMILIAS','SendP1') IS NULL "
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP1 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP2 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP3 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP4 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP5 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP6 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP7 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP8 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP9 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAS ADD SendP10 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & " END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            StrQuerySearch = ""

            ' FamiliaPosto gets the same ten PostosSend columns as Familias, again tested
            ' through PostosSend1 only.
            StrQuerySearch = "IF COL_LENGTH('FAMILIAPOSTO','PostosSend1') IS NULL "
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend1 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend2 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend3 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend4 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend5 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend6 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend7 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend8 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend9 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD PostosSend10 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & " END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

            StrQuerySearch = ""

            ' FamiliaPosto gets the same ten SendP columns as Familias, again tested through
            ' SendP1 only.
            StrQuerySearch = "IF COL_LENGTH('FAMILIAPOSTO','SendP1') IS NULL "
            StrQuerySearch = StrQuerySearch & "BEGIN "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP1 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP2 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP3 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP4 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP5 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP6 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP7 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP8 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP9 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & "ALTER TABLE FAMILIAPOSTO ADD SendP10 NVarchar(50) "
            StrQuerySearch = StrQuerySearch & " END "

            CmdCri = New SqlCommand(StrQuerySearch, CON)

            CmdCri.Connection.Open()
            CmdCri.ExecuteNonQuery()
            CmdCri.Connection.Close()
            CmdCri.Dispose()

        Catch ex As Exception
            ' Any failing step jumps here, and all later steps are skipped. Whatever was
            ' created before the failure stays in place; because every step is guarded, a
            ' rerun passes over those and retries from the step that failed.
            MsgBox(ClsIdioma.Traducoes("Erro na criação de tabelas!") & vbCrLf & ex.Message, MsgBoxStyle.Critical, ClsIdioma.Traducoes("ATENÇÃO"))
            ' Closes the connection that the failing step opened, since that step never
            ' reached its own Close.
            CmdCri.Connection.Close()
            CmdCri.Dispose()
            CN.Dispose()
        End Try

    End Sub
End Class
