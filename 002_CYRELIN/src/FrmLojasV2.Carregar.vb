Imports System.Data.SqlClient

Partial Public Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    Public WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private dFont As Font

    Private Sub FrmLojasV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Definição do contador a 0
        contador = 0

        'Arredonda objetos
        ClsRoundObjetos.ArredondaObjetos(PictureBox3)
        ClsRoundObjetos.ArredondaObjetos(PictureBox1)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp1)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp2)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp3)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp4)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp5)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp6)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp7)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp8)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp9)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp10)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp11)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp12)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp13)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp14)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp15)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp16)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp17)
        ClsRoundObjetos.ArredondaObjetos(PnlEmp18)

        'Ler idioma
        Idioma = My.Settings.Linguagem
        ' Idioma must be set before any Traducoes call below.
        My.Settings.Save()
        ClsIdioma.Traducoes("")

        'Traduções
        LblNome.Text = ClsIdioma.Traducoes("Lojas").ToUpper
        LblCodigo.Text = ClsIdioma.Traducoes("Código")
        LblCCodigo.Text = ClsIdioma.Traducoes("Código")
        LblNomeLoja.Text = ClsIdioma.Traducoes("Nome Loja")
        LBLCDescricao.Text = ClsIdioma.Traducoes("Nome Loja")
        LblCLocalizacao.Text = ClsIdioma.Traducoes("Localização")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Lojas")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione a loja para poder editar")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para editar a loja")
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblLojasEsq.Text = ClsIdioma.Traducoes("Lojas")
        LbbAno.Text = ClsIdioma.Traducoes("Ano")
        LblLocalizacao.Text = ClsIdioma.Traducoes("Localização")
        LblArmazem.Text = ClsIdioma.Traducoes("Armazém")
        LblResponsavel.Text = ClsIdioma.Traducoes("Responsável")
        LblTelefone.Text = ClsIdioma.Traducoes("Telefone")
        LblEmail.Text = ClsIdioma.Traducoes("Email")
        LblCLocalizacao.Text = ClsIdioma.Traducoes("Localização")
        TxtProcurar.Text = ClsIdioma.Traducoes("Pesquisar")
        LblIP.Text = ClsIdioma.Traducoes("DDNS/IP")
        LblCancela.Text = ClsIdioma.Traducoes("Cancelar").ToUpper

        ' The grid shows no header row, only the three queried columns.
        DGVLojas.ColumnHeadersVisible = False

        'Cores do Forms
        ClsCores.CorTextos_Preto(LblNovo)
        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_CinzaEscuro(LblIndicacao)

        ClsCores.CorTextos_Branco(BtnCancelar)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        ClsRoundObjetos.ArredondaObjetos(PBCancelar)

        'Arredondar objetos
        ClsRoundObjetos.ArredondaObjetos(PnlMsg)
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)

        ' Each caption ends in " | " as a separator before the value that follows it.
        LblCodEmp1.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp2.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp3.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp4.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp5.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp6.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp7.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp8.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp9.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp10.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp11.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp12.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp13.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp14.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp15.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp16.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp17.Text = ClsIdioma.Traducoes("Código") & " | "
        LblCodEmp18.Text = ClsIdioma.Traducoes("Código") & " | "

        LblLocEmp1.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp2.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp3.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp4.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp5.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp6.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp7.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp8.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp9.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp10.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp11.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp12.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp13.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp14.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp15.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp16.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp17.Text = ClsIdioma.Traducoes("Localização") & " | "
        LblLocEmp18.Text = ClsIdioma.Traducoes("Localização") & " | "

        Dim Conexao, ConsultaSQLPopular As String

        'Conexão à tabela da DB com SQLClient
        'Atribuição de nome à tabela para ligação
        Dim tabela As String
        tabela = "IP"
        Conexao = ClsLigacaoSql.StrQueryLig

        'Querys SQL
        'Coloca a devida informação na Datagrid de acordo com a Query SQL
        ConsultaSQLPopular = "SELECT POSTO, NOMEPOSTO, LOCALIZACAO FROM " & tabela & " WITH (NOLOCK)" & " WHERE CODEMPRESA = @CodEmpresa"

        Dim dsPopular As New DataSet()
        Dim Ligacao As New SqlConnection(Conexao)
        Try
            Ligacao.Open()

            Dim ComandoPopular As New SqlCommand(ConsultaSQLPopular, Ligacao)
            ' Only the company code travels as a parameter. The table name is concatenated, so it must
            ' stay a fixed literal.
            ComandoPopular.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim adaptadorPopular As New SqlDataAdapter(ComandoPopular)
            ' The builder derives insert, update and delete commands from the SELECT. That needs the
            ' result to include a primary or unique key.
            Dim BuilderPopular As New SqlCommandBuilder(adaptadorPopular)
            ' Fill names the DataTable after tabela. The lookups below must use the same name or they
            ' get Nothing.
            adaptadorPopular.Fill(dsPopular, tabela)
            Dim dtPopular As DataTable = dsPopular.Tables(tabela)
        Finally
            ' The rows already sit in the DataSet, so the grid keeps showing them after the
            ' connection is closed.
            Ligacao.Close()
            Ligacao.Dispose()
        End Try

        DGVLojas.DataSource = dsPopular.Tables(tabela)

        'Read Only
        DGVLojas.ReadOnly = True

        'Coluna Unica
        DGVLojas.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        'Tirar as linhas da posição Left
        DGVLojas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        'Limite das Linhas
        Count = DGVLojas.Rows.Count

        ' With no stores, the edit fields are emptied and both picture boxes are hidden, so
        ' nothing stale can be edited.
        If Count = 0 Then

            TxtCodigo.Text = ""
            TxtNomeLoja.Text = ""
            TxtAno.Text = ""
            TxtLocalizacao.Text = ""
            TxtArmazem.Text = ""
            TxtIp.Text = ""
            TxtResponsavel.Text = ""
            TxtTelefone.Text = ""
            TxtEmail.Text = ""

            DGVLojas.Text = ""

            PictureBox3.Visible = False
            PictureBox1.Visible = False
        End If

        ' Each word is translated on its own and joined with single spaces. With 5 rows this reads
        ' Total, de, 5, Lojas.
        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & Count & " " & ClsIdioma.Traducoes("Lojas")

        LblTexto.Select()

        Dim i As Integer = 0

        ' Rows get a fixed height of 30. With no rows the loop does not run (0 To -1).
        For i = 0 To DGVLojas.Rows.Count - 1

            Dim row As DataGridViewRow = DGVLojas.Rows(i)
            row.Height = 30

        Next i

        ' Users cannot resize rows, so the 30-pixel height set above is kept.
        DGVLojas.AllowUserToResizeRows = False

        ' With more than 16 rows, the grid's own scroll bars are turned off and the 3-pixel
        ' VScrollBarL is docked inside the grid. Otherwise the bar is hidden.
        If (DGVLojas.Rows.Count > 16) Then

            VScrollBarL.Width = 3
            VScrollBarL.Dock = DockStyle.Right
            VScrollBarL.Height = DGVLojas.Height
            DGVLojas.ScrollBars = ScrollBars.None
            DGVLojas.Controls.Add(VScrollBarL)

        Else
            VScrollBarL.Visible = False
        End If

        Dim toolTip1 As New ToolTip

        toolTip1.ToolTipTitle = ClsIdioma.Traducoes("Informação").ToUpper
        toolTip1.UseFading = True
        toolTip1.UseAnimation = True
        toolTip1.IsBalloon = True
        toolTip1.ShowAlways = True
        toolTip1.AutoPopDelay = 15000
        toolTip1.InitialDelay = 500
        toolTip1.ReshowDelay = 500

        toolTip1.IsBalloon = True
        ' Every fragment of the example, including the sample host name and address, goes through
        ' Traducoes.
        toolTip1.SetToolTip(BtnInfo, vbCrLf & ClsIdioma.Traducoes("Exemplo") & ":" & vbCrLf & vbCrLf & ClsIdioma.Traducoes("DDNS") &
                            ": " & ClsIdioma.Traducoes("nomeloja.dominio.com") & vbCrLf & vbCrLf & ClsIdioma.Traducoes("ou") & vbCrLf & vbCrLf & ClsIdioma.Traducoes("IP") & ": " & ClsIdioma.Traducoes("10.0.0.10"))

        ' BCancelar starts as False every time the form loads.
        BCancelar = False

    End Sub

    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        ' Close does not end this handler, so the organisation view below is still created and
        ' shown in the main form.
        Me.Close()

        If MdlGeral.FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then

            ' The new form is embedded as a child control of PnlGlobal rather than opened as its
            ' own window.
            Dim c As New FrmOrganigramaV3 With {
                .TopLevel = False,
                .AutoSize = True
            }
            c.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(c)
            c.Show()

        Else

            Dim c As New FrmOrganigramaV3 With {
                .TopLevel = False,
                .AutoSize = True
            }
            c.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(c)
            c.Show()

        End If


        FrmPrincipalV2.PnlGlobal.Select()

        ' Every side-menu button goes back to its coloured icon, grey background and white text,
        ' so no store entry stays highlighted.
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        FrmPrincipalV2.BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        FrmPrincipalV2.BtnImportacaoArtigos.BackgroundImage = My.Resources.importar_menu_color
        FrmPrincipalV2.BtnOutros.BackgroundImage = My.Resources.outros_menu_color

        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnVisualizacao)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnImportacaoArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnOutros)

        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnLojas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUtilizadores)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnVisualizacao)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnImportacaoArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnOutros)

        FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)

        ClsCores.CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)

        FrmPrincipalV2.PBHome.Image = My.Resources.home_white

        'Cor Vermelho de Fundo
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)

    End Sub

    Private Sub DGVLojas_RowsAdded() Handles DGVLojas.RowsAdded

        ' This runs as binding adds rows. With 20 rows Maximum becomes 16; with 3 rows it becomes
        ' -1.
        VScrollBarL.Maximum = DGVLojas.RowCount - 4

    End Sub

    Private Sub VScrollBarL_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBarL.Scroll

        ' FirstDisplayedScrollingRowIndex throws for an index outside the rows, so only values
        ' from 0 to Rows.Count - 1 are passed on. And does not short-circuit, so both tests always
        ' run.
        If e.NewValue > -1 And e.NewValue < DGVLojas.Rows.Count Then
            DGVLojas.FirstDisplayedScrollingRowIndex = e.NewValue
        End If

    End Sub

    ''' <summary>
    ''' CellFormatting fires for each painted cell, so this whole pass repeats on every repaint.
    ''' Rows alternate starting from row 0: even rows White, odd rows WhiteSmoke.
    ''' </summary>
    Private Sub DGVLojas_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGVLojas.CellFormatting

        Dim CorFundo As Color = Color.White

        For Each row As DataGridViewRow In DGVLojas.Rows
            row.DefaultCellStyle.BackColor = CorFundo
            If CorFundo = Color.White Then
                CorFundo = Color.WhiteSmoke
            Else
                CorFundo = Color.White
            End If
        Next

        ' The count and label are recomputed here so they stay in step with the grid after load.
        Count = DGVLojas.Rows.Count

        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & Count & " " & ClsIdioma.Traducoes("Lojas")

        If (DGVLojas.Rows.Count > 16) Then
            VScrollBarL.Width = 3
            VScrollBarL.Dock = DockStyle.Right
            VScrollBarL.Height = DGVLojas.Height
            DGVLojas.ScrollBars = ScrollBars.None
            DGVLojas.Controls.Add(VScrollBarL)

        Else
            VScrollBarL.Visible = False
        End If

        If dFont Is Nothing Then dFont = New Font(DGVLojas.Font, FontStyle.Bold)

        ' Only the selected row is bold. In Column1 a non-null value gets the white delete icon
        ' and a null value gets the grey one.
        If DGVLojas.Rows(e.RowIndex).Selected Then
            e.CellStyle.Font = dFont
            If DGVLojas.Columns(e.ColumnIndex).Name = "Column1" Then
                If e.Value IsNot Nothing Then
                    e.Value = My.Resources.eliminar_12x12_white
                Else
                    e.Value = My.Resources.eliminar_10x10_Grey
                End If
            End If

        Else

        End If


    End Sub

    ''' <summary>
    ''' Rounding is applied again to both panels on every resize, and row heights are reset to 30.
    ''' </summary>
    Private Sub FrmLojasV2_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        ClsRoundObjetos.ArredondaObjetos(PnlEsqPrincipal)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)

        Dim i As Integer = 0

        For i = 0 To DGVLojas.Rows.Count - 1

            Dim row As DataGridViewRow = DGVLojas.Rows(i)
            row.Height = 30

        Next i

    End Sub

    ''' <summary>
    ''' Only clicks in column 0 open the delete confirmation. The code and name come from
    ''' CurrentRow.
    ''' </summary>
    Private Sub DGVLojas_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVLojas.CellClick


        'Se carregar no ícone do lado esquerdo é aberto o MSG a perguntar se quer eliminar a loja
        If (e.ColumnIndex = 0) Then

            'Costantes do objeto + Nome da Linha
            Dim CodLoja As String = DGVLojas.CurrentRow.DataBoundItem("Posto").ToString
            ' DataBoundItem is the bound DataRowView. "Posto" and "NomePosto" find POSTO and
            ' NOMEPOSTO because DataTable column lookup ignores case when only one column matches.
            Dim NomeLoja As String = DGVLojas.CurrentRow.DataBoundItem("NomePosto").ToString
            ' The panel only asks. Nothing is deleted here.
            PnlMsg.Visible = True

            lblSuperior.Text = ClsIdioma.Traducoes("Eliminar Loja") + "?"
            lblMsg.Text = (ClsIdioma.Traducoes("Deseja Eliminar a Loja ") + "( " + CodLoja + " - " + NomeLoja + " ) ?")
            BtnCancelar.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " + ClsIdioma.Traducoes("Eliminar").ToUpper

        End If

    End Sub

    Private Sub FrmLojasV2_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If dFont IsNot Nothing Then dFont.Dispose()
    End Sub

End Class
