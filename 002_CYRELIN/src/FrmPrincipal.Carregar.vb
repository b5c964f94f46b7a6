Imports System.Threading
Imports System.IO
Imports System.Data.SqlClient

Partial Public Class FrmPrincipal
    Inherits System.Windows.Forms.Form

    Private WithEvents PBConfiguracoes As PictureBox

    'BARRA DE TITULO SUPERIOR ONDE ESTÁ O ICON DA EMPRESA E EFEITO DE MOVIMENTO DA JANELA POR DRAG AND DROP
    Private Sub PnlSuperior_MouseDown(sender As Object, e As MouseEventArgs) Handles PnlSuperior.MouseDown

        ' The offset between the cursor and the form's top-left corner is stored so the drag keeps
        ' the same grab point. For example, a form at (100,50) clicked at screen (130,60) gives an
        ' offset of (30,10).
        xpos1 = MousePosition.X - Me.Location.X
        ypos1 = MousePosition.Y - Me.Location.Y

    End Sub

    Private Sub PnlSuperior_MouseMove(sender As Object, e As MouseEventArgs) Handles PnlSuperior.MouseMove

        ' The form moves only while the left button is held. With the offset (30,10), a cursor at
        ' (200,100) puts the form at (170,90).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= xpos1
            newpoint.Y -= ypos1
            Me.Location = newpoint
        End If

    End Sub

    Private Sub FrmPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TimerTextoRolante.Enabled = True

        ' The fade-in runs on the UI thread: opacity goes from 0.1 to 0.9 in 9 steps of 50 ms,
        ' about 450 ms in all. Refresh repaints each step because Sleep blocks the message loop.
        For y As Integer = 10 To 90 Step 10
            Me.Opacity = y / 100
            Me.Refresh()
            Thread.Sleep(50)
        Next
        ' The loop stops at 0.9, so full opacity is set here.
        Me.Opacity = 1

        'Bem Vindo utilizador:
        LblBemVindo.Text = My.Settings.NomeLogin.ToUpper()
        LblUserName.Text = ClsIdioma.Traducoes("Utilizador")

        'Aplica idiomas
        BtnFornecedores.Text = ClsIdioma.Traducoes("Fornecedores")
        BtnOutros.Text = ClsIdioma.Traducoes("Outros")
        BtnArtigos.Text = ClsIdioma.Traducoes("Artigos")
        ' The Artigos button and its sub-menu entry share one translation key.
        BtnArtigosOp.Text = ClsIdioma.Traducoes("Artigos")
        BtnFamiliasOp.Text = ClsIdioma.Traducoes("Famílias")
        BtnFamTeclas.Text = ClsIdioma.Traducoes("Teclas")
        BtnFamAtalhoArt.Text = ClsIdioma.Traducoes("Atalho Artigo")
        BtnPCMC.Text = ClsIdioma.Traducoes("Preço Custo / Margem Compra")
        BtnPCMV.Text = ClsIdioma.Traducoes("Preço Custo / Margem Venda")
        BtnTeclas.Text = ClsIdioma.Traducoes("Teclas")
        BtnPreco.Text = ClsIdioma.Traducoes("Preço por Posto")
        BtnPrecoDetalhe.Text = ClsIdioma.Traducoes("P. Posto Detalhado")
        BtnFamilias.Text = ClsIdioma.Traducoes("Famílias")
        BtnClientes.Text = ClsIdioma.Traducoes("Clientes")
        BtnIP.Text = ClsIdioma.Traducoes("IP")
        BtnMapas.Text = ClsIdioma.Traducoes("Mapas")
        BtnOperadores.Text = ClsIdioma.Traducoes("Operadores")
        BtnTiposDocumentos.Text = ClsIdioma.Traducoes("T. Documentos")
        BtnIVA.Text = ClsIdioma.Traducoes("IVA")
        BtnTarefas.Text = ClsIdioma.Traducoes("M. Pagamentos")
        BtnTarefasAll.Text = ClsIdioma.Traducoes("Tarefas")
        LblEmpresa.Text = ClsIdioma.Traducoes("Loja")

        BtnIngredientes.Text = ClsIdioma.Traducoes("Ingredientes")
        BtnNutrientes.Text = ClsIdioma.Traducoes("Nutrientes")
        BtnUnidades.Text = ClsIdioma.Traducoes("Unidades")
        BtnVendedores.Text = ClsIdioma.Traducoes("Vendedores")
        BtnApagarDados.Text = ClsIdioma.Traducoes("Apagar Dados")

        BtnStocks.Text = ClsIdioma.Traducoes("Stocks")
        BtnStocksInOut.Text = ClsIdioma.Traducoes("Entrada / Saída")
        BtnStocksInventario.Text = ClsIdioma.Traducoes("Inventário")
        BtnStocksHistorico.Text = ClsIdioma.Traducoes("Histórico")

        'Painel do Logo Tipo mais nome da empresa na superior
        Dim TabelaZ As String = "EMPRESAS"

        Dim Cnn4 As New SqlConnection
        ' When a keyword appears twice in a SqlClient connection string, the last value wins.
        ' Database is a synonym of Initial Catalog, so BaseDados overrides master.
        Cnn4.ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;" + "database=" + BaseDados
        Dim Cmd4 As SqlConnection = Cnn4
        Cmd4.Open()
        Dim St4 As String
        ' Only the first store flagged EMPRESAATUAL = 1 is read. NOLOCK can return uncommitted
        ' data.
        St4 = "SELECT TOP 1 * FROM " + TabelaZ + " WITH(NOLOCK) WHERE EMPRESAATUAL = 1"
        Dim Sq4 As New SqlClient.SqlCommand(St4, Cmd4)
        Dim Rs4 As SqlClient.SqlDataReader
        Rs4 = Sq4.ExecuteReader
        ' If no store is flagged, the label keeps its design-time text.
        If Rs4.HasRows Then
            Rs4.Read()
            LblNomeEmpresa.Text = Rs4("NomeEmpresa")
        End If
        Cmd4.Close()

        ' The marker bar starts aligned with the first menu button. Each hover handler moves it to
        ' the hovered one.
        PnlBarraBotoes.Height = BtnFornecedores.Height
        PnlBarraBotoes.Top = BtnFornecedores.Top
        PnlEsquerdo.Width = 220

        ' The sub-menu panels are taken out of PnlGlobal so every sub-menu starts closed. Removing
        ' a panel that is not in the collection does nothing, so these calls can repeat on every
        ' hover.
        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)

        'carrega imagem do operador
        Dim Cnn2 As New SqlConnection
        Cnn2.ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;" + "database=" + BaseDados
        Dim Cmd2 As SqlConnection = Cnn2
        Cmd4.Open()
        On Error GoTo FecharLigacao

        Dim St2 As String
        St2 = "SELECT IMAGEM FROM OPERADORES WHERE CODOP = @CODOP"
        Dim Sq2 = New SqlClient.SqlCommand(St2, Cmd4)
        ' The lookup uses the upper-cased name shown in LblBemVindo, not the raw setting.
        Sq2.Parameters.AddWithValue("@CODOP", LblBemVindo.Text)
        Dim Rs2 As SqlDataReader
        Rs2 = Sq2.ExecuteReader

        ' If the operator has no row, PBFoto keeps its design-time image.
        If Rs2.HasRows Then
            Rs2.Read()

            Dim data As Byte()
            data = If(IsDBNull(Rs2("Imagem")), New Byte() {}, DirectCast(Rs2("Imagem"), Byte()))
            ' The stream is left open because Image.FromStream needs it for as long as the image
            ' is in use.
            Dim mstream As New System.IO.MemoryStream(data)
            ' An empty stored image shows the default no-photo picture.
            If data.Length = 0 Then
                PBFoto.Image = My.Resources.UserSemFotoUsers
            Else
                On Error Resume Next
                PBFoto.Image = System.Drawing.Image.FromStream(mstream)
            End If
        End If
        Cmd4.Close()
        Exit Sub
