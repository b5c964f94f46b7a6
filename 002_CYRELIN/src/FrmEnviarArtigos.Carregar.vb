Imports System.Data.SqlClient

Partial Public Class FrmEnviarArtigos
    Inherits System.Windows.Forms.Form

    Private WithEvents Panel15 As Panel

    Private FonteNegritoFamilias As Font

    Private Sub FrmEnviarArtigos_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If FonteNegritoFamilias IsNot Nothing Then FonteNegritoFamilias.Dispose()
        FonteNegritoFamilias = Nothing
    End Sub

    Private Sub FrmEnviarArtigos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The language is set before any translation call so that every label below uses it.
        Idioma = My.Settings.Linguagem

        My.Settings.Save()
        ClsIdioma.Traducoes("")

        LblNome.Text = ClsIdioma.Traducoes("Enviar Artigos").ToUpper()
        LblSelecTaxas.Text = ClsIdioma.Traducoes("Selecionar Artigos")
        LblSelecionar.Text = ClsIdioma.Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = ClsIdioma.Traducoes("Progresso do Envio")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Artigos")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione os artigos para enviar") + ". " + ClsIdioma.Traducoes("Pode enviar Detalhes e/ou Preços") + "."
        TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")
        LblLegenda.Text = ClsIdioma.Traducoes("Editado")
        LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper()
        LblProximo.Text = ClsIdioma.Traducoes("Próximo Passo").ToUpper()
        LblCCodigo.Text = ClsIdioma.Traducoes("Código")
        LBLCDescricao.Text = ClsIdioma.Traducoes("Descrição")
        LblTodos.Text = ClsIdioma.Traducoes("Todos")
        LblEditados.Text = ClsIdioma.Traducoes("Editados") + "/" + ClsIdioma.Traducoes("Seleccionados")
        TxtProcurarArtigos.Text = ClsIdioma.Traducoes("Pesquisar")
        LblDetalhes.Text = ClsIdioma.Traducoes("Detalhes")
        LblPreco.Text = ClsIdioma.Traducoes("Preço")
        LblDescFamilia.Text = ClsIdioma.Traducoes("Descrição")
        LblSelectF.Text = ClsIdioma.Traducoes("Selecionar")
        LblFamilias.Text = ClsIdioma.Traducoes("Famílias")
        ChkTodas.Text = ClsIdioma.Traducoes("Ver Todas")
        ChkTodas.Checked = False

        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorFundo_Vermelho(OS1)
        ClsCores.CorFundo_Vermelho(Lbl1)
        ClsCores.CorTextos_Preto(LblVoltar)
        ClsCores.CorTextos_PretoMAX(LblProximo)

        ClsRoundObjetos.ArredondaObjetos(PnlSelecao)
        UpdateNullsArtigos("ARTIGOS")

        DGVFamilias.ColumnHeadersVisible = False
        DGVArtigos.ColumnHeadersVisible = False

        Dim StrTabela = "ARTIGOS"

        Using con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            ' Loads only products flagged for sending details or price, and only for the current
            ' company. The company code goes in as a parameter, while the table name is a fixed
            ' local value.
            Using cmd As New SqlCommand("SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " + StrTabela +
            " WITH (NOLOCK) WHERE (ENVIAR = 1 OR SELECTEDDET = 1 OR FLG_PRECO = 1 OR SELECTEDPR = 1) AND CODEMPRESA = @CodEmpresa", con) With {
                .CommandType = CommandType.Text
                    }
                cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa)
                Using da As New SqlDataAdapter(cmd)
                    Using dt As New DataTable()
                        da.Fill(dt)
                        ' Lets pending window messages run after the fill, before the grid binds
                        ' to the data.
                        Application.DoEvents()
                        DGVArtigos.DataSource = dt
                    End Using
                End Using
            End Using
        End Using

        SetDoubleBuffered(Me.DGVArtigos)

        DGVArtigos.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

        ChKDetalhes.Checked = False
        ChkPrecos.Checked = False

        PnlFamilias.Visible = True
        PnlSelecao.Visible = True
        Panel6.Visible = True
        Panel4.Visible = True
        PnlArtigos.Visible = True
        DGVArtigos.Visible = True
        DGVFamilias.Visible = True

        PBEditados.Visible = True
        PBTodos.Visible = False

        ' The view is read from label colours: black marks the active view and silver the inactive
        ' one.
        LblEditados.ForeColor = Color.Black
        LblTodos.ForeColor = Color.Silver

        If ToTalArtEdit() = 0 Then
            LblTodos_Click(LblTodos, Nothing)

        Else
            If LblEditados.ForeColor = Color.Silver Then
                LblContadorArt.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + TGlobalArtigos() + " " +
                ClsIdioma.Traducoes("Artigos") + " | " + ToTalArtEdit() + " " + ClsIdioma.Traducoes("Editados") + "/" + ClsIdioma.Traducoes("Seleccionados")
            Else
                LblContadorArt.Text = ToTalArtEdit() + " " + ClsIdioma.Traducoes("Editados") + "/" + ClsIdioma.Traducoes("Seleccionados") +
                " " + ClsIdioma.Traducoes("de") + " " + TGlobalArtigos() + " " + ClsIdioma.Traducoes("Artigos")
            End If
        End If

        ' A permission result of 0 disables the whole form, including its navigation labels.
        If GetPermissoes(My.Settings.NomeLogin, "EnviarDados") = 0 Then
            Me.Enabled = False
        Else
            Me.Enabled = True
        End If

        ' "Ver Todas" is only offered when the family grid has rows.
        If DGVFamilias.Rows.Count = 0 Then ChkTodas.Visible = False

        DGVFamilias.ClearSelection()

        ' Runs after the count logic above, so the form ends in the edited/selected view, or in
        ' the full list (PBChkVerF shown) when no article is edited.
        LblEditados_Click(LblEditados, Nothing)

    End Sub

    ''' <summary>
    ''' DoubleBuffered is not public on Control, so it is set through reflection with NonPublic
    ''' binding. This cuts flicker when the grid scrolls or repaints.
    ''' </summary>
    Public Shared Sub SetDoubleBuffered(control As Control)
        GetType(Control).InvokeMember(
        "DoubleBuffered", Reflection.BindingFlags.SetProperty Or
        Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic,
        Nothing, control, New Object() {True})
    End Sub

    ''' <summary>
    ''' Runs once for every cell painted, yet it restripes every row, alternating White and
    ''' WhiteSmoke, so the stripes always follow the current row order. For example, rows 0, 1 and 2
    ''' get White, WhiteSmoke and White.
    ''' </summary>
    Private Sub DGVFamilias_CellFormatting(ByVal sender As Object,
    ByVal e As DataGridViewCellFormattingEventArgs) Handles DGVFamilias.CellFormatting
        Dim c1 As Color = Color.White

        For Each r As DataGridViewRow In DGVFamilias.Rows
            r.DefaultCellStyle.BackColor = c1
            c1 = If(c1 = Color.White, Color.WhiteSmoke, Color.White)
        Next

        Countf = DGVFamilias.Rows.Count

        ' Counts only the selected family rows. With 2 of 10 selected, the label reads "2
        ' selecionado de 10 Famílias" (translated).
        Dim SelTCount As Integer = DGVFamilias.Rows.GetRowCount(DataGridViewElementStates.Selected)
        LblContadorFam.Text = SelTCount.ToString + " " + ClsIdioma.Traducoes("selecionado") + " " + ClsIdioma.Traducoes("de") + " " + CStr(Countf) + " " + ClsIdioma.Traducoes("Famílias")

        If FonteNegritoFamilias Is Nothing Then FonteNegritoFamilias = New Font(DGVFamilias.Font, FontStyle.Bold)
        ' Cells of selected rows are drawn bold. Unselected rows keep the grid's default font.
        If DGVFamilias.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = FonteNegritoFamilias
        End If

    End Sub

End Class
