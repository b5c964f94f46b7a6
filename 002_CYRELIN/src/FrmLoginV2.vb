Imports System.Data.SqlClient
Imports System.IO
''' <summary>
''' Login window that first checks the database connection. If the check fails, it shows only a
''' server-IP prompt. If it succeeds, it creates the database when needed, fills a list of active
''' operators and checks the typed credentials against OPERADORES. A successful check configures and
''' shows FrmPrincipalV2.
''' </summary>
Public Class FrmLoginV2

    ''' <summary>
    ''' Database name exposed to other code. It is the same text that BtnLogin_Click passes as a
    ''' literal to ClsCriarBD.VerificaBDExiste.
    ''' </summary>
    Public NomeBD As String = "CYRELIN"
    Private newpoint As Point

#Region "Load"
    ''' <summary>
    ''' Runs at startup and again from BtnLigacao_Click after a new IP is saved. Both branches set
    ''' the visibility of every panel control explicitly, so a second run fully switches between the
    ''' IP-prompt layout and the login layout whatever state the form was in.
    ''' </summary>
    Private Sub FrmLoginV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Traducoes is called once with an empty string before the individual lookups. Every
        ' language change in this form follows the same pattern, so the texts below are read after
        ' that call.
        ClsIdioma.Traducoes("")
        LblIndicacao1.Text = ClsIdioma.Traducoes("Não foi encontrada ligação")
        LblIndicacao2.Text = ClsIdioma.Traducoes("à base de dados")
        LblIntroduzaLiga1.Text = ClsIdioma.Traducoes("Introduza um IP válido para")
        LblIntroduzaLiga2.Text = ClsIdioma.Traducoes("realizar a ligação")
        LblIP.Text = ClsIdioma.Traducoes("IP")
        BtnLigacao.Text = ClsIdioma.Traducoes("CONECTAR")

        ' When TestarLigacao reports no connection, only the IP-entry controls are shown. The
        ' login fields, the user-list icon and the back controls are hidden, so no query against
        ' OPERADORES can be started from this layout.
        If ClsLigacaoSql.TestarLigacao() = False Then

            ClsCores.CorFundo_Vermelho(RSLogo)
            ClsCores.CorFundo_Vermelho(PBLogo)
            ClsCores.CorFundo_Vermelho(PBEmpresa)
            ClsCores.CorFundo_Vermelho(LblVersao)
            ClsCores.CorFundo_Cinza(PBRoundBottom)
            ClsCores.CorBorder_Vermelho(RSEntrar)
            ClsRoundObjetos.ArredondaObjetos(BtnLogin)
            RSLigacao.Visible = True
            LblIndicacao1.Visible = True
            LblIndicacao2.Visible = True
            LblIntroduzaLiga1.Visible = True
            LblIntroduzaLiga2.Visible = True
            LblIP.Visible = True
            RSIPLigacao.Visible = True
            TxtIPLigacao.Visible = True
            ' Focus goes to the IP box so the user can type the server address straight away.
            TxtIPLigacao.Select()
            BtnLigacao.Visible = True
            LblUtilizador.Visible = False
            TxtUtilizador.Visible = False
            LblPassword.Visible = False
            TxtPassword.Visible = False
            PBLogin.Visible = False
            BtnLogin.Visible = False
            PBListUtilizadores.Visible = False
            RSLigaIP.Visible = True
            PBFechar.Visible = False
            LblVoltar.Visible = False
            PBVoltar.Visible = False

        Else

            ' Connection is available, so the IP prompt is hidden and the username/password
            ' controls are shown instead.
            RSLigacao.Visible = False
            LblIndicacao1.Visible = False
            LblIndicacao2.Visible = False
            LblIntroduzaLiga1.Visible = False
            LblIntroduzaLiga2.Visible = False
            LblIP.Visible = False
            RSIPLigacao.Visible = False
            TxtIPLigacao.Visible = False
            BtnLigacao.Visible = False
            LblUtilizador.Visible = True
            TxtUtilizador.Visible = True
            LblPassword.Visible = True
            TxtPassword.Visible = True
            PBLogin.Visible = True
            BtnLogin.Visible = True
            PBListUtilizadores.Visible = True
            RSLigaIP.Visible = False

            'INICIALIZAÇÃO VARS PARA CRIAÇÃO BD E TABELAS
            Dim dir As String = Path.GetDirectoryName(System.Environment.GetCommandLineArgs()(0))
            Dim FilLocal As String = dir + "\CYRELIN.ini"

            ClsCores.CorFundo_Vermelho(RSLogo)
            ClsCores.CorFundo_Vermelho(PBLogo)
            ClsCores.CorFundo_Vermelho(PBEmpresa)
            ClsCores.CorFundo_Vermelho(LblVersao)
            ClsCores.CorFundo_Cinza(PBRoundBottom)
            ClsCores.CorBorder_Vermelho(RSEntrar)
            ClsRoundObjetos.ArredondaObjetos(BtnLogin)


            'CRIAÇÃO DA BD
            If Not (File.Exists(dir + "\CYRELIN.ini") = True) Or My.Settings.PrimeiraVezBD = True Then
                ClsCriarBD.Criar_Base_de_Dados()
                ClsCriarTabelas.Criar_Tabelas()
                My.Settings.PrimeiraVezBD = False
                My.Settings.Save()
                ' File.Create returns an open FileStream. Disposing it at once leaves only an
                ' empty marker file behind without keeping a handle on it.
                File.Create(FilLocal).Dispose()
            End If

            'verificação da transição de versão free para a versão com base de dados
            If My.Settings.VersaoAposFree = True Then

                ClsCriarBD.Criar_Base_de_Dados()
                ClsCriarTabelas.Criar_Tabelas()
                My.Settings.VersaoAposFree = False
                My.Settings.Save()

            End If

            UpdateNullImage()
            UpdatePerfilNull()

            ' Pre-fills the last successful login name unless the saved value is empty or only
            ' spaces. Setting Text here also raises TxtUtilizador_TextChanged.
            If Not Trim(My.Settings.NomeLogin) = "" Then
                TxtUtilizador.Text = My.Settings.NomeLogin
            End If
            ' Password is always cleared on load, including when Load is re-run after an IP
            ' change.
            TxtPassword.Text = ""
            LblUtilizador.Select()

            ClsIdioma.Traducoes("")
            LblRecuperarPass.Text = ClsIdioma.Traducoes("Recuperar Password")
            LblWelcome.Text = ClsIdioma.Traducoes("Bem vindo ao")
            LblWelcome2.Text = ClsIdioma.Traducoes("CYRELIN").ToUpper
            LblInfo1.Text = ClsIdioma.Traducoes("Introduza o seu nome")
            Lblinfo2.Text = ClsIdioma.Traducoes("de Utilizador")
            LblUtilizador.Text = ClsIdioma.Traducoes("Utilizador")
            LblPassword.Text = ClsIdioma.Traducoes("Password")
            LblDesignRegistados.Text = ClsIdioma.Traducoes("Utilizadores Registados")
            LblDesignSelecao.Text = ClsIdioma.Traducoes("Selecione o Utilizador pretendido")
            LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
            LblRecuperarPassword.Text = ClsIdioma.Traducoes("Recuperar Password")
            LblRecPassDesign.Text = ClsIdioma.Traducoes("Introduza o email associado ao seu utilizador")

            ClsRoundObjetos.ArredondaObjetos(PnlDireitoPrincipal)
            ' Window title combines the file version with FREE or PRO depending on the VrsFREE
            ' setting.
            If My.Settings.VrsFREE = True Then
                Me.Text = "CYRELIN - V." + ClsIdioma.FileVersion + " | FREE"
            Else
                Me.Text = "CYRELIN - V." + ClsIdioma.FileVersion + " | PRO"
            End If

            ' Headers are hidden because the grid is used as a plain picker list rather than a
            ' table.
            DGVUtilizadores.ColumnHeadersVisible = False

            Dim sQL_table As String = "OPERADORES"
            Dim sQLConnectionString As String = ""
            Dim sQL_Update As String = ""
            Dim sQLConnection = ClsLigacaoSql.StrQueryLig
            ' Only active operators (ACTIVOOP = 1) are listed, with their image and code. The
            ' NOLOCK table hint makes SQL Server read without taking shared locks, so rows still
            ' being written by another transaction can appear.
            Dim sQLCommand As String = "Select IMAGEM, CODOP FROM " & sQL_table & " With (NOLOCK) WHERE ACTIVOOP = 1"

            Dim sQLConn As New SqlConnection(sQLConnection)
            sQLConn.Open()

            Dim cmd As New SqlCommand(sQLCommand, sQLConn)
            Dim da As New SqlDataAdapter(cmd)
            Dim cb As New SqlCommandBuilder(da)
            Dim ds As New DataSet()

            ' Fill copies the rows into a disconnected DataTable named OPERADORES, which is why
            ' the connection can be closed and disposed straight after while the grid still shows
            ' the data.
            da.Fill(ds, sQL_table)
            Dim tbl As DataTable = ds.Tables(sQL_table)
            sQLConn.Close()
            sQLConn.Dispose()

            ' Grid is bound to the filled table. DGVUtilizadores_CellMouseClick later reads the
            ' CodOp column from the selected row.
            DGVUtilizadores.DataSource = ds.Tables(sQL_table)
            DGVUtilizadores.ReadOnly = True
            DGVUtilizadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVUtilizadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVUtilizadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVUtilizadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            DGVUtilizadores.AllowUserToResizeRows = False

        End If
        ' Runs after either branch, once all the branch-specific visibility and focus changes are
        ' done.
        TxtPassword.Select()


    End Sub
#End Region

#Region "Login"
    ''' <summary>
    ''' Validates that a username was typed, then looks for an OPERADORES row matching both username
    ''' and password. On a match it hides this form, applies the user's language, lays out and
    ''' translates FrmPrincipalV2, loads the user photo and opens the organigram inside the main
    ''' form. Otherwise it shows a message and clears the password.
    ''' </summary>
    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click

        ' Database existence is checked before any credentials query runs, using the literal
        ' database name.
        ClsCriarBD.VerificaBDExiste("CYRELIN")

        ' Only a zero-length name takes this error path. A name made only of spaces passes to the
        ' query; the whitespace case is handled visually by TxtUtilizador_TextChanged instead.
        If TxtUtilizador.Text.Length = 0 Then
            LblErroLoginNome.Visible = True
            LblErroLoginNome.Text = ClsIdioma.Traducoes("Indique o Utilizador") + "!"
            ClsCores.CorTextos_Vermelho(LblErroLoginNome)
            ClsCores.CorTextos_Vermelho(LblUtilizador)
            PBErrologin.Visible = True
            ClsCores.CorBorder_Vermelho(RSUtilizador_2)
            TxtUtilizador.Focus()
            ClsCores.CorBorder_Branco(BtnLogin)
            ClsCores.CorTextos_Preto(BtnLogin)
            ClsCores.CorFundo_Branco(BtnLogin)
            RSEntrar.Visible = False
            PBLogin.Visible = True
            PBErrologin.BringToFront()
        Else
            ClsCores.CorTextos_Preto(LblUtilizador)
            ClsCores.CorBorder_CinzaClarinho(RSUtilizador_2)
            ClsCores.CorBorder_Branco(BtnLogin)
            ClsCores.CorTextos_Preto(BtnLogin)
            ClsCores.CorFundo_Branco(BtnLogin)
            LblErroLoginNome.Visible = False
            PBErrologin.Visible = False

            Dim sQLConnection As String = ClsLigacaoSql.StrQueryLig
            ' Username and password are sent as parameters rather than concatenated into the SQL
            ' text. ExecuteScalar returns only the first column of the first matching row, or
            ' Nothing when no row matches.
            Dim sQLCommand As String = "SELECT * FROM OPERADORES With (NOLOCK) WHERE CODOP=@Username And PASSOP=@Password"

            Using sQLConn As New SqlConnection(sQLConnection)
                Using cmd As New SqlCommand(sQLCommand, sQLConn)
                    sQLConn.Open()
                    cmd.Parameters.AddWithValue("@Username", TxtUtilizador.Text)
                    cmd.Parameters.AddWithValue("@Password", TxtPassword.Text)
                    Dim resultado As String = ""
                    resultado = CStr(cmd.ExecuteScalar())

                    ' Visual Basic string comparison treats Nothing as an empty string, so no
                    ' match gives "" > "" which is False. A matching row whose first column holds,
                    ' for example, "ana" gives True and the login proceeds.
                    If resultado > "" Then
                        ' The login form is hidden, not closed, because its FormClosing handler
                        ' ends the whole process.
                        Me.Hide()

                        Dim connImagem As SqlConnection
                        Dim sQLImagem As String
                        Dim cmdImagem As SqlCommand
                        Dim reader As SqlDataReader
                        ' IdiomaUser returns the user's language with an underscore separator. The
                        ' Select Case maps each recognised value to the hyphenated culture name
                        ' stored in settings. Any other value, including an empty one, falls back
                        ' to pt-PT.
                        Dim Language As String = IdiomaUser(TxtUtilizador.Text)

                        Select Case Language
                            Case "pt_PT"
                                My.Settings.Linguagem = "pt-PT"
                                My.Settings.Save()
                                ClsIdioma.Traducoes("")
                            Case "es_ES"
                                My.Settings.Linguagem = "es-ES"
                                My.Settings.Save()
                                ClsIdioma.Traducoes("")
                            Case "fr_FR"
                                My.Settings.Linguagem = "fr-FR"
                                My.Settings.Save()
                                ClsIdioma.Traducoes("")
                            Case "en_GB"
                                My.Settings.Linguagem = "en-GB"
                                My.Settings.Save()
                                ClsIdioma.Traducoes("")
                            Case "de_DE"
                                My.Settings.Linguagem = "de-DE"
                                My.Settings.Save()
                                ClsIdioma.Traducoes("")
                            Case Else
                                My.Settings.Linguagem = "pt-PT"
                                My.Settings.Save()
                                ClsIdioma.Traducoes("")
                        End Select

                        ' Stored here and persisted by the My.Settings.Save call further down, so
                        ' the next Load can pre-fill this name.
                        My.Settings.NomeLogin = TxtUtilizador.Text
                        ' The button bar takes BtnArtigos' height and top before BtnArtigos is
                        ' resized to 50 below. Moving these two lines after the resize would
                        ' change the bar's height.
                        My.Forms.FrmPrincipalV2.PnlBarraBotoes.Height = My.Forms.FrmPrincipalV2.BtnArtigos.Height
                        My.Forms.FrmPrincipalV2.PnlBarraBotoes.Top = My.Forms.FrmPrincipalV2.BtnArtigos.Top
                        ' Left panel and every menu button are given the same 240-pixel width, so
                        ' the buttons fill the panel exactly.
                        My.Forms.FrmPrincipalV2.PnlEsquerdo.Width = 240
                        My.Forms.FrmPrincipalV2.PBFoto.Left = 4
                        My.Forms.FrmPrincipalV2.PBTerminarSessao.Left = 17
                        My.Forms.FrmPrincipalV2.BtnArtigos.Width = 240
                        My.Forms.FrmPrincipalV2.BtnArtigos.Height = 50
                        My.Forms.FrmPrincipalV2.BtnFamilias.Width = 240
                        My.Forms.FrmPrincipalV2.BtnFamilias.Height = 50
                        My.Forms.FrmPrincipalV2.BtnLojas.Width = 240
                        My.Forms.FrmPrincipalV2.BtnLojas.Height = 50
                        My.Forms.FrmPrincipalV2.BtnDepartamentos.Width = 240
                        My.Forms.FrmPrincipalV2.BtnDepartamentos.Height = 50
                        My.Forms.FrmPrincipalV2.BtnUnidades.Width = 240
                        My.Forms.FrmPrincipalV2.BtnUnidades.Height = 50
                        My.Forms.FrmPrincipalV2.BtnTaxas.Width = 240
                        My.Forms.FrmPrincipalV2.BtnTaxas.Height = 50
                        My.Forms.FrmPrincipalV2.BtnUtilizadores.Width = 240
                        My.Forms.FrmPrincipalV2.BtnUtilizadores.Height = 50
                        My.Forms.FrmPrincipalV2.BtnVisualizacao.Width = 240
                        My.Forms.FrmPrincipalV2.BtnVisualizacao.Height = 50
                        My.Forms.FrmPrincipalV2.BtnImportacaoArtigos.Width = 240
                        My.Forms.FrmPrincipalV2.BtnImportacaoArtigos.Height = 50
                        My.Forms.FrmPrincipalV2.BtnOutros.Width = 240
                        My.Forms.FrmPrincipalV2.BtnOutros.Height = 50
                        My.Forms.FrmPrincipalV2.PBMax.Visible = False
                        My.Forms.FrmPrincipalV2.LblAtalhosOcultos.Text = ClsIdioma.Traducoes("Atalhos/Ocultos")
                        My.Forms.FrmPrincipalV2.LblStocks.Text = ClsIdioma.Traducoes("Stocks")
                        My.Forms.FrmPrincipalV2.LblTarefas.Text = ClsIdioma.Traducoes("Tarefas")
                        My.Forms.FrmPrincipalV2.LblVendedores.Text = ClsIdioma.Traducoes("Vendedores")
                        My.Forms.FrmPrincipalV2.LblMapas.Text = ClsIdioma.Traducoes("Mapas")
                        My.Forms.FrmPrincipalV2.LblModoPagamento.Text = ClsIdioma.Traducoes("Modo de Pagamento")
                        My.Forms.FrmPrincipalV2.LblPrecos.Text = ClsIdioma.Traducoes("Preços")
                        My.Forms.FrmPrincipalV2.LblPromocoes.Text = ClsIdioma.Traducoes("Promocoes")
                        My.Forms.FrmPrincipalV2.LblDocumentos.Text = ClsIdioma.Traducoes("Documentos")
                        My.Forms.FrmPrincipalV2.LblCartoes.Text = ClsIdioma.Traducoes("Cartões")
                        My.Forms.FrmPrincipalV2.LblFornecedores.Text = ClsIdioma.Traducoes("Fornecedores")
                        My.Forms.FrmPrincipalV2.LblNutrientes.Text = ClsIdioma.Traducoes("Nutrientes")
                        My.Forms.FrmPrincipalV2.LblClientes.Text = ClsIdioma.Traducoes("Clientes")
                        My.Forms.FrmPrincipalV2.LblOperadores.Text = ClsIdioma.Traducoes("Operadores")
                        My.Forms.FrmPrincipalV2.LblEspeciais.Text = ClsIdioma.Traducoes("Especiais")
                        My.Forms.FrmPrincipalV2.LblUtilizadores.Text = ClsIdioma.Traducoes("Utilizadores")
                        My.Forms.FrmPrincipalV2.LblCBarras.Text = ClsIdioma.Traducoes("Códigos de Barras")
                        My.Forms.FrmPrincipalV2.LblIsencoes.Text = ClsIdioma.Traducoes("Isenções")
                        My.Forms.FrmPrincipalV2.LblIngredientes.Text = ClsIdioma.Traducoes("Ingredientes")
                        My.Forms.FrmPrincipalV2.LblBemVindo.Text = My.Settings.NomeLogin.ToUpper
                        My.Forms.FrmPrincipalV2.LblUserName.Text = ClsIdioma.Traducoes("Utilizador")
                        ' Leading spaces push each label to the right so it does not overlap the
                        ' button's background icon assigned below.
                        My.Forms.FrmPrincipalV2.BtnArtigos.Text = "                 " + ClsIdioma.Traducoes("Artigos")
                        My.Forms.FrmPrincipalV2.BtnFamilias.Text = "                 " + ClsIdioma.Traducoes("Famílias")
                        My.Forms.FrmPrincipalV2.BtnLojas.Text = "                 " + ClsIdioma.Traducoes("Lojas")
                        My.Forms.FrmPrincipalV2.BtnDepartamentos.Text = "                 " + ClsIdioma.Traducoes("Departamentos")
                        My.Forms.FrmPrincipalV2.BtnUnidades.Text = "                 " + ClsIdioma.Traducoes("Unidades")
                        My.Forms.FrmPrincipalV2.BtnTaxas.Text = "                 " + ClsIdioma.Traducoes("Taxas")
                        My.Forms.FrmPrincipalV2.BtnUtilizadores.Text = "                 " + ClsIdioma.Traducoes("Utilizadores")
                        My.Forms.FrmPrincipalV2.BtnVisualizacao.Text = "                 " + ClsIdioma.Traducoes("Visualização")
                        My.Forms.FrmPrincipalV2.BtnImportacaoArtigos.Text = "                 " + ClsIdioma.Traducoes("Importar")
                        My.Forms.FrmPrincipalV2.BtnOutros.Text = "                 " + ClsIdioma.Traducoes("Outros")
                        ' V2 buttons receive the same translated captions without the padding
                        ' spaces.
                        My.Forms.FrmPrincipalV2.BtnArtigosV2.Text = ClsIdioma.Traducoes("Artigos")
                        My.Forms.FrmPrincipalV2.BtnFamiliasV2.Text = ClsIdioma.Traducoes("Famílias")
                        My.Forms.FrmPrincipalV2.BtnLojasV2.Text = ClsIdioma.Traducoes("Lojas")
                        My.Forms.FrmPrincipalV2.BtnDepartamentosV2.Text = ClsIdioma.Traducoes("Departamentos")
                        My.Forms.FrmPrincipalV2.BtnUnidadesV2.Text = ClsIdioma.Traducoes("Unidades")
                        My.Forms.FrmPrincipalV2.BtnTaxasV2.Text = ClsIdioma.Traducoes("Taxas")
                        My.Forms.FrmPrincipalV2.BtnUtilizadoresV2.Text = ClsIdioma.Traducoes("Utilizadores")
                        My.Forms.FrmPrincipalV2.BtnVisualizacaoV2.Text = ClsIdioma.Traducoes("Visualização")
                        My.Forms.FrmPrincipalV2.BtnImportacaoArtigosV2.Text = ClsIdioma.Traducoes("Importar")
                        ' Each main menu button gets its coloured icon as background image, set
                        ' after the padded captions above.
                        My.Forms.FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.Resources.artigos_menu_color_50x50
                        My.Forms.FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.Resources.familia_menu_color_50x50
                        My.Forms.FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.Resources.loja_menu_color_50x50
                        My.Forms.FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.Resources.departamento_menu_color_50x50
                        My.Forms.FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.Resources.unidades_menu_color_50x50
                        My.Forms.FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.Resources.taxa_menu_color_50x50
                        My.Forms.FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.Resources.utilizadores_menu_color_50x50
                        My.Forms.FrmPrincipalV2.BtnVisualizacao.BackgroundImage = My.Resources.Resources.visualizacao_menu_color
                        My.Forms.FrmPrincipalV2.BtnImportacaoArtigos.BackgroundImage = My.Resources.Resources.importar_menu_color
                        My.Forms.FrmPrincipalV2.BtnOutros.BackgroundImage = My.Resources.Resources.outros_menu_color
                        ' Every side-menu button is reset to the grey side-menu background with
                        ' white text, giving a uniform starting state whenever the main form is
                        ' configured here.
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnArtigos)
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnFamilias)
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnLojas)
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnDepartamentos)
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnUnidades)
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnTaxas)
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnUtilizadores)
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnVisualizacao)
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnImportacaoArtigos)
                        ClsCores.CorFundo_CinzaMenuLateral(My.Forms.FrmPrincipalV2.BtnOutros)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnArtigos)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnFamilias)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnLojas)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnDepartamentos)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnUnidades)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnTaxas)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnUtilizadores)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnVisualizacao)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnImportacaoArtigos)
                        ClsCores.CorTextos_Branco(My.Forms.FrmPrincipalV2.BtnOutros)
                        My.Forms.FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.Resources.empresa_16x16
                        ClsCores.CorFundo_Cinza(My.Forms.FrmPrincipalV2.PBEmpresa)
                        ClsCores.CorFundo_Cinza(My.Forms.FrmPrincipalV2.PBAllEmpresas)
                        ClsCores.CorTextos_Preto(My.Forms.FrmPrincipalV2.LblNEmpr)
                        ClsCores.CorFundo_Cinza(My.Forms.FrmPrincipalV2.LblNEmpr)
                        ' Home starts highlighted in red with a white icon, while Config uses the
                        ' dark icon on grey.
                        My.Forms.FrmPrincipalV2.PBHome.Image = My.Resources.Resources.home_white
                        ClsCores.CorFundo_Vermelho(My.Forms.FrmPrincipalV2.PBHome)
                        My.Forms.FrmPrincipalV2.PBConfig.Image = My.Resources.Resources.Config_dark
                        ClsCores.CorFundo_Cinza(My.Forms.FrmPrincipalV2.PBConfig)
                        My.Forms.FrmPrincipalV2.PBLogoTexto.Visible = True
                        My.Forms.FrmPrincipalV2.LblSair.Text = ClsIdioma.Traducoes("Sair")
                        My.Forms.FrmPrincipalV2.LblEmpr.Text = ClsIdioma.Traducoes("Empresa")
                        My.Forms.FrmPrincipalV2.LblNEmpr.Text = ClsIdioma.Traducoes("Empresa")

                        ' A second connection reads the logged-in user's photo. ISNULL turns a
                        ' NULL image into an empty value, which arrives as a zero-length byte
                        ' array and selects the default picture.
                        connImagem = New SqlConnection() With {.ConnectionString = ClsLigacaoSql.StrQueryLig}
                        connImagem.Open()
                        sQLImagem = "Select ISNULL(IMAGEM,'') AS IMAGEM FROM OPERADORES WHERE CODOP = @Username"
                        cmdImagem = New SqlCommand(sQLImagem, connImagem)
                        cmdImagem.Parameters.AddWithValue("@Username", TxtUtilizador.Text)
                        reader = cmdImagem.ExecuteReader()
                        ' With no row for the username, PBFoto keeps whatever image it already
                        ' had.
                        If reader.HasRows Then
                            reader.Read()
                            Dim imagemBytes As Byte() = CType(reader("Imagem"), Byte())
                            ' The MemoryStream is left open because GDI+ needs the source stream
                            ' to stay open for as long as an Image created by Image.FromStream is
                            ' in use.
                            Dim ms As New MemoryStream(imagemBytes)
                            If imagemBytes.Length = 0 Then
                                My.Forms.FrmPrincipalV2.PBFoto.Image = My.Resources.Resources.UserSemFotoUsers
                            Else
                                My.Forms.FrmPrincipalV2.PBFoto.Image = Image.FromStream(ms)
                            End If
                        End If
                        connImagem.Close()

                        ' Persists NomeLogin and any language change made by the Select Case
                        ' above.
                        My.Settings.Save()
                        ' Called before the main form is shown, after the user and language are
                        ' settled.
                        UpdateEmprCDecimais()
                        My.Forms.FrmPrincipalV2.Show()

                        ' Both results create a new FrmOrganigramaV3. TopLevel must be False
                        ' before a Form can be added to another control's Controls collection, and
                        ' Dock Fill makes it occupy the whole of PnlGlobal.
                        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then
                            Dim frmOrganigrama As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
                            frmOrganigrama.Dock = DockStyle.Fill
                            My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Add(frmOrganigrama)
                            frmOrganigrama.Show()
                        Else
                            Dim frmOrganigramaNovo As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
                            frmOrganigramaNovo.Dock = DockStyle.Fill
                            My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Add(frmOrganigramaNovo)
                            frmOrganigramaNovo.Show()
                        End If
                        My.Forms.FrmPrincipalV2.PnlGlobal.Select()
                    Else
                        ' On failure the username is kept and the password is cleared and focused,
                        ' so only the password needs retyping.
                        MsgBox(ClsIdioma.Traducoes("Utilizador e/ou password errados") + "!", vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        Dim utilizador As String = TxtUtilizador.Text
                        TxtUtilizador.Text = utilizador
                        TxtPassword.Select()
                        TxtPassword.Text = ""
                    End If
                End Using
            End Using
        End If

    End Sub
#End Region

#Region "HoverButoes"
    ''' <summary>
    ''' Hovering shows the red RSEntrar outline in place of the PBLogin icon. BtnLogin_MouseLeave
    ''' reverses exactly these changes.
    ''' </summary>
    Private Sub BtnLogin_MouseHover(sender As Object, e As EventArgs) Handles BtnLogin.MouseHover
        ClsCores.CorBorder_Vermelho(BtnLogin)
        RSEntrar.Visible = True
        PBLogin.Visible = False
    End Sub

    Private Sub BtnLogin_MouseLeave(sender As Object, e As EventArgs) Handles BtnLogin.MouseLeave
        ClsCores.CorBorder_Branco(BtnLogin)
        ClsCores.CorTextos_Preto(BtnLogin)
        ClsCores.CorFundo_Branco(BtnLogin)
        RSEntrar.Visible = False
        PBLogin.Visible = True
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to MouseDown, so it runs before BtnLogin_Click. It
    ''' switches the button text to white and hides the hover outline.
    ''' </summary>
    Private Sub BtnLogin_MouseClick(sender As Object, e As MouseEventArgs) Handles BtnLogin.MouseDown
        ClsCores.CorBorder_Branco(BtnLogin)
        ClsCores.CorTextos_Branco(BtnLogin)
        RSEntrar.Visible = False
    End Sub
#End Region

#Region "BtnFechar"
    ''' <summary>
    ''' Environment.Exit(0) terminates the whole process, not just this form. Closing the login
    ''' window therefore always ends the application.
    ''' </summary>
    Private Sub FrmLoginV2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Environment.Exit(0)
    End Sub
#End Region

#Region "Traduções"
    ''' <summary>
    ''' Each flag button only stores a culture name, saves it and calls Traducoes with an empty
    ''' string. None of these handlers reassign any label text on this form.
    ''' </summary>
    Private Sub PBPT_Click(sender As Object, e As EventArgs) Handles PBPT.Click
        My.Settings.Linguagem = "pt-PT"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
    End Sub

    Private Sub PBES_Click(sender As Object, e As EventArgs) Handles PBES.Click
        My.Settings.Linguagem = "es-ES"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
    End Sub

    Private Sub PBFR_Click(sender As Object, e As EventArgs) Handles PBFR.Click
        My.Settings.Linguagem = "fr-FR"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
    End Sub

    Private Sub PBEN_Click(sender As Object, e As EventArgs) Handles PBEN.Click
        My.Settings.Linguagem = "en-GB"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
    End Sub

    Private Sub PBDE_Click(sender As Object, e As EventArgs) Handles PBDE.Click
        My.Settings.Linguagem = "de-DE"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
    End Sub
#End Region

#Region "PB User Registados"
    ''' <summary>
    ''' Closes the registered-users overlay and restores the login controls. The back label and back
    ''' icon also route here.
    ''' </summary>
    Private Sub PBFechar_Click(sender As Object, e As EventArgs) Handles PBFechar.Click
        RSUserRegist.Visible = False
        LblDesignRegistados.Visible = False
        LblDesignSelecao.Visible = False
        DGVUtilizadores.Visible = False
        PBFechar.Visible = False
        LblVoltar.Visible = False
        PBVoltar.Visible = False
        LblWelcome2.Visible = True
        PBLogin.Visible = True
        BtnLogin.Visible = True
        TxtPassword.Text = ""
        PBListUtilizadores.Visible = True

        ' The error icon is hidden when the list opens, so it is shown again only if the username
        ' error is still visible.
        If LblErroLoginNome.Visible = True Then
            PBErrologin.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the registered-users overlay over the login controls. The error icon is hidden so it
    ''' does not draw on top of the list.
    ''' </summary>
    Private Sub PBListUtilizadores_Click(sender As Object, e As EventArgs) Handles PBListUtilizadores.Click
        If (PBErrologin.Visible = True) Then
            PBErrologin.Hide()
        End If
        RSUserRegist.Visible = True
        LblDesignRegistados.Visible = True
        LblDesignSelecao.Visible = True
        DGVUtilizadores.Visible = True
        PBFechar.Visible = True
        LblVoltar.Visible = True
        PBVoltar.Visible = True
        LblWelcome2.Visible = False
        PBLogin.Visible = False
        BtnLogin.Visible = False
        PBListUtilizadores.Visible = False
        ' Row height is reapplied to every row each time the list opens, so every row present is
        ' 45 pixels tall.
        For i = 0 To DGVUtilizadores.Rows.Count - 1
            With DGVUtilizadores.Rows.Item(i)
                .Height = 45
            End With
        Next
    End Sub
#End Region

#Region "txtUtilizador Login"
    ''' <summary>
    ''' A non-blank name clears the error styling. An empty or spaces-only name shows it and keeps
    ''' focus in the box. For example, "  " has Length 2 but trims to "", so it takes the error
    ''' path.
    ''' </summary>
    Private Sub TxtUtilizador_TextChanged(sender As Object, e As EventArgs) Handles TxtUtilizador.TextChanged
        If TxtUtilizador.Text.Length > 0 And Not TxtUtilizador.Text.Trim() = "" Then
            LblErroLoginNome.Visible = False
            ClsCores.CorTextos_Preto(LblErroLoginNome)
            ClsCores.CorTextos_Preto(LblUtilizador)
            PBErrologin.Visible = False
            ClsCores.CorBorder_Preto(RSUtilizador_2)
            ClsCores.CorBorder_Branco(BtnLogin)
            ClsCores.CorTextos_Preto(BtnLogin)
            ClsCores.CorFundo_Branco(BtnLogin)
            RSEntrar.Visible = False
            PBLogin.Visible = True
        Else
            LblErroLoginNome.Visible = True
            LblErroLoginNome.Text = ClsIdioma.Traducoes("Indique o Utilizador") + "!"
            ClsCores.CorTextos_Vermelho(LblErroLoginNome)
            ClsCores.CorTextos_Vermelho(LblUtilizador)
            PBErrologin.Visible = True
            ClsCores.CorBorder_Vermelho(RSUtilizador_2)
            TxtUtilizador.Focus()
            ClsCores.CorBorder_Branco(BtnLogin)
            ClsCores.CorTextos_Preto(BtnLogin)
            ClsCores.CorFundo_Branco(BtnLogin)
            RSEntrar.Visible = False
            PBLogin.Visible = True
            PBErrologin.BringToFront()
        End If
    End Sub
