Imports System.Data.SqlClient
Imports System.IO

Public Class FrmLogin
    Dim newpoint As Point
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, in screen coordinates, recorded on
    ''' mouse down and subtracted on every drag move.
    ''' </summary>
    Dim xpos1, ypos1 As Integer
    Dim controlColor As Color
    ''' <summary>
    ''' Database name used as the catalog in the login and photo connection strings; BtnLogin_Click
    ''' also checks for a literal "CYRELIN", so the two names must stay equal.
    ''' </summary>
    Public NomeBD As String = "CYRELIN"
#Region "FORM MOVE"
    ''' <summary>
    ''' Records how far the press point is from the form's corner, so later moves keep the grabbed
    ''' point under the cursor instead of snapping the corner to it.
    ''' </summary>
    Private Sub FrmLogin_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        xpos1 = MousePosition.X - Me.Location.X
        ypos1 = MousePosition.Y - Me.Location.Y
    End Sub
    ''' <summary>
    ''' While the left button is held, the form goes to cursor minus the recorded offset. Example:
    ''' form at (100,50) pressed at screen (130,70) gives offset (30,20); when the cursor reaches
    ''' (200,120) the form moves to (170,100).
    ''' </summary>
    Private Sub FrmLogin_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= xpos1
            newpoint.Y -= ypos1
            Me.Location = newpoint
        End If
    End Sub
#End Region
#Region "CARREGAR LOGIN"
    ''' <summary>
    ''' Runs the first-run database setup when needed, then prepares the inputs and the translated
    ''' tooltips before the form is shown.
    ''' </summary>
    Private Sub FrmLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        'VERIFICA EXISTÊNCIA DA BASE DE DADOS NA PRIMEIRA EXECUÇÃO DO SOFTWARE
        Dim sRoot As String = System.IO.Path.GetDirectoryName(Environment.GetCommandLineArgs(0))
        Dim sdir As String = sRoot & "\CYRELIN.ini"

        ' Either a missing marker file or the saved first-time flag triggers setup. VB's Or
        ' evaluates both sides. The database is created before its tables, because the table step
        ' needs the database to exist.
        If (File.Exists(sRoot & "\CYRELIN.ini")) = False Or My.Settings.PrimeiraVezBD = True Then
            ClsCriarBD.Criar_Base_de_Dados()
            ClsCriarTabelas.Criar_Tabelas()
            ' The flag is cleared and saved, and the marker is created only after both creation
            ' calls return. Deleting the ini file forces setup again on the next start.
            My.Settings.PrimeiraVezBD = False
            My.Settings.Save()

            ' Creates an empty marker file; disposing the returned stream at once releases the
            ' file handle so the file is not left locked.
            File.Create(sdir).Dispose()
        End If

        ' Restores the last saved login name unless it is blank or whitespace.
        If Trim(My.Settings.NomeLogin) <> "" Then
            TxtUtilizador.Text = My.Settings.NomeLogin
        End If
        ' Focus plus select-all means typing replaces the remembered name in one step.
        TxtUtilizador.Select()
        TxtUtilizador.SelectAll()
        TxtPassword.BackColor = Color.Gainsboro
        TxtPassword.Text = ""
        ClsIdioma.Traducoes("")
        ' Each tooltip shows what Traducoes returns for its Portuguese key. These nine assignments
        ' are repeated in every language handler, so a new tooltip must be added here and in all
        ' five of them.
        ToolTipLogin.SetToolTip(PBMinimizar, ClsIdioma.Traducoes("Minimizar"))
        ToolTipLogin.SetToolTip(PBFechar, ClsIdioma.Traducoes("Fechar"))
        ToolTipLogin.SetToolTip(PBUtilizadores, ClsIdioma.Traducoes("Utilizadores"))
        ToolTipLogin.SetToolTip(PBPassword, ClsIdioma.Traducoes("Ver/Esconder Password"))
        ToolTipLogin.SetToolTip(PBPT, ClsIdioma.Traducoes("Português"))
        ToolTipLogin.SetToolTip(PBES, ClsIdioma.Traducoes("Espanhol"))
        ToolTipLogin.SetToolTip(PBFR, ClsIdioma.Traducoes("Françês"))
        ToolTipLogin.SetToolTip(PBEN, ClsIdioma.Traducoes("Inglês"))
        ToolTipLogin.SetToolTip(PBDE, ClsIdioma.Traducoes("Alemão"))

        ClsRoundForms.ArredondaForm(Me) 'arredonda a Form
        ClsRoundObjetos.ArredondaObjetos(PnlUtilizadores)
    End Sub

    ''' <summary>
    ''' Focused boxes turn white. The Leave handlers set them back to Gainsboro, which the password
    ''' box also gets at load.
    ''' </summary>
    Private Sub TxtUtilizador_Enter(sender As Object, e As EventArgs) Handles TxtUtilizador.Enter
        TxtUtilizador.BackColor = Color.White
    End Sub
    Private Sub TxtPassword_Enter(sender As Object, e As EventArgs) Handles TxtPassword.Enter
        TxtPassword.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' ESC in the name box asks for confirmation; End terminates the whole process at once, without
    ''' running further form events.
    ''' </summary>
    Private Sub TxtUtilizador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtUtilizador.KeyPress
        If e.KeyChar = Chr(27) Then 'Chr(27) = ESC
            Dim Resposta As Integer
            'perguntar se deseja fechar a aplicação
            Resposta = MessageBox.Show(FrmSplash.msgFecharLogin, FrmSplash.msgFecharLoginInfoTipo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If Resposta = DialogResult.Yes Then
                End
            End If
        End If
    End Sub
    ''' <summary>
    ''' Besides greying the box, it re-applies the password mask from the toggle icons: a visible
    ''' hide icon means the password is currently shown in clear.
    ''' </summary>
    Private Sub TxtUtilizador_Leave(sender As Object, e As EventArgs) Handles TxtUtilizador.Leave
        Dim ctl As Control = CType(sender, Control)
        controlColor = ctl.BackColor
        ctl.BackColor = Color.Gainsboro

        If PBPasswordHide.Visible = True Then
            TxtPassword.PasswordChar = Nothing
        Else
            TxtPassword.PasswordChar = "*"
        End If
    End Sub
    Private Sub TxtPassword_Leave(sender As Object, e As EventArgs) Handles TxtPassword.Leave
        Dim ctl As Control = CType(sender, Control)
        controlColor = ctl.BackColor
        ctl.BackColor = Color.Gainsboro

    End Sub
    ''' <summary>
    ''' Clicking anywhere in the name box selects all of it, so a new name overwrites the old one.
    ''' </summary>
    Private Sub TxtUtilizador_MouseDown(sender As Object, e As EventArgs) Handles TxtUtilizador.MouseDown
        TxtUtilizador.SelectAll()
    End Sub
    ''' <summary>
    ''' Enter in the name box jumps to the password box instead of going through the normal key
    ''' handling.
    ''' </summary>
    Private Sub TxtUtilizador_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles TxtUtilizador.PreviewKeyDown
        If e.KeyCode = Keys.Enter Then
            TxtPassword.Select()
        End If
    End Sub
    ''' <summary>
    ''' Same ESC confirmation as the name box, so either field can close the application.
    ''' </summary>
    Private Sub TxtPassword_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPassword.KeyPress
        If e.KeyChar = Chr(27) Then 'Chr(27) = ESC
            Dim Resposta As Integer
            'perguntar se deseja fechar a aplicação
            Resposta = MessageBox.Show(FrmSplash.msgFecharLogin, FrmSplash.msgFecharLoginInfoTipo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If Resposta = DialogResult.Yes Then
                End
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter or Tab moves focus to the login button. Any other key re-syncs the mask with the
    ''' toggle state before the key reaches the box.
    ''' </summary>
    Private Sub TxtPassword_PreviewKeyDown(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles TxtPassword.PreviewKeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
            BtnLogin.Select()
        Else
            If PBPasswordHide.Visible = True Then
                TxtPassword.PasswordChar = Nothing
            Else
                TxtPassword.PasswordChar = "*"
            End If
        End If
    End Sub

    Private Sub TxtPassword_MouseDown(sender As Object, e As EventArgs) Handles TxtPassword.MouseDown
        TxtPassword.SelectAll()
    End Sub
    ''' <summary>
    ''' The close icon asks for confirmation and then ends the process directly.
    ''' </summary>
    Private Sub PBFechar_Click(sender As Object, e As EventArgs) Handles PBFechar.Click
        Dim Resposta As Integer
        'perguntar se deseja fechar a aplicação
        Resposta = MessageBox.Show(FrmSplash.msgFecharLogin, FrmSplash.msgFecharLoginInfoTipo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Resposta = DialogResult.Yes Then
            End
        End If
    End Sub
    Private Sub PBMinimizar_Click(sender As Object, e As EventArgs) Handles PBMinimizar.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
#End Region
#Region "PBVARIOS"
    ''' <summary>
    ''' Enter on the focused button saves the typed name before the click handler runs, so the name
    ''' is remembered even when the credentials then fail.
    ''' </summary>
    Private Sub BtnLogin_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles BtnLogin.PreviewKeyDown
        If e.KeyCode = Keys.Enter Then
            My.Settings.NomeLogin = TxtUtilizador.Text
            My.Settings.Save()
        End If
    End Sub

    ''' <summary>
    ''' Each flag icon saves its culture code, refreshes the translations, clears the password,
    ''' returns focus to the name box and re-applies all tooltips so they appear in the new language
    ''' immediately.
    ''' </summary>
    Private Sub PBPT_Click(sender As Object, e As EventArgs) Handles PBPT.Click
        ' These culture codes are the same values that PBFace_Click and PBWWW_Click switch on, so
        ' a new language needs a matching case there.
        My.Settings.Linguagem = "pt-PT"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
        TxtUtilizador.Select()
        TxtPassword.Text = ""
        ToolTipLogin.SetToolTip(PBMinimizar, ClsIdioma.Traducoes("Minimizar"))
        ToolTipLogin.SetToolTip(PBFechar, ClsIdioma.Traducoes("Fechar"))
        ToolTipLogin.SetToolTip(PBUtilizadores, ClsIdioma.Traducoes("Utilizadores"))
        ToolTipLogin.SetToolTip(PBPassword, ClsIdioma.Traducoes("Ver/Esconder Password"))
        ToolTipLogin.SetToolTip(PBPT, ClsIdioma.Traducoes("Português"))
        ToolTipLogin.SetToolTip(PBES, ClsIdioma.Traducoes("Espanhol"))
        ToolTipLogin.SetToolTip(PBFR, ClsIdioma.Traducoes("Françês"))
        ToolTipLogin.SetToolTip(PBEN, ClsIdioma.Traducoes("Inglês"))
        ToolTipLogin.SetToolTip(PBDE, ClsIdioma.Traducoes("Alemão"))
    End Sub
    ''' <summary>
    ''' Same sequence as PBPT_Click, with es-ES.
    ''' </summary>
    Private Sub PBES_Click(sender As Object, e As EventArgs) Handles PBES.Click
        My.Settings.Linguagem = "es-ES"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
        TxtUtilizador.Select()
        TxtPassword.Text = ""
        ToolTipLogin.SetToolTip(PBMinimizar, ClsIdioma.Traducoes("Minimizar"))
        ToolTipLogin.SetToolTip(PBFechar, ClsIdioma.Traducoes("Fechar"))
        ToolTipLogin.SetToolTip(PBUtilizadores, ClsIdioma.Traducoes("Utilizadores"))
        ToolTipLogin.SetToolTip(PBPassword, ClsIdioma.Traducoes("Ver/Esconder Password"))
        ToolTipLogin.SetToolTip(PBPT, ClsIdioma.Traducoes("Português"))
        ToolTipLogin.SetToolTip(PBES, ClsIdioma.Traducoes("Espanhol"))
        ToolTipLogin.SetToolTip(PBFR, ClsIdioma.Traducoes("Françês"))
        ToolTipLogin.SetToolTip(PBEN, ClsIdioma.Traducoes("Inglês"))
        ToolTipLogin.SetToolTip(PBDE, ClsIdioma.Traducoes("Alemão"))
    End Sub
    ''' <summary>
    ''' Same sequence as PBPT_Click, with fr-FR.
    ''' </summary>
    Private Sub PBFR_Click(sender As Object, e As EventArgs) Handles PBFR.Click
        My.Settings.Linguagem = "fr-FR"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
        TxtUtilizador.Select()
        TxtPassword.Text = ""
        ToolTipLogin.SetToolTip(PBMinimizar, ClsIdioma.Traducoes("Minimizar"))
        ToolTipLogin.SetToolTip(PBFechar, ClsIdioma.Traducoes("Fechar"))
        ToolTipLogin.SetToolTip(PBUtilizadores, ClsIdioma.Traducoes("Utilizadores"))
        ToolTipLogin.SetToolTip(PBPassword, ClsIdioma.Traducoes("Ver/Esconder Password"))
        ToolTipLogin.SetToolTip(PBPT, ClsIdioma.Traducoes("Português"))
        ToolTipLogin.SetToolTip(PBES, ClsIdioma.Traducoes("Espanhol"))
        ToolTipLogin.SetToolTip(PBFR, ClsIdioma.Traducoes("Françês"))
        ToolTipLogin.SetToolTip(PBEN, ClsIdioma.Traducoes("Inglês"))
        ToolTipLogin.SetToolTip(PBDE, ClsIdioma.Traducoes("Alemão"))
    End Sub
    ''' <summary>
    ''' Same sequence as PBPT_Click, with en-GB.
    ''' </summary>
    Private Sub PBEN_Click(sender As Object, e As EventArgs) Handles PBEN.Click
        My.Settings.Linguagem = "en-GB"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
        TxtUtilizador.Select()
        TxtPassword.Text = ""
        ToolTipLogin.SetToolTip(PBMinimizar, ClsIdioma.Traducoes("Minimizar"))
        ToolTipLogin.SetToolTip(PBFechar, ClsIdioma.Traducoes("Fechar"))
        ToolTipLogin.SetToolTip(PBUtilizadores, ClsIdioma.Traducoes("Utilizadores"))
        ToolTipLogin.SetToolTip(PBPassword, ClsIdioma.Traducoes("Ver/Esconder Password"))
        ToolTipLogin.SetToolTip(PBPT, ClsIdioma.Traducoes("Português"))
        ToolTipLogin.SetToolTip(PBES, ClsIdioma.Traducoes("Espanhol"))
        ToolTipLogin.SetToolTip(PBFR, ClsIdioma.Traducoes("Françês"))
        ToolTipLogin.SetToolTip(PBEN, ClsIdioma.Traducoes("Inglês"))
        ToolTipLogin.SetToolTip(PBDE, ClsIdioma.Traducoes("Alemão"))
    End Sub
    ''' <summary>
    ''' Same sequence as PBPT_Click, with de-DE.
    ''' </summary>
    Private Sub PBDE_Click(sender As Object, e As EventArgs) Handles PBDE.Click
        My.Settings.Linguagem = "de-DE"
        My.Settings.Save()
        ClsIdioma.Traducoes("")
        TxtUtilizador.Select()
        TxtPassword.Text = ""
        ToolTipLogin.SetToolTip(PBMinimizar, ClsIdioma.Traducoes("Minimizar"))
        ToolTipLogin.SetToolTip(PBFechar, ClsIdioma.Traducoes("Fechar"))
        ToolTipLogin.SetToolTip(PBUtilizadores, ClsIdioma.Traducoes("Utilizadores"))
        ToolTipLogin.SetToolTip(PBPassword, ClsIdioma.Traducoes("Ver/Esconder Password"))
        ToolTipLogin.SetToolTip(PBPT, ClsIdioma.Traducoes("Português"))
        ToolTipLogin.SetToolTip(PBES, ClsIdioma.Traducoes("Espanhol"))
        ToolTipLogin.SetToolTip(PBFR, ClsIdioma.Traducoes("Françês"))
        ToolTipLogin.SetToolTip(PBEN, ClsIdioma.Traducoes("Inglês"))
        ToolTipLogin.SetToolTip(PBDE, ClsIdioma.Traducoes("Alemão"))
    End Sub
#End Region

    ''' <summary>
    ''' Any close of this form, including a hide-and-close from elsewhere or Alt+F4, ends the whole
    ''' application.
    ''' </summary>
    Private Sub FrmLogin_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

#Region "BOTAO LOGIN"
    ''' <summary>
    ''' Checks the database, validates the name, then looks up the operator by code and password. On
    ''' a match it translates captions on the other forms, loads the operator photo and opens the
    ''' main form; otherwise it resets the password box.
    ''' </summary>
    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click
        ' Called before the input check, so the database check happens even when the name is then
        ' rejected.
        ClsCriarBD.VerificaBDExiste("CYRELIN")
        ' Rejects an empty name or the literal placeholder "Nome" (after trimming);
        ' whitespace-only text of nonzero length passes this check.
        If TxtUtilizador.Text.Length = 0 Or (Trim(TxtUtilizador.Text) = "Nome") Then
            MsgBox(ClsIdioma.Traducoes("Indique o nome!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            TxtUtilizador.Focus()

            Exit Sub
        End If

        ' Local SQL Express instance with Windows authentication. Pooling is off, so each Open
        ' builds a fresh physical connection.
        Dim connectionString As String = "Data Source=(local)\SQLEXPRESS;" _
                & "Initial Catalog=" & NomeBD & ";" _
                & "Integrated Security=True;" _
                & "Pooling=False"

        ' Both values are bound as parameters, and the password is matched by plain equality
        ' against the stored PASSOP value. NOLOCK lets the read proceed without waiting on other
        ' transactions' locks.
        Dim sqlQuery As String = "SELECT * FROM OPERADORES WITH (NOLOCK) WHERE CODOP=@Username AND PASSOP=@Password"

        Using sqlConnection As New SqlConnection(connectionString)
            Using sqlCommand As New SqlCommand(sqlQuery, sqlConnection)
                sqlConnection.Open()
                sqlCommand.Parameters.AddWithValue("@Username", TxtUtilizador.Text)
                sqlCommand.Parameters.AddWithValue("@Password", TxtPassword.Text)

                Dim Result As String = ""
                ' ExecuteScalar returns the first column of the first matching row. With no match
                ' it returns Nothing, which VB string comparison treats as empty.
                Result = sqlCommand.ExecuteScalar()
                ' Success means the first column of the matched operator row is a non-empty
                ' string; no match, or an empty value there, falls to the else branch.
                If Result > "" Then
                    ' The login form is hidden, not closed, because closing it would reach
                    ' FrmLogin_FormClosing and end the program.
                    Me.Hide()
                    My.Settings.NomeLogin = TxtUtilizador.Text
                    'TROCA DE LINGUA UTILIZADORES
                    ' FrmUtilizadoresV2 is the users screen now: its title is LblNome, the active toggle's
                    ' caption LblActivo and the user/active columns 2 and 4. It has no permission boxes
                    ' (profiles hold those, FrmConfPerfis) and no tab pages, so those captions have no target.
                    FrmUtilizadoresV2.LblNome.Text = ClsIdioma.Traducoes("Utilizadores")
                    ' Uppercasing after translation keeps the title in capitals in every language.
                    FrmUtilizadoresV2.LblNome.Text = FrmUtilizadoresV2.LblNome.Text.ToUpper
                    FrmUtilizadoresV2.LblPassword.Text = ClsIdioma.Traducoes("Palavra Passe")
                    FrmUtilizadoresV2.ChkAdmin.Text = ClsIdioma.Traducoes("Administrador")
                    FrmUtilizadoresV2.LblActivo.Text = ClsIdioma.Traducoes("Ativo")
                    ' Columns are addressed by position, so reordering or removing designer
                    ' columns changes which header gets each caption, or throws if the index no
                    ' longer exists.
                    FrmUtilizadoresV2.DGVUtilizadores.Columns.Item(2).HeaderText = ClsIdioma.Traducoes("Utilizador")
                    FrmUtilizadoresV2.DGVUtilizadores.Columns.Item(2).HeaderText = FrmUtilizadoresV2.DGVUtilizadores.Columns.Item(2).HeaderText.ToUpper()
                    FrmUtilizadoresV2.DGVUtilizadores.Columns.Item(4).HeaderText = ClsIdioma.Traducoes("Ativo")
                    FrmUtilizadoresV2.DGVUtilizadores.Columns.Item(4).HeaderText = FrmUtilizadoresV2.DGVUtilizadores.Columns.Item(4).HeaderText.ToUpper()

                    FrmUtilizadoresV2.LblPassword.Text = ClsIdioma.Traducoes("Palavra Passe")
                    FrmUtilizadoresV2.ChkAdmin.Text = ClsIdioma.Traducoes("Administrador")
                    FrmUtilizadoresV2.LblActivo.Text = ClsIdioma.Traducoes("Ativo")

                    ' Shows the logged-in name, uppercased, as the welcome text on the main form.
                    FrmPrincipal.LblBemVindo.Text = My.Settings.NomeLogin.ToUpper
                    FrmPrincipal.LblUserName.Text = ClsIdioma.Traducoes("Utilizador")
                    FrmPrincipal.BtnOutros.Text = ClsIdioma.Traducoes("Outros")
                    FrmPrincipal.BtnFornecedores.Text = ClsIdioma.Traducoes("Fornecedores")
                    FrmPrincipal.BtnArtigos.Text = ClsIdioma.Traducoes("Artigos")
                    FrmPrincipal.BtnArtigosOp.Text = ClsIdioma.Traducoes("Artigos")
                    FrmPrincipal.BtnFamiliasOp.Text = ClsIdioma.Traducoes("Familias")
                    FrmPrincipal.BtnFamTeclas.Text = ClsIdioma.Traducoes("Teclas")
                    FrmPrincipal.BtnFamAtalhoArt.Text = ClsIdioma.Traducoes("Atalho Artigo")
                    FrmPrincipal.BtnPCMC.Text = ClsIdioma.Traducoes("Preço Custo / Margem Compra")
                    FrmPrincipal.BtnPCMV.Text = ClsIdioma.Traducoes("Preço Custo / Margem Venda")
                    FrmPrincipal.BtnTeclas.Text = ClsIdioma.Traducoes("Teclas")
                    FrmPrincipal.BtnPreco.Text = ClsIdioma.Traducoes("Preço por Posto")
                    FrmPrincipal.BtnPrecoDetalhe.Text = ClsIdioma.Traducoes("P. Posto Detalhado")
                    FrmPrincipal.BtnFamilias.Text = ClsIdioma.Traducoes("Famílias")
                    FrmPrincipal.BtnClientes.Text = ClsIdioma.Traducoes("Clientes")
                    FrmPrincipal.BtnIP.Text = ClsIdioma.Traducoes("IP")
                    FrmPrincipal.BtnMapas.Text = ClsIdioma.Traducoes("Mapas")
                    FrmPrincipal.BtnOperadores.Text = ClsIdioma.Traducoes("Operadores")
                    FrmPrincipal.BtnTiposDocumentos.Text = ClsIdioma.Traducoes("T. Documentos")
                    FrmPrincipal.BtnIVA.Text = ClsIdioma.Traducoes("IVA")
                    FrmPrincipal.BtnTarefas.Text = ClsIdioma.Traducoes("M. Pagamentos")
                    FrmPrincipal.BtnTarefasAll.Text = ClsIdioma.Traducoes("Tarefas")
                    FrmPrincipal.LblEmpresa.Text = ClsIdioma.Traducoes("Loja")
                    FrmPrincipal.BtnIngredientes.Text = ClsIdioma.Traducoes("Ingredientes")
                    FrmPrincipal.BtnNutrientes.Text = ClsIdioma.Traducoes("Nutrientes")
                    FrmPrincipal.BtnUnidades.Text = ClsIdioma.Traducoes("Unidades")
                    FrmPrincipal.BtnVendedores.Text = ClsIdioma.Traducoes("Vendedores")
                    FrmPrincipal.BtnApagarDados.Text = ClsIdioma.Traducoes("Apagar Dados")
                    FrmPrincipal.BtnStocks.Text = ClsIdioma.Traducoes("Stocks")
                    FrmPrincipal.BtnStocksInOut.Text = ClsIdioma.Traducoes("Entrada / Saída")
                    FrmPrincipal.BtnStocksInventario.Text = ClsIdioma.Traducoes("Inventário")
                    FrmPrincipal.BtnStocksHistorico.Text = ClsIdioma.Traducoes("Histórico")

                    ' Resets the side panel and the listed buttons to fixed widths, leaving 19
                    ' pixels of panel width beyond each button (220 minus 201). Buttons not listed
                    ' keep their designer widths.
                    FrmPrincipal.PnlEsquerdo.Width = 220
                    FrmPrincipal.BtnFornecedores.Width = 201
                    FrmPrincipal.BtnOutros.Width = 201
                    FrmPrincipal.BtnArtigos.Width = 201
                    FrmPrincipal.BtnFamilias.Width = 201
                    FrmPrincipal.BtnClientes.Width = 201
                    FrmPrincipal.BtnIP.Width = 201
                    FrmPrincipal.BtnMapas.Width = 201
                    FrmPrincipal.BtnOperadores.Width = 201
                    FrmPrincipal.BtnTiposDocumentos.Width = 201
                    FrmPrincipal.BtnIVA.Width = 201
                    FrmPrincipal.BtnTarefas.Width = 201
                    FrmPrincipal.BtnTarefasAll.Width = 201

                    'CLIENTES
                    FrmClientes.LblProcurar.Text = ClsIdioma.Traducoes("Procurar")
                    FrmClientes.lblClientes.Text = (ClsIdioma.Traducoes("Clientes")).ToUpper
                    FrmClientes.LblCodigo.Text = ClsIdioma.Traducoes("Código")
                    FrmClientes.ChkDesativo.Text = ClsIdioma.Traducoes("Desativo")
                    FrmClientes.LblNome.Text = ClsIdioma.Traducoes("Nome")
                    ' The second name caption is the translated "Nome" with " 2" appended, so it
                    ' follows the language of the first.
                    FrmClientes.LblNome2.Text = ClsIdioma.Traducoes("Nome") + " 2"
                    FrmClientes.LblMorada.Text = ClsIdioma.Traducoes("Morada")
                    FrmClientes.LblLocalidade.Text = ClsIdioma.Traducoes("Localidade")
                    FrmClientes.LblCodPostal.Text = ClsIdioma.Traducoes("Cód. Postal")
                    FrmClientes.LblSitio.Text = ClsIdioma.Traducoes("Sítio")
                    FrmClientes.LblProfissao.Text = ClsIdioma.Traducoes("Profissão")
                    FrmClientes.LblTelefone.Text = ClsIdioma.Traducoes("Telefone")
                    FrmClientes.LblNif.Text = ClsIdioma.Traducoes("NIF")
                    FrmClientes.LblTelemovel.Text = ClsIdioma.Traducoes("Telemovel")
                    FrmClientes.LblObs.Text = ClsIdioma.Traducoes("Obs.")
                    FrmClientes.LblEmail.Text = ClsIdioma.Traducoes("Email")
                    FrmClientes.LblData.Text = ClsIdioma.Traducoes("Data")
                    FrmClientes.LblFax.Text = ClsIdioma.Traducoes("Fax")
                    FrmClientes.LblClassID.Text = ClsIdioma.Traducoes("Class ID")
                    FrmClientes.LblDesc1.Text = ClsIdioma.Traducoes("Desc.")
                    FrmClientes.LblCPaga.Text = ClsIdioma.Traducoes("Cond. Paga.")
                    FrmClientes.LblDesc2.Text = ClsIdioma.Traducoes("Desc.")
                    FrmClientes.LblPrazo.Text = ClsIdioma.Traducoes("Prazo")
                    FrmClientes.LblDesconto.Text = ClsIdioma.Traducoes("Desconto")
                    FrmClientes.LblLPreco.Text = ClsIdioma.Traducoes("L. Preço")
                    FrmClientes.LblSaldo.Text = ClsIdioma.Traducoes("Saldo")
                    FrmClientes.LblCartao.Text = ClsIdioma.Traducoes("Cartão")
                    FrmClientes.LblSalubridade.Text = ClsIdioma.Traducoes("Salubridade")
                    FrmClientes.ChkEnviar.Text = ClsIdioma.Traducoes("Enviar")
                    ' Grid columns 0, 2 and 3 of the clients list and context-menu items 0 and 1
                    ' are fixed positions; a designer change to either order must be mirrored
                    ' here.
                    FrmClientes.DGVClientes.Columns.Item(0).HeaderText = ClsIdioma.Traducoes("Código")
                    FrmClientes.DGVClientes.Columns.Item(2).HeaderText = ClsIdioma.Traducoes("Nome")
                    FrmClientes.DGVClientes.Columns.Item(3).HeaderText = ClsIdioma.Traducoes("Enviar")
                    FrmClientes.ContextMenuStrip1.Items(0).Text = ClsIdioma.Traducoes("Selecionar todos")
                    FrmClientes.ContextMenuStrip1.Items(1).Text = ClsIdioma.Traducoes("Desselecionar todos")

                    'MODOS PAGAMENTO
                    ' FrmModosPagamentoV2: title LblNome, type caption LblTipo, columns 2/3/5 are code,
                    ' description and Enviar. It has no search caption, Enviar box or grid menu.
                    FrmModosPagamentoV2.LblNome.Text = ClsIdioma.Traducoes("Modos Pagamento").ToUpper
                    ' Field captions on the payment-methods form are set the same way as the
                    ' clients captions.
                    FrmModosPagamentoV2.LblCodigo.Text = ClsIdioma.Traducoes("Código")
                    FrmModosPagamentoV2.LblDescricao.Text = ClsIdioma.Traducoes("Descrição")
                    FrmModosPagamentoV2.LblTipo.Text = ClsIdioma.Traducoes("Tipo")
                    FrmModosPagamentoV2.DGVModosPaga.Columns.Item(2).HeaderText = ClsIdioma.Traducoes("Código")
                    FrmModosPagamentoV2.DGVModosPaga.Columns.Item(3).HeaderText = ClsIdioma.Traducoes("Descrição")
                    FrmModosPagamentoV2.DGVModosPaga.Columns.Item(5).HeaderText = ClsIdioma.Traducoes("Enviar")

                    'OPERADORES
                    ' FrmOperadoresV2: title LblNome, name caption LblDescricao, password caption LblPassword,
                    ' columns 2/3/5 are code, name and Enviar. It has no search caption, "Mover Lista" or
                    ' Enviar box, or grid menu.
                    FrmOperadoresV2.LblNome.Text = ClsIdioma.Traducoes("Operadores").ToUpper
                    ' Field and permission captions on the operators form; its grid headers below
                    ' use columns 2, 3 and 5.
                    FrmOperadoresV2.LblCodigo.Text = ClsIdioma.Traducoes("Código")
                    FrmOperadoresV2.LblDescricao.Text = ClsIdioma.Traducoes("Nome")
                    FrmOperadoresV2.LblPassword.Text = ClsIdioma.Traducoes("Palavra Passe")
                    FrmOperadoresV2.LblRemoverArtigos.Text = ClsIdioma.Traducoes("Remover Artigos")
                    FrmOperadoresV2.ChkAdministrador.Text = ClsIdioma.Traducoes("Administrador")
                    FrmOperadoresV2.ChkAlterarPrecoseArtigos.Text = ClsIdioma.Traducoes("Alterar Preços Artigos")
                    FrmOperadoresV2.ChkRegistarArtigosSemPreco.Text = ClsIdioma.Traducoes("Registar Artigos S\ Preço")
                    FrmOperadoresV2.ChkFecharConta.Text = ClsIdioma.Traducoes("Fechar Conta")
                    FrmOperadoresV2.ChkMoverArtigos.Text = ClsIdioma.Traducoes("Mover Artigo")
                    FrmOperadoresV2.DGVOperadores.Columns.Item(2).HeaderText = ClsIdioma.Traducoes("Código")
                    FrmOperadoresV2.DGVOperadores.Columns.Item(3).HeaderText = ClsIdioma.Traducoes("Nome")
                    FrmOperadoresV2.DGVOperadores.Columns.Item(5).HeaderText = ClsIdioma.Traducoes("Enviar")

                    'OBTEM IMAGEM
                    Dim connString As String = "Data Source=(local)\SQLEXPRESS;" _
                    & "Initial Catalog=master;" _
                    & "Integrated Security=True;" _
                    & "Pooling=False;" _
                    & "database=" & NomeBD

                    'Fetch image from database
                    Using conn As New SqlConnection
                        ' The string first names master as catalog and then adds database=NomeBD;
                        ' database and Initial Catalog are the same SqlClient keyword, and the
                        ' later one decides the catalog.
                        conn.ConnectionString = connString
                        conn.Open()
                        Dim sql As String
                        sql = "SELECT ISNULL(IMAGEM,'') FROM OPERADORES where CODOP = @CodOp"
                        Dim cmd As New SqlCommand(sqlQuery, conn)
                        ' The reader is run on the login command, which still holds the username
                        ' and password parameters on the open login connection, so it returns the
                        ' same matched operator row with all its columns; that is why the Imagem
                        ' column is available here.
                        Dim sdr As SqlDataReader = sqlCommand.ExecuteReader()

                        ' Reads only the first matched row. If nothing matches, the main form
                        ' keeps whatever picture it already had.
                        If sdr.HasRows Then
                            sdr.Read()

                            ' Starts as an empty array so a NULL image is treated the same as no
                            ' image.
                            Dim sqlImageBin As Byte() = New Byte() {}
                            If Not IsDBNull(sdr.Item("Imagem")) Then
                                sqlImageBin = sdr.Item("Imagem")
                            End If
                            ' The stream is left open, because an image made by Image.FromStream
                            ' needs its stream for the image's whole lifetime.
                            Dim ms As New MemoryStream(sqlImageBin)
                            ' A zero-length array, from NULL or an empty value, shows the built-in
                            ' no-photo picture; any other bytes are decoded as an image.
                            If sqlImageBin.Length = 0 Then
                                FrmPrincipal.PBFoto.Image = My.Resources.UserSemFotoUsers
                            Else : FrmPrincipal.PBFoto.Image = Image.FromStream(ms)
                            End If

                        End If
                        conn.Close()
                    End Using

                    ' Persists the login name set earlier in this branch, so the next start
                    ' pre-fills it.
                    My.Settings.Save()
                    ' Shows the main form only after its captions, widths and photo are set, then
                    ' puts focus on its main panel.
                    FrmPrincipal.Show()
                    FrmPrincipal.PnlGlobal.Select()

                Else
                    ' A failed login shows no message; it keeps the typed name, refocuses the name
                    ' box and clears only the password.
                    Dim sLNome As String = TxtUtilizador.Text
                    TxtUtilizador.Text = sLNome
                    TxtUtilizador.Select()
                    TxtPassword.Text = ""
                End If
            End Using
        End Using
    End Sub

#End Region


    ''' <summary>
    ''' When masked, shows the password in clear and swaps to the hide icon. The else branch
    ''' re-masks without swapping icons. PasswordChar = Nothing means no mask character, so the text
    ''' shows plainly.
    ''' </summary>
    Private Sub PBPassword_Click(sender As Object, e As EventArgs) Handles PBPassword.Click
        If TxtPassword.PasswordChar = "*" Then
            TxtPassword.PasswordChar = Nothing
            PBPasswordHide.Visible = True
            PBPassword.Visible = False
        Else
            TxtPassword.PasswordChar = "*"
        End If
    End Sub
#Region "PB MEDIA"
    ''' <summary>
    ''' Opens the vendor's Facebook page for the saved culture code in the default browser.
    ''' </summary>
    Private Sub PBFace_Click(sender As Object, e As EventArgs) Handles PBFace.Click
        Dim UrlPT As String = "https://www.facebook.com/examplevendor"
        Dim UrlES As String = "https://www.facebook.com/examplevendor.es"
        Dim UrlFR As String = "https://www.facebook.com/examplevendor.fr"
        Dim UrlEN As String = "https://www.facebook.com/examplevendor"
        Dim UrlDE As String = "https://www.facebook.com/examplevendor"

        ' A language value not in these five cases opens nothing.
        Select Case My.Settings.Linguagem
            Case "pt-PT"
                System.Diagnostics.Process.Start(UrlPT)
            Case "es-ES"
                System.Diagnostics.Process.Start(UrlES)
            Case "fr-FR"
                System.Diagnostics.Process.Start(UrlFR)
            Case "en-GB"
                System.Diagnostics.Process.Start(UrlEN)
            Case "de-DE"
                System.Diagnostics.Process.Start(UrlDE)
        End Select
    End Sub

    ''' <summary>
    ''' The YouTube and LinkedIn icons open one fixed page each, whatever the language.
    ''' </summary>
    Private Sub PBYoutube_Click(sender As Object, e As EventArgs) Handles PBYoutube.Click
        Dim Url As String = "https://www.youtube.com/user/ExampleVendorGroup"
        System.Diagnostics.Process.Start(Url)
    End Sub
    Private Sub PBLinkedin_Click(sender As Object, e As EventArgs) Handles PBLinkedin.Click
        Dim Url As String = "https://www.linkedin.com/company/example-vendor/"
        System.Diagnostics.Process.Start(Url)
    End Sub
    ''' <summary>
    ''' Same per-language selection as PBFace_Click, using the vendor website pages.
    ''' </summary>
    Private Sub PBWWW_Click(sender As Object, e As EventArgs) Handles PBWWW.Click
        Dim UrlPT As String = "https://www.examplevendor-pt.example/index/"
        Dim UrlES As String = "https://www.examplevendor.example/index/?sitelang=es_ES&sitelang=es_ES"
        Dim UrlFR As String = "https://www.examplevendor-fr.example/index/?sitelang=fr_FR"
        Dim UrlEN As String = "https://www.examplevendor.example/company/"
        Dim UrlDE As String = "https://www.examplevendor.example/company/"

        Select Case My.Settings.Linguagem
            Case "pt-PT"
                System.Diagnostics.Process.Start(UrlPT)
            Case "es-ES"
                System.Diagnostics.Process.Start(UrlES)
            Case "fr-FR"
                System.Diagnostics.Process.Start(UrlFR)
            Case "en-GB"
                System.Diagnostics.Process.Start(UrlEN)
            Case "de-DE"
                System.Diagnostics.Process.Start(UrlDE)
        End Select
    End Sub
#End Region
#Region "UTILZ SELECT"
    ''' <summary>
    ''' Shows the drop-down panel and fills its grid with the codes of all active operators, read
    ''' fresh from the database on each click.
    ''' </summary>
    Private Sub PBUtilizadores_Click(sender As Object, e As EventArgs) Handles PBUtilizadores.Click
        Dim BaseDados As String = "CYRELIN"
        Dim tabela_nameoperadores As String = "Operadores"

        PnlUtilizadores.Visible = True
        DGVUtilizadores.Visible = True

        Dim sBDUtilizadores As String = "Data Source=(local)\SQLEXPRESS;" _
                & "Initial Catalog=master;" _
                & "Integrated Security=True;" _
                & "Pooling=False;" _
                & "database=" & BaseDados

        ' ACTIVOOP <> 0 keeps every active operator, whatever nonzero value marks it as active.
        ' The table name is concatenated, but only from the local constant.
        Dim SqlCUtilizadores As String = "SELECT CodOP FROM " & tabela_nameoperadores & " WITH(NOLOCK) WHERE ACTIVOOP <> 0"
        Dim sqlConUtilizadores As New SqlConnection(sBDUtilizadores)
        Dim sqlDataAdapterUtilizadores As New SqlDataAdapter(SqlCUtilizadores, sqlConUtilizadores)
        Dim dataSetUtilizadores As New DataSet()

        ' The Finally disposes the connection even if Fill throws; the exception still propagates
        ' and the grid is then not bound.
        Try
            sqlConUtilizadores.Open()
            sqlDataAdapterUtilizadores.Fill(dataSetUtilizadores, tabela_nameoperadores)
            sqlConUtilizadores.Close()
        Finally
            sqlConUtilizadores.Dispose()
        End Try

        ' Binding to the DataSet needs DataMember set to the table name used in Fill, otherwise
        ' the grid shows nothing.
        DGVUtilizadores.DataSource = dataSetUtilizadores
        DGVUtilizadores.DataMember = tabela_nameoperadores

        ' Clears all four cell borders for a flat list look.
        DGVUtilizadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVUtilizadores.AdvancedCellBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None
        DGVUtilizadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVUtilizadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' Assumes the query's only column becomes a grid column named CodOp; the width fills the
        ' panel's list.
        DGVUtilizadores.Columns("CodOp").Width = 375

        ' Locking row and column resizing keeps the drop-down layout fixed.
        DGVUtilizadores.AllowUserToResizeRows = False
        DGVUtilizadores.AllowUserToResizeColumns = False

        ' Sends two Tab keystrokes to the active window, moving focus two stops along the tab
        ' order; where focus lands depends on the designer tab order.
        SendKeys.Send("{Tab}")
        SendKeys.Send("{Tab}")
    End Sub
    ''' <summary>
    ''' Clicking a code cell copies it into the name box, clears and focuses the password, and
    ''' closes the panel.
    ''' </summary>
    Private Sub DGVUtilizadores_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVUtilizadores.CellClick
        Dim i As Integer

        ' The body repeats once per row with the same values, so the effect equals a single pass;
        ' an empty grid does nothing.
        For i = 0 To DGVUtilizadores.Rows.Count - 1
            ' Negative indices come from header clicks and are ignored, as are cells that are not
            ' text cells.
            If e.ColumnIndex > -1 AndAlso e.RowIndex > -1 AndAlso TypeOf (sender.CurrentCell) Is DataGridViewTextBoxCell Then
                ' EditedFormattedValue is the text as displayed in the cell, which is the operator
                ' code.
                TxtUtilizador.Text = sender.CurrentCell.EditedFormattedValue
                TxtPassword.Text = ""
                TxtPassword.Select()

                PnlUtilizadores.Visible = False

            End If
        Next
    End Sub
    ''' <summary>
    ''' Enter in the grid copies the current cell's code the same way a click does; any other key is
    ''' left to the grid.
    ''' </summary>
    Private Sub DatagridView_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVUtilizadores.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim i As Integer
            For i = 0 To DGVUtilizadores.Rows.Count - 1
                TxtUtilizador.Text = sender.CurrentCell.EditedFormattedValue
                TxtPassword.Text = ""
                TxtPassword.Select()
                PnlUtilizadores.Visible = False
            Next
        End If
    End Sub

    Private Sub DGVUtilizadores_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            TxtUtilizador.Text = sender.CurrentCell.EditedFormattedValue
            TxtPassword.Text = ""
            TxtPassword.Select()
            PnlUtilizadores.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Counterpart of PBPassword_Click: it masks the password again and swaps the icons back, so
    ''' the visible icon always matches the mask state used by the Leave and PreviewKeyDown
    ''' handlers.
    ''' </summary>
    Private Sub PBPasswordHide_Click(sender As Object, e As EventArgs) Handles PBPasswordHide.Click
        PBPasswordHide.Visible = False
        PBPassword.Visible = True
        TxtPassword.PasswordChar = "*"
    End Sub
#End Region
End Class
