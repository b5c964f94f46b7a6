Imports System.ComponentModel

Partial Public Class FrmTaxasV2
    Inherits System.Windows.Forms.Form

    Private WithEvents Panel2 As Panel
    Private WithEvents Panel11 As Panel
    Public WithEvents PBAllEmpresas As PictureBox
    Public WithEvents PictureBox1 As PictureBox
    Private FonteBold As Font

    Private Sub FrmTaxasV2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If FonteBold IsNot Nothing Then FonteBold.Dispose() : FonteBold = Nothing
    End Sub

    Private Sub FrmTaxasV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        ClsIdioma.Traducoes("")

        LblNome.Text = ClsIdioma.Traducoes("Taxas").ToUpper
        LblCodigo.Text = ClsIdioma.Traducoes("Código") : LblCCodigo.Text = ClsIdioma.Traducoes("Código")
        LblDescricao.Text = ClsIdioma.Traducoes("Descrição") : LBLCDescricao.Text = ClsIdioma.Traducoes("Descrição")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Taxas")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione a taxa para poder editar")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para editar a taxa")
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper : LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper : LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper : LblReceber.Text = ClsIdioma.Traducoes("Receber").ToUpper : LblEnviar.Text = ClsIdioma.Traducoes("Enviar").ToUpper
        LblTaxasEsq.Text = ClsIdioma.Traducoes("Taxas")
        LblValor.Text = ClsIdioma.Traducoes("Valor")
        ' These indexes assume the designer's column order: Código at 0 and Descrição at 2.
        DGVTaxas.Columns(0).HeaderText = ClsIdioma.Traducoes("Código")
        DGVTaxas.Columns(2).HeaderText = ClsIdioma.Traducoes("Descrição")
        LblCancela.Text = ClsIdioma.Traducoes("Cancelar").ToUpper
        TxtProcurarTaxas.Text = ClsIdioma.Traducoes("Pesquisar")

        DGVTaxas.ColumnHeadersVisible = False

        'CORES
        'BOTAO+
        ClsCores.CorTextos_Preto(LblNovo)
        'FUNDO SUPERIOR
        ClsCores.CorTextos_Vermelho(LblNome)
        'EDITAR
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_PretoMAX(LblEnviar)
        ClsCores.CorTextos_PretoMAX(LblReceber)
        ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
        ClsCores.CorTextos_Branco(BtnCancelar)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        'CONTENT BOXS ARRENDODADOR DO RAIO
        ClsRoundObjetos.ArredondaObjetos(PBCancelar)
        ClsRoundObjetos.ArredondaObjetos(PBReceber)
        ClsRoundObjetos.ArredondaObjetos(PBEnviar)
        ClsRoundObjetos.ArredondaObjetos(PnlMsg)
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)

        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)

        ClsRoundObjetos.ArredondaObjetos(PBAllEmpresas)
        ClsRoundObjetos.ArredondaObjetos(PictureBox1)

        'FILL GRID TAXAS
        Dim Tabela_Taxas As String = "TAXAS"
        Dim Ligacao As String = ClsLigacaoSql.StrQueryLig
        ' Casting NUMERO to INT sorts numerically, so 10 comes after 9 rather than after 1; a
        ' NUMERO that cannot convert to an integer makes the query fail in Fill. NOLOCK reads rows
        ' without waiting on locks, so uncommitted rows can appear.
        Dim QueryTaxas As String = "SELECT NUMERO, DESCRICAO FROM " & Tabela_Taxas & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"
        Dim LigacaoTaxas = New SqlClient.SqlConnection(Ligacao)
        Dim ds2 As New DataSet
        Try
            LigacaoTaxas.Open()
            Dim cmd2 As New SqlClient.SqlCommand(QueryTaxas, LigacaoTaxas)
            ' The company code goes in as a parameter, so only the current company's rates are loaded.
            cmd2.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim da2 As New SqlClient.SqlDataAdapter(cmd2) 'Aqui é onde corre a query no SQL
            Dim cbd2 As New SqlClient.SqlCommandBuilder(da2)
            da2.Fill(ds2, Tabela_Taxas)
            Dim DTTaxas As DataTable = ds2.Tables(Tabela_Taxas)


        Finally
            LigacaoTaxas.Close()
            LigacaoTaxas.Dispose()
        End Try

        ' The DataTable keeps its rows in memory, so the grid still has them after the connection
        ' is closed.
        DGVTaxas.DataSource = (ds2.Tables(Tabela_Taxas))
        DGVTaxas.ReadOnly = True
        DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        'CONTADOR
        Count = DGVTaxas.Rows.Count

        'SE NÃO HOUVER TAXAS É PARA NAO mostrar nada
        If Count = 0 Then
            TxtCodigo.Text = ""
            TxtDescricao.Text = ""
            TxtValor.Text = ""

            PBAllEmpresas.Visible = False
            PictureBox1.Visible = False
        End If

        'CONTADO DE TAXAS
        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & Count & " " + ClsIdioma.Traducoes("Taxas")

        LblTexto.Select()

        Dim C As DataGridViewRow

        'ALTURA DE LINHA DO DATAGRID
        For I As Integer = 0 To DGVTaxas.Rows.Count - 1
            C = DGVTaxas.Rows(I)
            C.Height = 30
        Next

        DGVTaxas.AllowUserToResizeRows = False

        'OPTIMIZAÇÃO SELECT NOLOCKS
        UpdateNullsSELECT("TAXAS")

        BCancelar = False
        'Verificar as permissões do user 
        If Not GetPermissoes(My.Settings.NomeLogin, "AlterarTaxas") = 0 Then
            Me.Enabled = True
        Else
            Me.Enabled = False
        End If
    End Sub

    Private Sub VScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        ' FirstDisplayedScrollingRowIndex throws outside 0 to Rows.Count - 1, so values outside
        ' that range are ignored.
        If e.NewValue > -1 And e.NewValue < DGVTaxas.Rows.Count Then DGVTaxas.FirstDisplayedScrollingRowIndex = e.NewValue
    End Sub

    ''' <summary>
    ''' This runs once for each formatted cell. Each run recolours every row in alternating order
    ''' (row 0 White, row 1 WhiteSmoke, row 2 White) and refreshes the counter, so both stay correct
    ''' after rows are added or removed.
    ''' </summary>
    Private Sub DGVTaxas_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVTaxas.CellFormatting
        Dim Cor As Color = Color.White
        For Each LinhaCor As DataGridViewRow In DGVTaxas.Rows
            LinhaCor.DefaultCellStyle.BackColor = Cor
            If Cor = Color.White Then Cor = Color.WhiteSmoke Else Cor = Color.White
        Next

        Count = DGVTaxas.Rows.Count

        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & Count & " " + ClsIdioma.Traducoes("Taxas")

        'AQUI É SUPOSTO FICAR BOLD QUANDO CLICAR SENAO TAMBEM é  bold foi um bug q ficou
        If FonteBold Is Nothing Then FonteBold = New Font(DGVTaxas.Font, FontStyle.Bold)
        Dim fontStyleBold As Font = FonteBold

        ' Only the selected row gets the bold font and the delete icon swap.
        If DGVTaxas.Rows(e.RowIndex).Selected Then
            e.CellStyle.Font = fontStyleBold

            ' In the image column of the selected row, a cell with a value shows the white 12x12
            ' icon and an empty cell shows the grey 10x10 one.
            If DGVTaxas.Columns(e.ColumnIndex).Name = "Column1" Then
                If Not e.Value Is Nothing Then
                    e.Value = My.Resources.eliminar_12x12_white
                Else
                    e.Value = My.Resources.eliminar_10x10_Grey
                End If
            End If
        Else
            fontStyleBold = FonteBold
        End If

    End Sub

    '_______________ ___________________RESIZE BORDER 
    Private Sub FrmTaxasV2_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' Rounding is applied again after every size change. PnlEsqPrincipal is rounded only here,
        ' not in Load.
        ClsRoundObjetos.ArredondaObjetos(PnlEsqPrincipal)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)

        Dim C As DataGridViewRow

        'ALTURA DE LINHA DO DATAGRID
        For I As Integer = 0 To DGVTaxas.Rows.Count - 1
            C = DGVTaxas.Rows(I)
            C.Height = 30
        Next
    End Sub
End Class