FecharLigacao:
        Dim ErroLigacao As Exception = Err.GetException()
        Cmd4.Close()
        Throw ErroLigacao

    End Sub

    ''' <summary>
    ''' This handler is wired to BtnOutros. Every hover handler below does the same steps for its
    ''' own button: hide the Artigos sub-buttons, move the marker bar, hide Panel2 and close all
    ''' sub-menu panels.
    ''' </summary>
    Private Sub BtnReceber_MouseHover(sender As Object, e As EventArgs) Handles BtnOutros.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnOutros.Height
        PnlBarraBotoes.Top = BtnOutros.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    ''' <summary>
    ''' This handler is wired to BtnFornecedores.
    ''' </summary>
    Private Sub BtnEnviar_MouseHover(sender As Object, e As EventArgs) Handles BtnFornecedores.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnFornecedores.Height
        PnlBarraBotoes.Top = BtnFornecedores.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub BtnClientes_MouseHover(sender As Object, e As EventArgs) Handles BtnClientes.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnClientes.Height
        PnlBarraBotoes.Top = BtnClientes.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub BtnIP_MouseHover(sender As Object, e As EventArgs) Handles BtnIP.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnIP.Height
        PnlBarraBotoes.Top = BtnIP.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub BtnMapas_MouseHover(sender As Object, e As EventArgs) Handles BtnMapas.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnMapas.Height
        PnlBarraBotoes.Top = BtnMapas.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub BtnOperadores_MouseHover(sender As Object, e As EventArgs) Handles BtnOperadores.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnOperadores.Height
        PnlBarraBotoes.Top = BtnOperadores.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    ''' <summary>
    ''' This handler is wired to BtnTiposDocumentos.
    ''' </summary>
    Private Sub BtnFornecedores_MouseHover(sender As Object, e As EventArgs) Handles BtnTiposDocumentos.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnTiposDocumentos.Height
        PnlBarraBotoes.Top = BtnTiposDocumentos.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub BtnIVA_MouseHover(sender As Object, e As EventArgs) Handles BtnIVA.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnIVA.Height
        PnlBarraBotoes.Top = BtnIVA.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    ''' <summary>
    ''' This handler is wired to BtnTarefas.
    ''' </summary>
    Private Sub BtnModPaga_MouseHover(sender As Object, e As EventArgs) Handles BtnTarefas.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnTarefas.Height
        PnlBarraBotoes.Top = BtnTarefas.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    ''' <summary>
    ''' This handler is wired to BtnTarefasAll.
    ''' </summary>
    Private Sub BtnTiposDocumentos_MouseHover(sender As Object, e As EventArgs) Handles BtnTarefasAll.MouseHover

        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        PnlBarraBotoes.Height = BtnTarefasAll.Height
        PnlBarraBotoes.Top = BtnTarefasAll.Top

        Panel2.Visible = False

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

End Class