#End Region

#Region "Lista Utilizadores/Login"
    ''' <summary>
    ''' Clicking a row copies its CodOp value into the username box, which raises
    ''' TxtUtilizador_TextChanged. It then applies that user's language with the same mapping and
    ''' pt-PT fallback as BtnLogin_Click, and closes the overlay.
    ''' </summary>
    Private Sub DGVUtilizadores_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVUtilizadores.CellMouseClick

        TxtUtilizador.Text = DGVUtilizadores.CurrentRow.Cells("CodOp").Value
        Dim Language As String = IdiomaUser(TxtUtilizador.Text)

        Select Case Language
            Case "pt_PT"
                My.Settings.Linguagem = "pt-PT"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
            Case "es_ES"
                My.Settings.Linguagem = "es-ES"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
            Case "fr_FR"
                My.Settings.Linguagem = "fr-FR"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
            Case "en_GB"
                My.Settings.Linguagem = "en-GB"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
            Case "de_DE"
                My.Settings.Linguagem = "de-DE"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
            Case Else
                My.Settings.Linguagem = "pt-PT"
                My.Settings.Save()
                ClsIdioma.Traducoes("")
        End Select

        ' Only the back label is re-translated here, right after the language switch.
        LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        RSUserRegist.Visible = False
        LblDesignRegistados.Visible = False
        LblDesignSelecao.Visible = False
        DGVUtilizadores.Visible = False
        PBFechar.Visible = False
        LblWelcome2.Visible = True
        PBLogin.Visible = True
        BtnLogin.Visible = True
        TxtPassword.Text = ""
        LblVoltar.Visible = False
        PBVoltar.Visible = False
        PBListUtilizadores.Visible = True
        If (PBErrologin.Visible = True) Then
            PBErrologin.Show()
        End If
    End Sub


    ''' <summary>
    ''' Although named for DGVUnidades, this is wired to DGVUtilizadores. On every cell-formatting
    ''' event it walks all rows and alternates the back colour starting from White. Rows 0, 1 and 2
    ''' become White, WhiteSmoke and White, regardless of which cell triggered the event.
    ''' </summary>
    Private Sub DGVUnidades_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DGVUtilizadores.CellFormatting
        Dim cor As Color = Color.White
        For Each dgvr As DataGridViewRow In DGVUtilizadores.Rows
            dgvr.DefaultCellStyle.BackColor = cor
            cor = If(cor = Color.White, Color.WhiteSmoke, Color.White)
        Next
    End Sub

