Imports System.Data.SqlClient

Partial Public Class FrmArtigosV2
    Inherits Form

    Private Sub FrmArtigosV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' CARREGA AS TRADUÇÕES DE TERMOS CONFORME O IDIOMA SELECIONADO NA FRMLINGUAGEM
        Idioma = My.Settings.Linguagem
        ' Idioma must be set before the Traducoes calls below, which build the label texts in that
        ' language.
        My.Settings.Save()
        ClsIdioma.Traducoes("")
        LblNome.Text = ClsIdioma.Traducoes("Artigos").ToUpper
        LblFamilias.Text = ClsIdioma.Traducoes("Famílias")
        LblFamDesc.Text = ClsIdioma.Traducoes("Famílias")
        LblSelectF.Text = ClsIdioma.Traducoes("Selecionar")
        LblDescFamilia.Text = ClsIdioma.Traducoes("Descrição")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Artigos")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione o artigo para poder editar")
        LblCodArtigo.Text = ClsIdioma.Traducoes("Código")
        LblDesignArtigo.Text = ClsIdioma.Traducoes("Descrição")
        LblArtigoEsq.Text = ClsIdioma.Traducoes("Artigos")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para editar o artigo")

        ' DEFINE O TEXTO DOS LABELS
        LblCodigo.Text = ClsIdioma.Traducoes("Código")
        LblCodBarras.Text = ClsIdioma.Traducoes("Código EAN")
        LblDescricao.Text = ClsIdioma.Traducoes("Nome")
        LblDescricao2.Text = ClsIdioma.Traducoes("Nome") + " " + "2"
        LblFam.Text = ClsIdioma.Traducoes("Família")
        LblIVA.Text = ClsIdioma.Traducoes("IVA")
        LblIvaDesc.Text = ClsIdioma.Traducoes("IVA")
        LblUN.Text = ClsIdioma.Traducoes("Unidades")
        LblUnDesc.Text = ClsIdioma.Traducoes("Unidades")
        LblCDecimais.Text = ClsIdioma.Traducoes("Casas Decimais")
        LblPreco1.Text = ClsIdioma.Traducoes("Preço") + " " + "1"
        LblPreco2.Text = ClsIdioma.Traducoes("Preço") + " " + "2"
        LblPreco3.Text = ClsIdioma.Traducoes("Preço") + " " + "3"
        LblPreco4.Text = ClsIdioma.Traducoes("Preço") + " " + "4"
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblReceber.Text = ClsIdioma.Traducoes("Receber").ToUpper
        LblEnviar.Text = ClsIdioma.Traducoes("Enviar").ToUpper
        ' Setting these texts raises TextChanged, so FilterDataF and FilterDataA run here, before
        ' the grids are bound.
        TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")
        TxtProcurarFamiliasDet.Text = ClsIdioma.Traducoes("Pesquisar")
        TxtProcurarArtigos.Text = ClsIdioma.Traducoes("Pesquisar")
        LblLegenda.Text = ClsIdioma.Traducoes("Editado")
        LblTextoFamilia.Text = ClsIdioma.Traducoes("Selecione a Família a aplicar ao Artigo")
        LblTextoIVA.Text = ClsIdioma.Traducoes("Selecione a percentagem de IVA a aplicar ao Artigo")
        LblTextoUN.Text = ClsIdioma.Traducoes("Selecione a Unidade a aplicar ao Artigo")
        LblDetalhes.Text = ClsIdioma.Traducoes("Detalhes")
        LblPreco.Text = ClsIdioma.Traducoes("Preço")
        LblCancela.Text = ClsIdioma.Traducoes("Cancelar").ToUpper
        ChkTodas.Text = ClsIdioma.Traducoes("Ver Todas")

        ' DEFINE A COR DOS LABELS
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_Vermelho(LblNome)

        ' ARREDONDA OS OBJETOS
        ClsRoundObjetos.ArredondaObjetos(PBAllEmpresas)
        ClsRoundObjetos.ArredondaObjetos(PictureBox1)
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)

        'Desmarca o check VER TODAS
        ChkTodas.Checked = False


        'Para sair da ação de guardar desaparece imagem e sublinhado
        PBChkVer.Visible = False

        'Remove o cabeçalho por defeito do DataGridView
        DGVFamilias.ColumnHeadersVisible = False
        DGVFamiliasEscolha.ColumnHeadersVisible = False
        DGVArtigos.ColumnHeadersVisible = False

        ' --------------------------
        ' PREENCHE A DGV DE FAMILIAS
        ' --------------------------
        Dim TabelaFamilia As String = "FAMILIAS"
        Dim CliFamilia As SqlConnection = New SqlConnection(ClsLigacaoSql.StrQueryLig)
        CliFamilia.Open()

        Dim StrSqlFamilia As String = "SELECT CODFAMILIA, NOMEFAMILIA FROM " & TabelaFamilia & " WITH (NOLOCK) WHERE CODEMPRESA = @CODEMPRESA"
        Dim CmdFamilia As SqlCommand = New SqlCommand(StrSqlFamilia, CliFamilia)
        CmdFamilia.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        Dim DaFamilia As SqlDataAdapter = New SqlDataAdapter(CmdFamilia)
        Dim CmbFamilia As SqlCommandBuilder = New SqlCommandBuilder(DaFamilia)
        Dim DsFamilia As DataSet = New DataSet()
        DaFamilia.Fill(DsFamilia, TabelaFamilia)
        Dim DtFamilia As DataTable = DsFamilia.Tables(TabelaFamilia)
        CliFamilia.Close()
        CliFamilia.Dispose()

        'Atribui a fonte de dados ao DataGridView
        DGVFamilias.DataSource = DsFamilia.Tables(TabelaFamilia)

        'Faz com que o utilizador não se possa escrever
        DGVFamilias.ReadOnly = True

        'Define que ao selecionar, seleciona toda a linha
        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        'Tira as linhas do Data Grid View
        DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None


        ' ---------------------------------
        ' PREENCHE A DGV DE FAMILIAS ESCOLHA
        ' ---------------------------------

        ' ATUALIZA A TABELA DE FAMILIAS
        DGVFamiliasEscolha.DataSource = DsFamilia.Tables(TabelaFamilia)

        'Faz com que o utilizador não se possa escrever
        DGVFamiliasEscolha.ReadOnly = True

        'Define que ao selecionar, seleciona toda a linha
        DGVFamiliasEscolha.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        'Tira as linhas do Data Grid View
        DGVFamiliasEscolha.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasEscolha.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasEscolha.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' Altera a Altura das linhas em Design
        For Linha% = 0 To DGVFamilias.Rows.Count - 1
            Dim row As DataGridViewRow = DGVFamilias.Rows(Linha)
            row.Height = 30
        Next

        ' With no families for this company, "Ver Todas" is hidden.
        If DGVFamilias.Rows.Count = 0 Then ChkTodas.Visible = False

        ' Desativa o resize da linha das Familias
        DGVFamilias.AllowUserToResizeRows = False

        ' ATUALIZA OS CAMPOS ENVIAR DE ARTIGOS PARA CASO TENHA CAMPOS NULOS (VAZIO OU -1)
        UpdateNullsEnviar("ARTIGOS")

        ' -------------------------
        ' PREENCHE A DGV DE ARTIGOS
        ' -------------------------

        ' ATUALIZA A TABELA DE ARTIGOS
        Dim TabelaArtigos As String = "ARTIGOS"
        Dim CliArtigos As SqlConnection = New SqlConnection(ClsLigacaoSql.StrQueryLig)
        CliArtigos.Open()
        ' CAST to NVARCHAR sorts codes as text, so "10" comes before "2". A CAST with no length
        ' gives 30 characters, which holds the 14-character codes typed in TxtCodigo.
        Dim StrSqlArtigos As String = "SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO FROM " & TabelaArtigos & " WITH (NOLOCK) WHERE CODEMPRESA = @CODEMPRESA ORDER BY CAST(CODIGO AS NVARCHAR)"
        Dim CmdArtigos As SqlCommand = New SqlCommand(StrSqlArtigos, CliArtigos)
        CmdArtigos.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        Dim DaArtigos As SqlDataAdapter = New SqlDataAdapter(CmdArtigos)
        Dim CmbArtigos As SqlCommandBuilder = New SqlCommandBuilder(DaArtigos)
        Dim DsArtigos As DataSet = New DataSet()
        DaArtigos.Fill(DsArtigos, TabelaArtigos)
        Dim DtArtigos As DataTable = DsArtigos.Tables(TabelaArtigos)
        CliArtigos.Close()
        CliArtigos.Dispose()

        'Atribui a fonte de dados ao DataGridView
        DGVArtigos.DataSource = DsArtigos.Tables(TabelaArtigos)

        'Faz com que o utilizador não se possa escrever
        DGVArtigos.ReadOnly = True

        'Define que ao selecionar, seleciona toda a linha
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        'Tira as linhas do Data Grid View
        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        TxtCodigo.Select()

        ' Altera a Altura das linhas em Design
        For Linha% = 0 To DGVArtigos.Rows.Count - 1
            Dim row As DataGridViewRow = DGVArtigos.Rows(Linha)
            row.Height = 30
        Next

        ' PREENCHE O COMBO DAS UNIDADES
        Dim CliUni As SqlConnection = New SqlConnection
        CliUni.ConnectionString = ClsLigacaoSql.StrQueryLig
        CliUni.Open()
        Dim TabelaUnidades As String = "UNIDADES"
        ' CAST(NUMERO AS INT) gives numeric order (2 before 10). A NUMERO value that is not a
        ' number makes the query fail.
        Dim StrSqlUnidades As String = "SELECT * FROM " & TabelaUnidades & " WITH(NOLOCK) WHERE CODEMPRESA = @CODEMPRESA ORDER BY CAST(NUMERO AS INT) "
        Dim CmdUnidades As SqlCommand = New SqlCommand(StrSqlUnidades, CliUni)
        CmdUnidades.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        Dim DtrUnidades As SqlDataReader = CmdUnidades.ExecuteReader
        ' The count of items comes from ToTalIVASCMB-style totals, not from the reader. Each pass
        ' reads one row, so the items follow the NUMERO order of the query.
        For IUN% = 1 To ToTalUnidadesCMB()
            If DtrUnidades.HasRows Then
                DtrUnidades.Read()
                CmbUnidades.Items.Add(DtrUnidades("Descricao"))
            End If
        Next
        CliUni.Close()

        ' PREENCHE O COMBO DOS IVAS
        Dim CliIvas As SqlConnection = New SqlConnection
        CliIvas.ConnectionString = ClsLigacaoSql.StrQueryLig
        CliIvas.Open()
        Dim TabelaIvas As String = "TAXAS"
        Dim StrSqlIvas As String = "SELECT * FROM " & TabelaIvas & " WITH(NOLOCK) WHERE CODEMPRESA = @CODEMPRESA ORDER BY CAST(NUMERO AS INT) "
        Dim CmdIvas As SqlCommand = New SqlCommand(StrSqlIvas, CliIvas)
        CmdIvas.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        Dim DtrIvas As SqlDataReader = CmdIvas.ExecuteReader
        ' The loop count comes from ToTalIVASCMB, and each pass reads the next row in NUMERO
        ' order.
        For IV% = 1 To ToTalIVASCMB()
            If DtrIvas.HasRows Then
                DtrIvas.Read()
                ' This text format is parsed back in CmbIVAS_SelectedIndexChanged, which keeps
                ' only the part before "(". Both must change together.
                CmbIVAS.Items.Add(DtrIvas("Descricao") & " (" & DtrIvas("Taxa") & "% )")
            End If
        Next
        CliIvas.Close()

        ' LIMITA O TEXTO DO CAMPO CODIGO DO ARTIGO
        TxtCodigo.MaxLength = 14

        ' -----------------
        ' SELECIONA FAMILIA 0
        ' -----------------
        Dim Cli As SqlConnection = New SqlConnection
        Cli.ConnectionString = ClsLigacaoSql.StrQueryLig
        Cli.Open()
        Dim TabelaF As String = "FAMILIAS"
        ' Reads the family with the lowest numeric code. When the company has none, the search box
        ' is given its placeholder text again.
        Dim StrSql As String = "SELECT TOP 1 " & "CODFAMILIA, NOMEFAMILIA" & _
                             " FROM " & TabelaF & " WITH(NOLOCK) WHERE CODEMPRESA = @CODEMPRESA ORDER BY CAST(CODFAMILIA AS INT) "
        Dim Cmd As SqlCommand = New SqlCommand(StrSql, Cli)
        Cmd.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        Dim DtrF As SqlDataReader = Cmd.ExecuteReader
        If DtrF.HasRows Then
            DtrF.Read()
        Else
            ' The box already holds this same text, so no TextChanged is raised and no filter
            ' runs.
            TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")
        End If
        Cli.Close()

        ' DESATIVAR O RESIZE DO ROW HEIGHT PARA A DGVARTIGOS
        DGVArtigos.AllowUserToResizeRows = False

        DGVArtigos.Visible = True
        PnlDireito.Visible = True
        BCancelar = False
        ' Example with Portuguese texts, 120 articles and 5 edited: "Total de 120 Artigos | 5
        ' Editados/Seleccionados".
        If ToTalArtEdit() = 0 Then
            LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " & "0 " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
        Else
            LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
        End If

        ' VERIFICA SE EXISTEM ARTIGOS, SENÃO MUDA FUNDO DE CONFIRMAÇÃO
        If DGVArtigos.Rows.Count = 0 Then
            TxtDescFamilia.BackColor = Color.WhiteSmoke
            TxtDescIva.BackColor = Color.WhiteSmoke
            TxtDescUnidades.BackColor = Color.WhiteSmoke
            PBAllEmpresas.Visible = False
            PictureBox1.Visible = False
        Else
            RSGravar.Visible = True
            PBGrava.Visible = True
            LblGravar.Visible = True
            RSCancelar.Visible = False
            PictureBox1.Visible = False
            PBAllEmpresas.Visible = True
            TxtDescFamilia.BackColor = Color.White
            TxtDescIva.BackColor = Color.White
            TxtDescUnidades.BackColor = Color.White
        End If
    End Sub

    Private Sub CmbUnidades_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbUnidades.SelectedIndexChanged
        ' Assigning 0 to a String stores "0". When no unit matches, TxtUnidades shows "0", and the
        ' blank check below does not clear it.
        Dim NUnidade As String = 0
        Dim DescUnidade As String = ""
        Dim TabelaU As String = "UNIDADES"
        Dim ValorCmb As String
        Dim valorOriginal As String = TxtUnidades.Text

        ' PROCURA OS DADOS DA UNIDADE
        Dim CliU = New SqlConnection
        CliU.ConnectionString = ClsLigacaoSql.StrQueryLig
        CliU.Open()

        ' AVALIA SE O CAMPO UNIDADES ESTÁ VAZIO OU NÃO
        ValorCmb = CmbUnidades.Text
        ' When the combo text is blank, the value already in TxtUnidades is used for the DESCRICAO
        ' lookup instead.
        If ValorCmb.Trim = "" Then
            ValorCmb = TxtUnidades.Text
        Else
            ValorCmb = CmbUnidades.Text
        End If

        Dim StrSqlU As String = "SELECT TOP 1 *" &
                                " FROM " & TabelaU & " WITH(NOLOCK)" &
                                " WHERE CODEMPRESA = @CODEMPRESA AND" &
                                " DESCRICAO = @DESCRICAO"
        Dim CmdU As SqlCommand = New SqlCommand(StrSqlU, CliU)
        CmdU.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        CmdU.Parameters.AddWithValue("@DESCRICAO", ValorCmb)
        Dim DtrU As SqlDataReader = CmdU.ExecuteReader
        If DtrU.HasRows Then
            DtrU.Read()
            NUnidade = DtrU("Numero")
            TxtUnidades.Text = NUnidade
            DescUnidade = DtrU("Descricao")
        End If
        CliU.Close()
        CmdU.Dispose()
        Dim solicitado As String = NUnidade
        TxtUnidades.Text = NUnidade
        TxtDescUnidades.Text = DescUnidade
        If Trim(TxtUnidades.Text) = "" Then
            TxtUnidades.Text = ""
            TxtDescUnidades.Text = ""
        End If
        PnlUnidadesEscolha.Visible = False
        TxtUnidades.Select()

        If valorOriginal.Trim <> solicitado.Trim Then VerificaAlteracoes(sender)

    End Sub

    Private Sub CmbIVAS_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbIVAS.SelectedIndexChanged
        Dim NIva As String
        Dim DescIva As String
        Dim Taxa As String = ""
        Dim TabelaT As String = "TAXAS"
        ' PROCURA OS DADOS DA TAXA/IVA
        Dim CliT As New SqlConnection
        CliT.ConnectionString = ClsLigacaoSql.StrQueryLig
        CliT.Open()
        Dim ValorCmb As String
        ' AVALIA SE O CAMPO IVAS ESTÁ VAZIO OU NÃO
        ValorCmb = CmbIVAS.Text
        If ValorCmb.Trim = "" Then
            ValorCmb = TxtIva.Text
        Else
            ValorCmb = CmbIVAS.Text
            ' Relies on the "Descricao (Taxa% )" item format built in the load handler. For
            ' example, "X (23% )" gives "X". A description that itself contains "(" is cut at its
            ' first "(".
            ValorCmb = ValorCmb.Substring(0, CmbIVAS.Text.IndexOf("(")).Trim
        End If
        Dim StrSqlT As String = "SELECT TOP 1 *" &
                            " FROM " & TabelaT & " WITH(NOLOCK)" &
                            " WHERE CODEMPRESA = @CODEMPRESA AND" &
                            " DESCRICAO = @DESCRICAO"
        Dim CmdT As SqlCommand = New SqlCommand(StrSqlT, CliT)
        CmdT.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        CmdT.Parameters.AddWithValue("@DESCRICAO", ValorCmb)
        Dim DtrT As SqlDataReader = CmdT.ExecuteReader
        If DtrT.HasRows Then
            DtrT.Read()
            NIva = DtrT("Numero")
            TxtIva.Text = NIva
            DescIva = DtrT("Descricao")
            Taxa = DtrT("Taxa")
        Else
            NIva = ""
            DescIva = ""
        End If
        CliT.Close()
        CmdT.Dispose()
        ' From here on, any error skips its statement. If TxtDescIva is empty, Substring with
        ' length -1 fails and valorOriginal stays empty, so any found rate counts as a change.
        On Error Resume Next
        ' Aqui é para o valor ORIGINAL
        Dim valorOriginal As String = TxtDescIva.Text
        ' TxtDescIva holds "Desc - 23 %" (see below). Dropping the last character and keeping the
        ' text after the last "-" leaves " 23 ", which is trimmed to "23" when compared with Taxa.
        valorOriginal = valorOriginal.Substring(0, valorOriginal.Length - 1)
        valorOriginal = valorOriginal.Split("-").Last()
        ' Aqui é para o valor SOLICITADO

        Dim solicitado As String = Taxa
        TxtIva.Text = NIva
        ' Produces "Desc - 23 %". When no rate matched, NIva is empty and the check below clears
        ' both boxes.
        TxtDescIva.Text = DescIva & " - " & Taxa & " %"
        If Trim(TxtIva.Text) = "" Then
            TxtIva.Text = ""
            TxtDescIva.Text = ""
        End If
        PnlIVASEscolha.Visible = False
        TxtIva.Select()
        ' Only the percentages are compared, so switching to another rate with the same percentage
        ' does not call VerificaAlteracoes.
        If valorOriginal.Trim <> solicitado.Trim Then VerificaAlteracoes(sender)

    End Sub

    Private Sub DGVFamilias_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVFamilias.CellFormatting
        Dim CorDaLinha = Color.White
        Dim fonte As Font
        ' Recolours every row on each cell format, so the alternating white and WhiteSmoke pattern
        ' follows the current row order, even after filtering.
        For Each linha As DataGridViewRow In DGVFamilias.Rows
            linha.DefaultCellStyle.BackColor = CorDaLinha
            CorDaLinha = If(CorDaLinha = Color.White, Color.WhiteSmoke, Color.White)
        Next

        ' Atribui fonte ao DGVFamilias
        fonte = New Font(DGVFamilias.Font, FontStyle.Bold)
        ' Only cells in selected rows are drawn in bold.
        If (DGVFamilias.Rows(e.RowIndex).Selected = True) Then
            e.CellStyle.Font = fonte
        Else
            fonte = New Font(DGVFamilias.Font, FontStyle.Bold)
        End If

    End Sub

    Private Sub DGVArtigos_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVArtigos.CellFormatting
        Dim CorDaLinha = Color.White
        Dim fonte As Font
        ' Recolours every row on each cell format, so the alternating pattern follows the current
        ' row order.
        For Each linha As DataGridViewRow In DGVArtigos.Rows
            linha.DefaultCellStyle.BackColor = CorDaLinha
            CorDaLinha = If(CorDaLinha = Color.White, Color.WhiteSmoke, Color.White)
        Next

        ' Mono repaints the grid for every new Font assigned, even an equal one, and each repaint
        ' formats again, so the font is set only when it differs.
        Dim FonteGrelha As New Font("Segoe UI; 8pt; style=Bold", 8)
        If Not DGVArtigos.Font.Equals(FonteGrelha) Then DGVArtigos.Font = FonteGrelha

        ' Atribui fonte ao DGVArtigos
        fonte = New Font(DGVArtigos.Font, FontStyle.Bold)
        If (DGVArtigos.Rows(e.RowIndex).Selected = True) Then
            e.CellStyle.Font = fonte

            If DGVArtigos.Columns(e.ColumnIndex).Name = "Enviar" Then
                If e.Value IsNot Nothing Then
                    ' With the comparison below, True converts to -1, so only a stored -1 shows
                    ' the dot. A 0, any other number or a NULL flag (articles received as new rows
                    ' have none) gets a 1x1 bitmap so the cell shows no image rather than the
                    ' number. Selected rows use the _Bra image and other rows the _Ver image.
                    If Not IsDBNull(e.Value) AndAlso CInt(e.Value) = True Then
                        e.Value = My.Resources.circulo_5x5_Bra
                    Else
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If
            If DGVArtigos.Columns(e.ColumnIndex).Name = "Flg_Preco" Then
                If e.Value IsNot Nothing Then
                    If Not IsDBNull(e.Value) AndAlso CInt(e.Value) = True Then
                        e.Value = My.Resources.circulo_5x5_Bra
                    Else
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If
        Else
            fonte = New Font(DGVArtigos.Font, FontStyle.Bold)
            If DGVArtigos.Columns(e.ColumnIndex).Name = "Enviar" Then
                If e.Value IsNot Nothing Then
                    If Not IsDBNull(e.Value) AndAlso CInt(e.Value) = True Then
                        e.Value = My.Resources.circulo_5x5_Ver
                    Else
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If
            If DGVArtigos.Columns(e.ColumnIndex).Name = "Flg_Preco" Then
                If e.Value IsNot Nothing Then
                    If Not IsDBNull(e.Value) AndAlso CInt(e.Value) = True Then
                        e.Value = My.Resources.circulo_5x5_Ver
                    Else
                        e.Value = New Bitmap(1, 1)
                    End If
                End If
            End If
        End If

        If (DGVArtigos.Rows(e.RowIndex).Selected = True) Then
            e.CellStyle.Font = fonte

            ' In selected rows, any non-null value shows the white delete icon, and a null value
            ' shows the grey one.
            If DGVArtigos.Columns(e.ColumnIndex).Name = "Column1" Then
                If e.Value IsNot Nothing Then
                    e.Value = My.Resources.eliminar_12x12_white
                Else
                    e.Value = My.Resources.eliminar_10x10_Grey
                End If
            End If
        Else
        End If

    End Sub

    Private Sub FrmArtigosV2_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ClsRoundObjetos.ArredondaObjetos(PnlEsqPrincipal)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)
        ' REFAZ O TAMANHO DO ROWHEIGHT
        ' GARANTE QUE AS LINHAS MANTEM OS 30PX DE ALTURA
        For Linha% = 0 To DGVFamilias.Rows.Count - 1
            Dim row As DataGridViewRow = DGVFamilias.Rows(Linha)
            row.Height = 30
        Next

        ' REFAZ O TAMANHO DO ROWHEIGHTS
        ' GARANTE QUE AS LINHAS MANTEM OS 30PX DE ALTURA
        For Linha% = 0 To DGVArtigos.Rows.Count - 1
            Dim row As DataGridViewRow = DGVArtigos.Rows(Linha)
            row.Height = 30
        Next

    End Sub

    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        ' CRIADO 11/04/2019
        ' BOTÃO VOLTAR - PARA QUANDO SE VOLTA DE FICHA PARA LISTA
        '                PARA QUANDO SE CANCELA A CRIAÇÃO DE ARTIGO NOVO
        '                PARA QUANDO SE CANCELA A CRIAÇÃO DE NOVA FICHA DE EDIÇÃO DE FAMILIAS
        Me.Close()

        'Abre Hierarquia
        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) = True Then
            Dim LP As New FrmOrganigramaV3
            ' FAZ COM QUE O FORMULÁRIO SEJA AVULSO A ESSE SEGUNDO PARAMETRO
            LP.TopLevel = False
            LP.AutoSize = True
            ' FAZ COM QUE O FORMULÁRIO ABRA COMO EM MODO ACOPLADO
            LP.Dock = DockStyle.Fill
            ' DEFINE QUE O FORMULÁRIO ABRE NA MAIN FORM NO ELEMENTO 'PNLGLOBAL'
            FrmPrincipalV2.PnlGlobal.Controls.Add(LP)
            ' ATIVA A ABERTURA DA FORM
            LP.Show()
        Else
            Dim LP As New FrmOrganigramaV3
            ' FAZ COM QUE O FORMULÁRIO SEJA AVULSO A ESSE SEGUNDO PARAMETRO
            LP.TopLevel = False
            LP.AutoSize = True
            ' FAZ COM QUE O FORMULÁRIO ABRA COMO EM MODO ACOPLADO
            LP.Dock = DockStyle.Fill
            ' DEFINE QUE O FORMULÁRIO ABRE NA MAIN FORM NO ELEMENTO 'PNLGLOBAL'
            FrmPrincipalV2.PnlGlobal.Controls.Add(LP)
            ' ATIVA A ABERTURA DA FORM
            LP.Show()
        End If
        FrmPrincipalV2.PnlGlobal.Select()

        'Retira a cor de Fundo dos botões das opções
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50

        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)

        'Retira a cor do texto dos botões das opções
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnLojas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUtilizadores)

        'Mete a imagem de HOME branco
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)

    End Sub

    Private Sub TxtProcurarFamilias_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.TextChanged
        FilterDataF()
    End Sub


    Private Sub TxtProcurarArtigos_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarArtigos.TextChanged
        FilterDataA(TxtProcurarArtigos.Text)
    End Sub

End Class
