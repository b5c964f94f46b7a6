Partial Public Class FrmUnidadesV2
    Inherits System.Windows.Forms.Form

    Private WithEvents Panel2 As Panel
    Public WithEvents PBAllEmpresas As PictureBox
    Public WithEvents PictureBox1 As PictureBox
    Private NFont As Font

    Private Sub FrmUnidadesV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        ClsIdioma.Traducoes("")

        LblNome.Text = ClsIdioma.Traducoes("Unidades").ToUpper
        LblCodigo.Text = ClsIdioma.Traducoes("Código")
        LblCCodigo.Text = ClsIdioma.Traducoes("Código")
        LblDescricao.Text = ClsIdioma.Traducoes("Descrição")
        LBLCDescricao.Text = ClsIdioma.Traducoes("Descrição")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Unidades")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione a unidade para poder editar")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para editar a unidade")
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblReceber.Text = ClsIdioma.Traducoes("Receber").ToUpper
        LblEnviar.Text = ClsIdioma.Traducoes("Enviar").ToUpper
        LblUnidadeEsq.Text = ClsIdioma.Traducoes("Unidades")
        LblCDecimais.Text = ClsIdioma.Traducoes("Casas Decimais")
        LblCancela.Text = ClsIdioma.Traducoes("Cancelar").ToUpper

        DGVUnidades.Columns(0).HeaderText = ClsIdioma.Traducoes("Código")
        DGVUnidades.Columns(2).HeaderText = ClsIdioma.Traducoes("Descrição")

        TxtProcurarUnidades.Text = ClsIdioma.Traducoes("Pesquisar")

        DGVUnidades.ColumnHeadersVisible = False

        ClsCores.CorTextos_Preto(LblNovo)
        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_PretoMAX(LblEnviar)
        ClsCores.CorTextos_PretoMAX(LblReceber)
        ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
        ClsCores.CorTextos_Branco(BtnCancelar)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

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

        Call UpdateNullsEnviar("UNIDADES")

        Dim nometabela = "UNIDADES"
        Dim strLig = ClsLigacaoSql.strQueryLig
        ' Casting NUMERO to INT sorts the codes numerically, so "10" comes after "9" instead of
        ' after "1". Any NUMERO that SQL Server cannot convert makes the query, and Fill, fail.
        Dim strSelect As String = "SELECT NUMERO, DESCRICAO FROM " & nometabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CODEMPRESA ORDER BY Cast(NUMERO AS INT)"

        Dim sqlConn As System.Data.SqlClient.SqlConnection = New System.Data.SqlClient.SqlConnection(strLig)
        Dim dSet As DataSet = New DataSet()
        Try
            sqlConn.Open()
            Dim sqlCmd As System.Data.SqlClient.SqlCommand = New System.Data.SqlClient.SqlCommand(strSelect, sqlConn)
            ' Only units of the current company are listed. The company code is sent as a parameter,
            ' and only the fixed table name is concatenated into the query.
            sqlCmd.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
            Dim sdAdapter As System.Data.SqlClient.SqlDataAdapter = New System.Data.SqlClient.SqlDataAdapter(sqlCmd)
            Dim sqlBuilder As SqlClient.SqlCommandBuilder = New System.Data.SqlClient.SqlCommandBuilder(sdAdapter)
            sdAdapter.Fill(dSet, nometabela)
            Dim dTable As DataTable = dSet.Tables(nometabela)

            ' Fill has already copied the rows into dSet, so the grid stays bound to that in-memory
            ' table after the connection is closed.
        Finally
            sqlConn.Close()
            sqlConn.Dispose()
        End Try

        DGVUnidades.DataSource = dSet.Tables(nometabela)
        DGVUnidades.ReadOnly = True
        DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        Count = DGVUnidades.Rows.Count

        ' With no units there is nothing to edit, so the edit fields are cleared and the two
        ' picture boxes are hidden.
        If Count = 0 Then
            TxtCodigo.Text = ""
            TxtDescricao.Text = ""
            TxtCDecimais.Text = ""
            PBAllEmpresas.Visible = False
            PictureBox1.Visible = False
        End If

        ' Builds the counter from translated words, e.g. "Total de 5 Unidades" for five rows in
        ' Portuguese.
        LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " & Count & " " & ClsIdioma.Traducoes("Unidades")

        LblTexto.Select()

        ' Rows are fixed at 30 pixels and users cannot resize them. The same height is set again
        ' after every form resize.
        For I As Integer = 0 To DGVUnidades.Rows.Count - 1
            Dim row As DataGridViewRow = DGVUnidades.Rows(I)
            row.Height = 30
        Next
        DGVUnidades.AllowUserToResizeRows = False

        Call UpdateNullsSELECT("UNIDADES")

        BCancelar = False

        ' A permission value of 0 disables the whole form, so every child control, the grid
        ' included, stops taking input.
        If GetPermissoes(My.Settings.NomeLogin, "AlterarUnidades") = 0 Then
            Me.Enabled = False
        Else
            Me.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Runs once for every cell being formatted, so the striping loop and the counter update below
    ''' repeat for each visible cell on every repaint.
    ''' </summary>
    Private Sub DGVUnidades_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVUnidades.CellFormatting

        Dim c As Color = Color.White
        ' Alternates row backgrounds starting with white: rows 0, 2, 4 are White and rows 1, 3, 5
        ' are WhiteSmoke.
        For Each r As DataGridViewRow In DGVUnidades.Rows
            r.DefaultCellStyle.BackColor = c
            c = If(c = Color.White, Color.WhiteSmoke, Color.White)
        Next

        Count = DGVUnidades.Rows.Count
        LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " & Count & " " & ClsIdioma.Traducoes("Unidades")

        If NFont Is Nothing Then NFont = New Font(DGVUnidades.Font, FontStyle.Bold)

        ' The bold font and the icon swap apply only to cells of selected rows. Other rows keep
        ' the style the grid gives them.
        If DGVUnidades.Rows(e.RowIndex).Selected Then

            e.CellStyle.Font = NFont
            ' In the selected row, a Column1 cell with a value shows the white delete icon. An
            ' empty one shows the grey icon.
            If DGVUnidades.Columns(e.ColumnIndex).Name = "Column1" Then
                If e.Value IsNot Nothing Then
                    e.Value = My.Resources.eliminar_12x12_white
                Else
                    e.Value = My.Resources.eliminar_10x10_Grey
                End If
            End If
        End If

    End Sub
    'Redefinição do Painel Menu ao redimensionar o formulário
    Private Sub FrmUnidadesV2_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        ' Rounding of both main panels is applied again each time the form's size changes.
        ClsRoundObjetos.ArredondaObjetos(PnlEsqPrincipal)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)

        For I As Integer = 0 To DGVUnidades.Rows.Count - 1
            Dim row As DataGridViewRow = DGVUnidades.Rows(I)
            row.Height = 30
        Next

    End Sub
End Class