#End Region

#Region "BtnVoltar"
    ''' <summary>
    ''' Delegates to PBFechar_Click, which ignores both of its arguments, so passing Nothing for the
    ''' event args is enough.
    ''' </summary>
    Private Sub PBVoltar_Click(sender As Object, e As EventArgs) Handles PBVoltar.Click
        PBFechar_Click(PBFechar, Nothing)
    End Sub

    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click
        PBFechar_Click(PBFechar, Nothing)
    End Sub
    ''' <summary>
    ''' Shared hover for the back label, back icon and close icon. It swaps the back icon for the
    ''' red RSCancelarVer outline.
    ''' </summary>
    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover, PBVoltar.MouseHover, PBFechar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBVoltar.Visible = False
    End Sub

    ''' <summary>
    ''' Leaving the overlay area restores the back icon and hides the outline set by
    ''' LblVoltar_MouseHover.
    ''' </summary>
    Private Sub RSUserRegist_MouseLeave(sender As Object, e As EventArgs) Handles RSUserRegist.MouseLeave
        RSCancelarVer.Visible = False
        PBVoltar.Visible = True
    End Sub
#End Region

#Region "Recuperar Password"
    ''' <summary>
    ''' Shows the password-recovery panel and its email field on top of the login layout.
    ''' </summary>
    Private Sub LblRecuperarPass_Click(sender As Object, e As EventArgs) Handles LblRecuperarPass.Click

        RSRecuperarPass.Visible = True
        LblRecuperarPassword.Visible = True
        LblRecPassDesign.Visible = True
        LblEmail.Visible = True
        RSEmail.Visible = True
        TxtEmail.Visible = True
        BtnValidar.Visible = True
        PBValidar.Visible = True

    End Sub
#End Region

    ''' <summary>
    ''' Hovering the form border or the login button hides both the back outline and the back icon.
    ''' This handler also runs on BtnLogin.MouseHover alongside BtnLogin_MouseHover.
    ''' </summary>
    Private Sub RSBorderForm_MouseHover(sender As Object, e As EventArgs) Handles RSBorderForm.MouseHover, BtnLogin.MouseHover, PBLogin.MouseHover
        RSCancelarVer.Visible = False
        PBVoltar.Visible = False
    End Sub

    ''' <summary>
    ''' Enter or Down in the password box calls the login handler directly, with Nothing as the
    ''' event args. Up sends Shift+Tab to move focus back to the previous control.
    ''' </summary>
    Private Sub TxtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPassword.KeyDown
        If (e.KeyCode = Keys.Return) Or (e.KeyCode = Keys.Down) Then
            BtnLogin_Click(BtnLogin, Nothing)
        End If
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Enter or Down sends Tab to move focus forward, normally to the password box. Up sends
    ''' Shift+Tab to move back.
    ''' </summary>
    Private Sub TxtUtilizador_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtUtilizador.KeyDown
        If (e.KeyCode = Keys.Return) Or (e.KeyCode = Keys.Down) Then
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Hovering the connect button shows its outline in red. BtnLigacao_MouseLeave only greys the
    ''' outline and leaves it visible.
    ''' </summary>
    Private Sub BtnLigacao_MouseHover(sender As Object, e As EventArgs) Handles BtnLigacao.MouseHover
        RSLigaIP.Visible = True
        ClsCores.CorBorder_Vermelho(RSLigaIP)
    End Sub

    Private Sub BtnLigacao_MouseLeave(sender As Object, e As EventArgs) Handles BtnLigacao.MouseLeave
        ClsCores.CorBorder_CinzaClarinho(RSLigaIP)
    End Sub

    ''' <summary>
    ''' A non-blank IP is trimmed, saved to settings and then Load is run again. Load repeats
    ''' TestarLigacao and switches to the login layout if the connection now succeeds. A blank or
    ''' spaces-only entry shows a message and returns focus to the IP box.
    ''' </summary>
    Private Sub BtnLigacao_Click(sender As Object, e As EventArgs) Handles BtnLigacao.Click

        If Not TxtIPLigacao.Text.Trim() = "" Then

            My.Settings.IPLigacao = TxtIPLigacao.Text.Trim()
            My.Settings.Save()
            FrmLoginV2_Load(Me, Nothing)

        Else

            MsgBox(ClsIdioma.Traducoes("Indique um IP!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            TxtIPLigacao.Select()

        End If

    End Sub

#Region "Timers"

    ''' <summary>
    ''' On every tick the tooltip text is looked up again through Traducoes, so the tooltip follows
    ''' language changes made by the flag buttons or by selecting a user.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TTInfo.SetToolTip(PBListUtilizadores, ClsIdioma.Traducoes("Utilizadores"))
    End Sub

#End Region

End Class
