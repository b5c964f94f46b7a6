Public Class FrmReceberModosPagamento
    Public Idioma As String
    Public Count As Integer = 0
    Private FonteNegrito As Font
    Private Sub FrmReceberModosPagamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'DESCRIÇÃO IDIOMAS
        Idioma = My.Settings.Linguagem : My.Settings.Save()
        ClsIdioma.Traducoes("")
        LblNome.Text = ClsIdioma.Traducoes("Receber Modos de pagamento").ToUpper
        LblTexto.Text = ClsIdioma.Traducoes("Selecione as lojas")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione as lojas das quais pretende receber os Modos de pagamento")

        LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblReceber.Text = ClsIdioma.Traducoes("Receber").ToUpper
        LblSelecTaxas.Text = ClsIdioma.Traducoes("Selecionar Lojas")
        LblSelecionar.Text = ClsIdioma.Traducoes("Receber Modos de pagamento")

        'REDEFINIR CORES
        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorFundo_Vermelho(OS1)
        ClsCores.CorFundo_Vermelho(Lbl1)
        ClsCores.CorTextos_Preto(LblVoltar)
        ClsCores.CorTextos_Preto(LblReceber)

        'REDEFINIR TAMANHOS
        ClsRoundObjetos.ArredondaObjetos(PnlSelecao)

        'CARREGAR GRID
        Dim Adaptador As SqlClient.SqlDataAdapter
        ' The shops to receive from are the cash desks (CAIXAIP), as in FrmReceberTaxas.
        Dim TabelaG As String = "CAIXAIP"
        Dim Conector As String = ClsLigacaoSql.StrQueryLig
        ' The three empty columns a, B and T are placeholders with no data behind them. ABS sorts
        ' IDs by magnitude, so an ID of -3 comes after 2 and before 5. Only rows of the current
        ' company are returned, and the company code is passed as a parameter.
        Dim SQLQuery As String = "SELECT '' AS a, '' AS B, CASH_DESC, CASH_ID, '' as T FROM " & TabelaG & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY ABS (Cash_ID) "
        Dim Ligacao As New SqlClient.SqlConnection(Conector)
        Dim DtSet As DataSet
        Dim DtTable As DataTable

        'CRIAÇÃO DA TABELA
        Try
            Ligacao.Open()
            Dim cmd As New SqlClient.SqlCommand(SQLQuery, Ligacao)
            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Adaptador = New SqlClient.SqlDataAdapter(cmd)
            Dim cmb As New SqlClient.SqlCommandBuilder(Adaptador)
            DtSet = New DataSet()
            Adaptador.Fill(DtSet, TabelaG)
            ' The DataSet table name must stay equal to TabelaG, because the table is read back by
            ' that name here and when binding the grid.
            DtTable = DtSet.Tables(TabelaG)
            ' The filled DataTable keeps its rows in memory, so the grid can be bound after the
            ' connection is closed.
        Finally
            Ligacao.Close() : Ligacao.Dispose()
        End Try

        DGVModosPagamento.DataSource = DtSet.Tables(TabelaG)
        DGVModosPagamento.ReadOnly = True
        DGVModosPagamento.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVModosPagamento.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVModosPagamento.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVModosPagamento.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        ' Row heights are set only for the rows present after binding. The SizeChanged handler
        ' applies the same height again.
        For i As Integer = 0 To DGVModosPagamento.Rows.Count - 1
            Dim r As DataGridViewRow = DGVModosPagamento.Rows(i)
            r.Height = 30
        Next
        DGVModosPagamento.ColumnHeadersVisible = False
        DGVModosPagamento.AllowUserToResizeRows = False
        ' The store name is shown in upper case, like the other captions.
        LblCLoja.Text = Get_Nome1.ToUpper

    End Sub
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click
        Dim str() As String = {""}
        Dim i As Integer
        ' Names are collected first and removed afterwards, because removing controls while
        ' enumerating the same collection would break the For Each. When the panel is empty, i
        ' stays 0 and nothing is removed.
        For Each clx In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve str(i)
            str(i) = clx.name
            i += 1
        Next
        If i > 0 Then
            For i = LBound(str) To UBound(str)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(str(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(str(i))
                End If
            Next i
        End If


        'CRIAR FORM
        If FormIsOpen(Application.OpenForms(), GetType(FrmModosPagamentoV2)) = True Then
            Dim FrmFam As New FrmModosPagamentoV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            FrmFam.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFam)
            FrmFam.Show()
        Else
            Dim FrmFam As New FrmModosPagamentoV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            FrmFam.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFam)
            FrmFam.Show()
        End If


    End Sub
    Private Sub DGVDepartamentos_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVModosPagamento.CellFormatting

        Dim cor As Color = Color.White

        ' Every row is recoloured on each formatting call, starting at White, so the alternating
        ' White/WhiteSmoke pattern follows the current row order.
        For Each Linha As DataGridViewRow In DGVModosPagamento.Rows
            Linha.DefaultCellStyle.BackColor = cor
            cor = If(cor = Color.White, Color.WhiteSmoke, Color.White)
        Next
        If FonteNegrito Is Nothing Then FonteNegrito = New Font(DGVModosPagamento.Font, FontStyle.Bold)
        Dim fonte As Font = FonteNegrito
        If DGVModosPagamento.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = fonte
        Else
            fonte = FonteNegrito
        End If
        ' The selection is cleared and the grid disabled, so the list stays display-only and no
        ' row remains highlighted.
        DGVModosPagamento.ClearSelection()
        DGVModosPagamento.Enabled = False
    End Sub
    Private Sub FrmReceberModosPagamento_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        If FonteNegrito IsNot Nothing Then FonteNegrito.Dispose()
    End Sub
    ''' <summary>
    ''' After a resize the row height is re-applied and the grid is disabled again.
    ''' </summary>
    Private Sub FrmReceberModosPagamento_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        For i As Integer = 0 To DGVModosPagamento.Rows.Count - 1
            Dim r As DataGridViewRow = DGVModosPagamento.Rows(i)
            r.Height = 30
        Next
        DGVModosPagamento.ClearSelection()
        DGVModosPagamento.Enabled = False
    End Sub
    ''' <summary>
    ''' On hover the picture is hidden and the red rounded outline is shown in its place. The
    ''' matching MouseLeave handler restores it.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
    Private Sub LblVoltar_MouseLeave(sender As Object, e As EventArgs) Handles LblVoltar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover
        ClsCores.CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblReceber_MouseHover(sender As Object, e As EventArgs) Handles LblReceber.MouseHover
        ClsCores.CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblReceber_MouseLeave(sender As Object, e As EventArgs) Handles LblReceber.MouseLeave
        RSReceberVer.Visible = False
        PBEnviar.Visible = True
    End Sub
    Private Sub LblReceber_Click(sender As Object, e As EventArgs) Handles LblReceber.Click
        Dim str() As String = {""}
        Dim i As Integer
        For Each clx In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve str(i)
            str(i) = clx.name
            i += 1
        Next
        If i > 0 Then
            For i = LBound(str) To UBound(str)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(str(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(str(i))
                End If
            Next i
        End If


        'CRIAR FORM
        If FormIsOpen(Application.OpenForms(), GetType(FrmReceberModosPagamento2)) = True Then
            Dim FrmFam As New FrmReceberModosPagamento2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            FrmFam.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFam)
            FrmFam.Show()
        Else
            Dim FrmFam As New FrmReceberModosPagamento2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            FrmFam.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFam)
            FrmFam.Show()
        End If
    End Sub
    ''' <summary>
    ''' Hovering any margin panel of this screen takes the pop-up panels off PnlGlobal. Removing a
    ''' panel that is not present does nothing.
    ''' </summary>
    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover, PnlSelecao.MouseHover, PnlSuperiorBlack.MouseHover, Panel11.MouseHover, Panel1.MouseHover, Panel2.MouseHover, Panel3.MouseHover, Panel5.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
    ''' <summary>
    ''' Moving the pointer over the grid closes the same pop-up panels.
    ''' </summary>
    Private Sub DGVDepartamentos_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVModosPagamento.CellMouseMove
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
    ''' <summary>
    ''' The picture boxes forward to the label handlers, so the image and its label behave as one
    ''' button. Because e is passed as Nothing, those handlers must not read e.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub
    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        LblReceber_Click(LblReceber, Nothing)
    End Sub
    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblReceber_Click(LblReceber, Nothing)
    End Sub
    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        LblVoltar_MouseHover(LblVoltar, Nothing)
    End Sub
    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        LblVoltar_MouseLeave(LblVoltar, Nothing)
    End Sub
    Private Sub PictureBox2_MouseHover(sender As Object, e As EventArgs) Handles PictureBox2.MouseHover
        LblReceber_MouseHover(LblReceber, Nothing)
    End Sub
    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave, PBEnviar.MouseLeave
        LblReceber_MouseLeave(LblReceber, Nothing)
    End Sub
End Class
