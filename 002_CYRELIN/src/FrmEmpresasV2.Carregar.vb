Partial Public Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

#Region "Variables"
    Public Count As Integer = 0
    Private ReadOnly CountArt As Integer = 0
    Private ReadOnly CountFam As Integer = 0
    ''' <summary>
    ''' Read once at construction, so later setting changes do not reach an already open form.
    ''' </summary>
    Private ReadOnly CInterno As Boolean = My.Settings.Cinterno
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form still disposes even if component cleanup throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Rounds the panels, translates the captions, fills the companies grid and, unless PBLista
    ''' asked for the list (Cinterno), the cards. Modelled on FrmLojasV2's load.
    ''' </summary>
    Private Sub FrmEmpresasV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each Cartao As Panel In {PnlEmp1, PnlEmp2, PnlEmp3, PnlEmp4, PnlEmp5, PnlEmp6, PnlEmp7, PnlEmp8, PnlEmp9,
            PnlEmp10, PnlEmp11, PnlEmp12, PnlEmp13, PnlEmp14, PnlEmp15, PnlEmp16, PnlEmp17, PnlEmp18, PnlMsg, PnlDireito}
            ClsRoundObjetos.ArredondaObjetos(Cartao)
        Next
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)

        'Ler idioma
        Idioma = My.Settings.Linguagem

        'Traduções
        LblNome.Text = ClsIdioma.Traducoes("Empresas").ToUpper
        LblEmpresasEsq.Text = ClsIdioma.Traducoes("Empresas")
        LblCodigo.Text = ClsIdioma.Traducoes("Código")
        LblCCodigo.Text = ClsIdioma.Traducoes("Código")
        LblDescricao.Text = ClsIdioma.Traducoes("Descrição")
        LBLCDescricao.Text = ClsIdioma.Traducoes("Descrição")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Empresas")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione a empresa para poder editar")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para editar a empresa")
        LblTamanhoCodigos.Text = ClsIdioma.Traducoes("Tamanho dos Códigos")
        LblTArtigos.Text = ClsIdioma.Traducoes("Artigos")
        LblTFamilias.Text = ClsIdioma.Traducoes("Famílias")
        LblCDecimais.Text = ClsIdioma.Traducoes("C. Decimais do Preço")
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblCancela.Text = ClsIdioma.Traducoes("Cancelar").ToUpper
        LblEnviar.Text = ClsIdioma.Traducoes("Enviar").ToUpper
        LblReceber.Text = ClsIdioma.Traducoes("Receber").ToUpper
        TxtProcurar.Text = ClsIdioma.Traducoes("Pesquisar")
        For Each Legenda As Label In {LblCodEmp1, LblCodEmp2, LblCodEmp3, LblCodEmp4, LblCodEmp5, LblCodEmp6, LblCodEmp7, LblCodEmp8, LblCodEmp9,
            LblCodEmp10, LblCodEmp11, LblCodEmp12, LblCodEmp13, LblCodEmp14, LblCodEmp15, LblCodEmp16, LblCodEmp17, LblCodEmp18}
            Legenda.Text = ClsIdioma.Traducoes("Código") & " | "
        Next

        DGVEmpresas.ColumnHeadersVisible = False

        ' The same order as the cards (Get_Codigo), so grid row n is card n.
        Dim Tabela As String = "EMPRESAS"
        Dim Dados As New DataSet
        Using Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
            Dim Adaptador As New SqlClient.SqlDataAdapter("SELECT CODEMPRESA, NOMEEMPRESA FROM " & Tabela & " WITH (NOLOCK) ORDER BY CAST(CODEMPRESA AS INT)", Ligacao)
            Adaptador.Fill(Dados, Tabela)
        End Using
        DGVEmpresas.DataSource = Dados.Tables(Tabela)
        DGVEmpresas.ReadOnly = True
        DGVEmpresas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVEmpresas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVEmpresas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVEmpresas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        Count = DGVEmpresas.Rows.Count
        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & Count & " " & ClsIdioma.Traducoes("Empresas")

        For i As Integer = 0 To DGVEmpresas.Rows.Count - 1
            DGVEmpresas.Rows(i).Height = 30
        Next
        DGVEmpresas.AllowUserToResizeRows = False

        If DGVEmpresas.Rows.Count > 16 Then
            VScrollBar1.Width = 3
            VScrollBar1.Dock = DockStyle.Right
            VScrollBar1.Height = DGVEmpresas.Height
            DGVEmpresas.ScrollBars = ScrollBars.None
            DGVEmpresas.Controls.Add(VScrollBar1)
        Else
            VScrollBar1.Visible = False
        End If

        BCancelar = False

        If Not CInterno Then PBGrelha_Click(PBGrelha, Nothing)
    End Sub

    ''' <summary>
    ''' Rounding is applied again to both panels on every resize, and row heights are reset to 30.
    ''' </summary>
    Private Sub FrmEmpresasV2_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ClsRoundObjetos.ArredondaObjetos(PnlEsqPrincipal)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)
        For i As Integer = 0 To DGVEmpresas.Rows.Count - 1
            DGVEmpresas.Rows(i).Height = 30
        Next
    End Sub

    'Required by the Windows Form Designer

End Class
