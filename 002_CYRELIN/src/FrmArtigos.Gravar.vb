Imports System.Data.SqlClient
Partial Public Class FrmArtigos
    Inherits Form

    ''' <summary>
    ''' Saves the article shown on the form: it inserts a new row or updates the existing one, then
    ''' reloads the article grid and the counter. Each step opens its own connection.
    ''' </summary>
    Private Sub PBGuardar_Click(sender As Object, e As EventArgs) Handles PBGuardar.Click
        Dim Tabela As String = "ARTIGOS"
        Dim ChecarMXNumero As Integer = 0
        Dim FILTERnumero As Integer = 0
        Dim NumeroQTD As Integer = 0
        Dim FlgPQC As Integer = 0
        Dim FlgPQ As Integer = 0
        Dim FlgOu As Integer = 0
        Dim Historico As Integer = 0
        Dim Reset As Integer = 0
        Dim Builder As SqlCommandBuilder
        'Atualizar DGV Ao guardar
        Dim CdColuna As String
        Dim Designacao As String
        Dim Enviar As String
        Dim Preco As String
        Dim TotalArts As Integer
        Dim StrdadosATT9 As String
        Dim StrSQLATT9 As String
        Dim ConATT9 As SqlConnection
        Dim DA As SqlDataAdapter
        Dim CmdBARTT9 As SqlCommand
        Dim DS As DataSet
        Dim DT As DataTable
        'se já existir os dados vai atualizar 
        Dim connection = New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        connection.Open()
        ' The code is compared upper-cased, but the insert and update below store TxtCodigo.Text
        ' as typed. The company number is joined into the SQL text, while the code goes in as a
        ' parameter. NOLOCK lets this read see rows that other sessions have not yet committed.
        Dim comandD As SqlCommand = New SqlCommand("Select * FROM " & Tabela & " WITH(NOLOCK) WHERE CODIGO = @CodigoPesquisa AND CODEMPRESA = " & NEmpresa() & "", connection)
        comandD.Parameters.Add("@CodigoPesquisa", SqlDbType.NVarChar).Value = TxtCodigo.Text.ToUpper
        Dim ReaderDATA As SqlClient.SqlDataReader = comandD.ExecuteReader()
        ' The existence check decides the whole path. No row for this code and company means
        ' insert; any row means update. Closing the connection here also ends the open reader,
        ' which was only needed for HasRows.
        If ReaderDATA.HasRows = False Then
            connection.Close()
            Dim CMD = New SqlCommand("INSERT INTO " & Tabela & " (Codigo,CodEmpresa,Designacao,Designacao2,Familia,N_IVA,Num_unidades,Unidades,Num_isencao,Preco1,Preco2,Preco3,Preco4,DataValidade1,DataValidade2,Num_ing,Num_nutr,Num_bal,Tara_fixa,Tara_Percentual,Qtd_Min,Qtd_Def,Qtd_Max,Num_etq,Desconto,Cod_lote,Flg_preco,Confirmar_Preco,Flg_qtd,Flg_obs_unic,Img,D_Alterado,CodFornecedor,DescFornecedor,PrecoCusto,Margem1,Margem2,Margem3,Margem4,PSIVA1,PSIVA2,PSIVA3,PSIVA4,Enviar,Hist_Stock,Reset_Stock) Values (@Codigo,@CodEmpresa,@Designacao,@Designacao2,@Familia,@N_IVA,@Num_unidades,@Unidades,@Num_isencao,@Preco1,@Preco2,@Preco3,@Preco4,@DataValidade1,@DataValidade2,@Num_ing,@Num_nutr,@Num_bal,@Tara_fixa,@Tara_Percentual,@Qtd_Min,@Qtd_Def,@Qtd_Max,@Num_etq,@Desconto,@Cod_lote,@Flg_preco,@Confirmar_preco,@Flg_qtd,@Flg_obs_unic,@Img,@D_Alterado,@CodFornecedor,@DescFornecedor,@PrecoCusto,@Margem1,@Margem2,@Margem3,@Margem4,@PSIVA1,@PSIVA2,@PSIVA3,@PSIVA4,@Enviar,@Hist_Stock,@Reset_Stock)", connection)
            ' A code made only of spaces counts as empty here, but the update branch checks for an
            ' exactly empty string.
            If TxtCodigo.Text.Trim() <> "" Then
                CMD.Parameters.Add("Codigo", SqlDbType.NVarChar).Value = TxtCodigo.Text
            Else
                ' With no code typed, the article takes one more than the value MAXArtigos
                ' returns.
                CMD.Parameters.Add("Codigo", SqlDbType.NVarChar).Value = MAXArtigos() + 1
            End If
            ' A new article is always marked to be sent. On update, the mark follows ChkEnviar.
            CMD.Parameters.Add("Enviar", SqlDbType.Int).Value = 1
            CMD.Parameters.Add("CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
            CMD.Parameters.Add("Designacao", SqlDbType.NVarChar).Value = TxtNome.Text
            CMD.Parameters.Add("Designacao2", SqlDbType.NVarChar).Value = TxtNome2.Text
            ' Empty optional fields are stored as "0", or as 0 for TinyInt columns, so the insert
            ' never passes an empty string where a number is expected.
            If TxtFamilia.Text <> "" Then
                CMD.Parameters.Add("Familia", SqlDbType.NVarChar).Value = TxtFamilia.Text
            Else
                CMD.Parameters.Add("Familia", SqlDbType.NVarChar).Value = "0"
            End If
            If TxtIVA.Text <> "" Then
                ' TxtIVA.Text is converted to TinyInt when the command runs, so it must be a whole
                ' number from 0 to 255.
                CMD.Parameters.Add("N_Iva", SqlDbType.TinyInt).Value = TxtIVA.Text
            Else
                CMD.Parameters.Add("N_Iva", SqlDbType.TinyInt).Value = 0
            End If

            If TxtUnidade.Text <> "" Then
                CMD.Parameters.Add("Num_unidades", SqlDbType.TinyInt).Value = TxtUnidade.Text
            Else
                CMD.Parameters.Add("Num_unidades", SqlDbType.TinyInt).Value = 0
            End If
            CMD.Parameters.Add("Unidades", SqlDbType.NVarChar).Value = LblUN.Text
            If TxtNIsencao.Text <> "" Then
                CMD.Parameters.Add("Num_isencao", SqlDbType.TinyInt).Value = TxtNIsencao.Text
            Else
                CMD.Parameters.Add("Num_isencao", SqlDbType.TinyInt).Value = 0
            End If
            CMD.Parameters.Add("Preco1", SqlDbType.NVarChar).Value = TxtPreco1.Text
            CMD.Parameters.Add("Preco2", SqlDbType.NVarChar).Value = TxtPreco2.Text
            CMD.Parameters.Add("Preco3", SqlDbType.NVarChar).Value = TxtPreco3.Text
            CMD.Parameters.Add("Preco4", SqlDbType.NVarChar).Value = TxtPreco4.Text
            ' Flg_preco is always 1 on insert. On update, it follows ChkEnviarPreco.
            CMD.Parameters.Add("Flg_preco", SqlDbType.Int).Value = 1
            CMD.Parameters.Add("DataValidade1", SqlDbType.NVarChar).Value = TxtValidade1.Text
            CMD.Parameters.Add("DataValidade2", SqlDbType.NVarChar).Value = TxtValidade2.Text
            If TxtIngredientes.Text <> "" Then
                CMD.Parameters.Add("Num_ing", SqlDbType.NVarChar).Value = TxtIngredientes.Text
            Else
                CMD.Parameters.Add("Num_ing", SqlDbType.NVarChar).Value = "0"
            End If
            If TxtNutrientes.Text <> "" Then
                CMD.Parameters.Add("Num_nutr", SqlDbType.NVarChar).Value = TxtNutrientes.Text
            Else
                CMD.Parameters.Add("Num_nutr", SqlDbType.NVarChar).Value = "0"
            End If
            If TxtBalanca.Text <> "" Then
                CMD.Parameters.Add("Num_bal", SqlDbType.TinyInt).Value = TxtBalanca.Text
            Else
                CMD.Parameters.Add("Num_bal", SqlDbType.TinyInt).Value = 0
            End If
            If TxtTara.Text <> "" Then
                CMD.Parameters.Add("Tara_fixa", SqlDbType.NVarChar).Value = TxtTara.Text
            Else
                CMD.Parameters.Add("Tara_fixa", SqlDbType.NVarChar).Value = "0"
            End If
            If TxtTaraPercentagem.Text <> "" Then
                CMD.Parameters.Add("Tara_Percentual", SqlDbType.NVarChar).Value = TxtTaraPercentagem.Text
            Else
                CMD.Parameters.Add("Tara_Percentual", SqlDbType.NVarChar).Value = "0"
            End If
            If TxtQtdmin.Text <> "" Then
                CMD.Parameters.Add("Qtd_Min", SqlDbType.NVarChar).Value = TxtQtdmin.Text
            Else
                CMD.Parameters.Add("Qtd_Min", SqlDbType.NVarChar).Value = "0"
            End If
            If TxtQtdDef.Text <> "" Then
                CMD.Parameters.Add("Qtd_Def", SqlDbType.NVarChar).Value = TxtQtdDef.Text
            Else
                CMD.Parameters.Add("Qtd_Def", SqlDbType.NVarChar).Value = "0"
            End If
            If TxtQtdMax.Text <> "" Then
                CMD.Parameters.Add("Qtd_Max", SqlDbType.NVarChar).Value = TxtQtdMax.Text
            Else
                CMD.Parameters.Add("Qtd_Max", SqlDbType.NVarChar).Value = "0"
            End If
            If TxtEtiqueta.Text <> "" Then
                CMD.Parameters.Add("Num_etq", SqlDbType.TinyInt).Value = TxtEtiqueta.Text
            Else
                CMD.Parameters.Add("Num_etq", SqlDbType.TinyInt).Value = 0
            End If
            If TxtDesconto.Text <> "" Then
                CMD.Parameters.Add("Desconto", SqlDbType.NVarChar).Value = TxtDesconto.Text
            Else
                CMD.Parameters.Add("Desconto", SqlDbType.NVarChar).Value = "0"
            End If
            If TxtLote.Text <> "" Then
                CMD.Parameters.Add("Cod_lote", SqlDbType.NVarChar).Value = TxtLote.Text
            Else
                CMD.Parameters.Add("Cod_lote", SqlDbType.NVarChar).Value = "0"
            End If
            If ChkConfirmarPreco.Checked = True Then
                FlgPQC = 1
            Else
                FlgPQC = 0
            End If
            CMD.Parameters.Add("Confirmar_preco", SqlDbType.Int).Value = FlgPQC
            If ChkConfirmarQtd.Checked = True Then
                FlgPQ = 1
            Else
                FlgPQ = 0
            End If
            CMD.Parameters.Add("Flg_qtd", SqlDbType.Int).Value = FlgPQ
            If ChkUnicaObs.Checked = True Then
                FlgOu = 1
            Else
                FlgOu = 0
            End If
            CMD.Parameters.Add("Flg_obs_unic", SqlDbType.Int).Value = FlgOu
            CMD.Parameters.Add("Img", SqlDbType.NVarChar).Value = TxtImagem.Text
            If ChkRegistarHStock.Checked = True Then
                Historico = 1
            Else
                Historico = 0
            End If
            CMD.Parameters.Add("Hist_Stock", SqlDbType.Int).Value = Historico
            If ChkApagarStock.Checked = True Then
                Reset = 1
            Else
                Reset = 0
            End If
            CMD.Parameters.Add("Reset_Stock", SqlDbType.Int).Value = Reset
            CMD.Parameters.Add("CodFornecedor", SqlDbType.NVarChar).Value = TxtCodFornecedor.Text
            CMD.Parameters.Add("DescFornecedor", SqlDbType.NVarChar).Value = TxtNomeFornecedor.Text
            CMD.Parameters.Add("PrecoCusto", SqlDbType.NVarChar).Value = TxtCusto.Text
            CMD.Parameters.Add("Margem1", SqlDbType.NVarChar).Value = TxtMargem1.Text
            CMD.Parameters.Add("Margem2", SqlDbType.NVarChar).Value = TxtMargem2.Text
            CMD.Parameters.Add("Margem3", SqlDbType.NVarChar).Value = TxtMargem3.Text
            CMD.Parameters.Add("Margem4", SqlDbType.NVarChar).Value = TxtMargem4.Text
            CMD.Parameters.Add("PSIVA1", SqlDbType.NVarChar).Value = TxtPSIVA1.Text
            CMD.Parameters.Add("PSIVA2", SqlDbType.NVarChar).Value = TxtPSIVA2.Text
            CMD.Parameters.Add("PSIVA3", SqlDbType.NVarChar).Value = TxtPSIVA3.Text
            CMD.Parameters.Add("PSIVA4", SqlDbType.NVarChar).Value = TxtPSIVA4.Text
            ' The time is sent as text into a SmallDateTime, which holds minutes only, so the
            ' stored value is rounded to the nearest minute.
            CMD.Parameters.Add("D_Alterado", SqlDbType.SmallDateTime).Value = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
            connection.Open()
            ' Only from here on does a failing call jump to Errado, which shows the error number
            ' and then its description. Errors raised earlier, or anywhere in the update branch,
            ' are not routed there.
            On Error GoTo Errado
            CMD.ExecuteNonQuery()
            connection.Close()
            connection.Dispose()
            '*****PARA ATUALIZAR DGV********
            TotalArts = 0
            CdColuna = Traducoes("Código")
            Designacao = Traducoes("Descrição")
            Enviar = Traducoes("Enviar")
            ' The euro sign is quoted so it can serve as a column alias. The other aliases come
            ' from Traducoes unquoted, so each translation must be a single identifier with no
            ' spaces or quotes.
            Preco = "'" & "€" & "'"
            StrdadosATT9 = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados & ""
            ' The list shows only the current company's articles, with translated headers for
            ' code, description and send flag.
            StrSQLATT9 = "SELECT CODIGO AS " & CdColuna & " , DESIGNACAO as " & Designacao & " , ENVIAR AS " & Enviar & " , FLG_PRECO AS " & Preco & " FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & ""
            ConATT9 = New SqlConnection(StrdadosATT9)
            ConATT9.Open()
            CmdBARTT9 = New SqlCommand(StrSQLATT9, ConATT9)
            DA = New SqlDataAdapter(CmdBARTT9)
            Builder = New SqlCommandBuilder(DA)
            DS = New DataSet
            DA.Fill(DS, Tabela)
            DT = DS.Tables(Tabela)
            ConATT9.Close()
            ConATT9.Dispose()
            ' The grid is rebound to a freshly filled table, so rows changed by the save show up
            ' without a separate reload.
            DGVArtigos.DataSource = DS.Tables(Tabela)
            DGVArtigos.ReadOnly = True
            DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            ' The counter label takes the grid's row count after binding.
            TotalArts = DGVArtigos.Rows.Count
            LblContador.Text = TotalArts
            TxtProcurarArt.Select()
            MsgBox(Traducoes("Artigo inserido com sucesso!"), vbInformation, Traducoes("INFORMAÇÃO"))
            ' After a successful insert, the form returns to the first tab.
            TCGlobal.SelectedIndex = 0
        Else
            connection.Close()
            ' Codigo is set from the same text that @CodigoAtual matches, so when TxtCodigo is
            ' filled, the article keeps its code.
            Dim CmdATT As SqlCommand = New SqlCommand("UPDATE " & Tabela & " SET Codigo = @Codigo, CodEmpresa = @CodEmpresa, Designacao = @Designacao, Designacao2 = @Designacao2,Familia = @Familia, N_IVA = @N_IVA, Num_unidades = @Num_unidades, Unidades = @Unidades,Num_isencao = @Num_isencao, Preco1 = @Preco1, Preco2 = @Preco2, Preco3 = @Preco3, Preco4 = @Preco4, DataValidade1 = @DataValidade1, DataValidade2 = @DataValidade2, Num_ing = @Num_ing, Num_nutr = @Num_nutr, Num_bal = @Num_bal, Tara_fixa = @Tara_fixa, Tara_Percentual = @Tara_Percentual, Qtd_Min = @Qtd_Min, Qtd_Def = @Qtd_Def, Qtd_Max = @Qtd_Max, Num_etq = @Num_etq, Desconto = @Desconto, Cod_lote = @Cod_lote, Flg_preco = @Flg_preco, Confirmar_Preco = @Confirmar_preco, Flg_qtd = @Flg_qtd,Flg_obs_unic = @Flg_obs_unic, Img = @Img, D_Alterado = @D_Alterado, CodFornecedor = @CodFornecedor, DescFornecedor = @DescFornecedor, PrecoCusto = @PrecoCusto ,Margem1 = @Margem1, Margem2 = @Margem2, Margem3 = @Margem3, Margem4 = @Margem4, PSIVA1 = @PSIVA1, PSIVA2 = @PSIVA2, PSIVA3 = @PSIVA3, PSIVA4 = @PSIVA4, Enviar = @Enviar, Hist_Stock = @Hist_Stock, Reset_Stock = @Reset_Stock WHERE Codigo = @CodigoAtual AND CodEmpresa = @CodEmpresa", connection)
            CmdATT.Parameters.Add("@CodigoAtual", SqlDbType.NVarChar).Value = TxtCodigo.Text
            If TxtCodigo.Text <> "" Then
                CmdATT.Parameters.Add("@Codigo", SqlDbType.NVarChar).Value = TxtCodigo.Text
            Else
                ' This branch runs only when the lookup found a row while TxtCodigo was empty.
                CmdATT.Parameters.Add("@Codigo", SqlDbType.NVarChar).Value = MAXArtigos() + 1
            End If
            If ChkEnviar.Checked = True Then
                FILTERnumero = 1
            Else
                FILTERnumero = 0
            End If
            CmdATT.Parameters.Add("@Enviar", SqlDbType.Int).Value = FILTERnumero
            CmdATT.Parameters.Add("@CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
            CmdATT.Parameters.Add("@Designacao", SqlDbType.NVarChar).Value = TxtNome.Text
            CmdATT.Parameters.Add("@Designacao2", SqlDbType.NVarChar).Value = TxtNome2.Text
            CmdATT.Parameters.Add("@Familia", SqlDbType.NVarChar).Value = TxtFamilia.Text
            ' As in the insert, an empty TinyInt field is stored as 0. A typed value must be a
            ' number from 0 to 255, or the command fails when it runs.
            CmdATT.Parameters.Add("@N_Iva", SqlDbType.TinyInt).Value = IIf(TxtIVA.Text <> "", TxtIVA.Text, 0)
            CmdATT.Parameters.Add("@Num_unidades", SqlDbType.TinyInt).Value = IIf(TxtUnidade.Text <> "", TxtUnidade.Text, 0)
            CmdATT.Parameters.Add("@Unidades", SqlDbType.NVarChar).Value = LblUN.Text
            CmdATT.Parameters.Add("@Num_isencao", SqlDbType.TinyInt).Value = IIf(TxtNIsencao.Text <> "", TxtNIsencao.Text, 0)
            CmdATT.Parameters.Add("@Preco1", SqlDbType.NVarChar).Value = TxtPreco1.Text
            CmdATT.Parameters.Add("@Preco2", SqlDbType.NVarChar).Value = TxtPreco2.Text
            CmdATT.Parameters.Add("@Preco3", SqlDbType.NVarChar).Value = TxtPreco3.Text
            CmdATT.Parameters.Add("@Preco4", SqlDbType.NVarChar).Value = TxtPreco4.Text
            If ChkEnviarPreco.Checked = True Then
                NumeroQTD = 1
            Else
                NumeroQTD = 0
            End If
            CmdATT.Parameters.Add("@Flg_preco", SqlDbType.Int).Value = NumeroQTD
            CmdATT.Parameters.Add("@DataValidade1", SqlDbType.NVarChar).Value = TxtValidade1.Text
            CmdATT.Parameters.Add("@DataValidade2", SqlDbType.NVarChar).Value = TxtValidade2.Text
            CmdATT.Parameters.Add("@Num_ing", SqlDbType.NVarChar).Value = TxtIngredientes.Text
            CmdATT.Parameters.Add("@Num_nutr", SqlDbType.NVarChar).Value = TxtNutrientes.Text
            CmdATT.Parameters.Add("@Num_bal", SqlDbType.TinyInt).Value = IIf(TxtBalanca.Text <> "", TxtBalanca.Text, 0)
            CmdATT.Parameters.Add("@Tara_fixa", SqlDbType.NVarChar).Value = TxtTara.Text
            CmdATT.Parameters.Add("@Tara_Percentual", SqlDbType.NVarChar).Value = TxtTaraPercentagem.Text
            CmdATT.Parameters.Add("@Qtd_Min", SqlDbType.NVarChar).Value = TxtQtdmin.Text
            CmdATT.Parameters.Add("@Qtd_Def", SqlDbType.NVarChar).Value = TxtQtdDef.Text
            CmdATT.Parameters.Add("@Qtd_Max", SqlDbType.NVarChar).Value = TxtQtdMax.Text
            CmdATT.Parameters.Add("@Num_etq", SqlDbType.TinyInt).Value = IIf(TxtEtiqueta.Text <> "", TxtEtiqueta.Text, 0)
            CmdATT.Parameters.Add("@Desconto", SqlDbType.NVarChar).Value = TxtDesconto.Text
            CmdATT.Parameters.Add("@Cod_lote", SqlDbType.NVarChar).Value = TxtLote.Text
            If ChkConfirmarPreco.Checked = True Then
                FlgPQC = 1
            Else
                FlgPQC = 0
            End If
            CmdATT.Parameters.Add("@Confirmar_preco", SqlDbType.Int).Value = FlgPQC
            If ChkConfirmarQtd.Checked = True Then
                FlgPQ = 1
            Else
                FlgPQ = 0
            End If
            CmdATT.Parameters.Add("@Flg_qtd", SqlDbType.Int).Value = FlgPQ
            If ChkUnicaObs.Checked = True Then
                FlgOu = 1
            Else
                FlgOu = 0
            End If
            CmdATT.Parameters.Add("@Flg_obs_unic", SqlDbType.Int).Value = FlgOu
            CmdATT.Parameters.Add("@Img", SqlDbType.NVarChar).Value = TxtImagem.Text
            If ChkRegistarHStock.Checked = True Then
                Historico = 1
            Else
                Historico = 0
            End If
            CmdATT.Parameters.Add("@Hist_Stock", SqlDbType.Int).Value = Historico
            If ChkApagarStock.Checked = True Then
                Reset = 1
            Else
                Reset = 0
            End If
            CmdATT.Parameters.Add("@Reset_Stock", SqlDbType.Int).Value = Reset
            CmdATT.Parameters.Add("@CodFornecedor", SqlDbType.NVarChar).Value = TxtCodFornecedor.Text
            CmdATT.Parameters.Add("@DescFornecedor", SqlDbType.NVarChar).Value = TxtNomeFornecedor.Text
            CmdATT.Parameters.Add("@PrecoCusto", SqlDbType.NVarChar).Value = TxtCusto.Text
            CmdATT.Parameters.Add("@Margem1", SqlDbType.NVarChar).Value = TxtMargem1.Text
            CmdATT.Parameters.Add("@Margem2", SqlDbType.NVarChar).Value = TxtMargem2.Text
            CmdATT.Parameters.Add("@Margem3", SqlDbType.NVarChar).Value = TxtMargem3.Text
            CmdATT.Parameters.Add("@Margem4", SqlDbType.NVarChar).Value = TxtMargem4.Text
            CmdATT.Parameters.Add("@PSIVA1", SqlDbType.NVarChar).Value = TxtPSIVA1.Text
            CmdATT.Parameters.Add("@PSIVA2", SqlDbType.NVarChar).Value = TxtPSIVA2.Text
            CmdATT.Parameters.Add("@PSIVA3", SqlDbType.NVarChar).Value = TxtPSIVA3.Text
            CmdATT.Parameters.Add("@PSIVA4", SqlDbType.NVarChar).Value = TxtPSIVA4.Text
            CmdATT.Parameters.Add("@D_Alterado", SqlDbType.SmallDateTime).Value = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
            connection.Open()
            CmdATT.ExecuteNonQuery()
            connection.Close()
            connection.Dispose()
            '*****PARA ATUALIZAR DGV********
            TotalArts = 0
            CdColuna = Traducoes("Código")
            Designacao = Traducoes("Descrição")
            Enviar = Traducoes("Enviar")
            Dim Preco2 As String = "'" & "€" & "'"
            StrdadosATT9 = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados & ""
            ' This matches the refresh query of the insert branch, including the quoted euro
            ' alias.
            StrSQLATT9 = "SELECT CODIGO AS " & CdColuna & " , DESIGNACAO as " & Designacao & " , ENVIAR AS " & Enviar & " , FLG_PRECO AS " & Preco2 & " FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa.ToString & ""
            ConATT9 = New SqlConnection(StrdadosATT9)
            ConATT9.Open()
            CmdBARTT9 = New SqlCommand(StrSQLATT9, ConATT9)
            DA = New SqlDataAdapter(CmdBARTT9)
            Builder = New SqlCommandBuilder(DA)
            DS = New DataSet
            DA.Fill(DS, Tabela)
            DT = DS.Tables(Tabela)
            ConATT9.Close()
            ConATT9.Dispose()
            DGVArtigos.DataSource = DS.Tables(Tabela)
            DGVArtigos.ReadOnly = True
            DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            TotalArts = DGVArtigos.Rows.Count
            LblContador.Text = TotalArts
            TxtProcurarArt.Select()
            MsgBox(Traducoes("Artigo alterado com sucesso!"), vbInformation, Traducoes("INFORMAÇÃO"))
            ' After a successful update, the form returns to the first tab.
            TCGlobal.SelectedIndex = 0
        End If
        ' Exit Sub keeps the successful paths from falling through into the error messages.
        Exit Sub
Errado:
        ' The number and the description are shown in two separate message boxes.
        MsgBox(Err.Number)
        MsgBox(Err.Description)
    End Sub
    ''' <summary>
    ''' Marks every barcode of the current company to be sent, whatever article it belongs to, then
    ''' reloads the barcode grid (the article's barcodes) and its counter.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        Dim Tabela As String = "CODIGOBARRAS"
        Dim connection = New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        ' The UPDATE has no article filter, so all of the company's barcode rows get ENVIAR = 1 in
        ' one statement.
        Dim comando As SqlCommand = New SqlCommand("UPDATE " & Tabela & " SET ENVIAR = 1 WHERE CODEMPRESA = " & MdlGeral.NEmpresa(), connection)
        connection.Open()
        comando.ExecuteNonQuery()
        connection.Close()
        connection.Dispose()
        'Select Dados a printa no dgv
        Dim Cm As SqlCommand
        Dim DA As SqlDataAdapter
        Dim Builder As SqlCommandBuilder
        Dim DS As DataSet
        Dim DT As DataTable
        Dim Tab As String = "CODIGOBARRAS"
        Dim strDadosATT9 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados & ""
        Dim StrSQLATT9 As String = "SELECT * FROM " & Tab & " WITH (NOLOCK) WHERE CODEMPRESA = " & MdlGeral.NEmpresa.ToString & " AND CODIGOARTIGO = @CodigoArtigo"
        Dim conATT9 As SqlConnection = New SqlConnection(strDadosATT9)
        conATT9.Open()
        Cm = New SqlCommand(StrSQLATT9, conATT9)
        Cm.Parameters.AddWithValue("@CodigoArtigo", TxtCodigo.Text)
        DA = New SqlDataAdapter(Cm)
        Builder = New SqlCommandBuilder(DA)
        DS = New DataSet
        ' The fill uses Tabela, while the binding below reads Tab. Both hold "CODIGOBARRAS", and
        ' they must stay equal or the grid gets no table.
        DA.Fill(DS, Tabela)
        DT = DS.Tables(Tabela)
        conATT9.Close()
        conATT9.Dispose()
        DGVCBarras.DataSource = DS.Tables(Tab)
        DGVCBarras.ReadOnly = True
        DGVCBarras.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVCBarras.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVCBarras.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVCBarras.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        ' The label shows how many barcode rows were loaded for the article.
        LblTotalCodBarras.Text = DGVCBarras.Rows.Count
    End Sub

    ''' <summary>
    ''' The screen opens with the company's families and articles listed: FilterDataF with the
    ''' family search as it is fills both grids and the counter.
    ''' </summary>
    Private Sub FrmArtigos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FilterDataF(TxtProcurarF.Text)
        FormatarGrid(DGVArtigos)
    End Sub

    ''' <summary>
    ''' Deletes the article in TxtCodigo together with its barcodes, for the current company, once
    ''' the user confirms; then lists the articles again (PictureBox2_Click, which does not read e).
    ''' </summary>
    Private Sub PBEliminar_Click(sender As Object, e As EventArgs) Handles PBEliminar.Click
        Using connection As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
            connection.Open()
            Dim comando As New SqlCommand("SELECT COUNT(*) FROM ARTIGOS WITH(NOLOCK) WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa", connection)
            comando.Parameters.AddWithValue("@Codigo", TxtCodigo.Text)
            comando.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            If comando.ExecuteScalar() = 0 Then Exit Sub
            If MsgBox(Traducoes("Deseja Eliminar o Artigo ") & TxtCodigo.Text & " ?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, Traducoes("INFORMAÇÃO")) <> MsgBoxResult.Yes Then Exit Sub
            comando.CommandText = "DELETE FROM CODIGOBARRAS WHERE CODIGOARTIGO = @Codigo AND CODEMPRESA = @CodEmpresa"
            comando.ExecuteNonQuery()
            comando.CommandText = "DELETE FROM ARTIGOS WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa"
            comando.ExecuteNonQuery()
        End Using
        PictureBox2_Click(PictureBox2, Nothing)
    End Sub

    ' The close icon closes the screen, as its siblings' (FrmFornecedores, FrmNutrientes) does.
    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        Me.Close()
        FrmPrincipal.PnlGlobal.Select()
    End Sub
End Class
