Imports System.Data.SqlClient

Public Class FrmReceberTaxas
    Public Idioma As String
    Public Count As Integer = 0

    Private Sub FrmReceberTaxas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The language setting is read into Idioma before the first Traducoes call, so every label
        ' below is translated in the selected language.
        Idioma = My.Settings.Linguagem : My.Settings.Save() : Call Traducoes("") 'ler linguagem selecionada e definir idioma
        Me.LblNome.Text = Traducoes("Receber Taxas").ToUpper
        Me.LblTexto.Text = Traducoes("Selecione as lojas")
        Me.LblIndicacao.Text = Traducoes("Selecione as lojas das quais pretende receber as taxas")
        Me.LblVoltar.Text = Traducoes("Voltar").ToUpper
        Me.LblReceber.Text = Traducoes("Receber").ToUpper
        Me.LblSelecTaxas.Text = Traducoes("Selecionar Lojas")
        Me.LblSelecionar.Text = Traducoes("Receber Taxas")

        Call CorTextos_Vermelho(LblNome)
        Call CorFundo_Vermelho(OS1)
        Call CorFundo_Vermelho(Lbl1)
        Call CorTextos_Preto(LblVoltar)
        Call CorTextos_Preto(LblReceber)

        Call ArredondaObjetos(PnlSelecao)

        'Select Na DGV
        Dim str As String = "CAIXAIP"
        Dim sql As SqlConnection
        Dim sqlCmd As SqlCommand
        Dim adp As SqlDataAdapter
        Dim cmdb As SqlCommandBuilder
        Dim ds As DataSet
        Dim dt As DataTable

        sql = New SqlConnection(StrQueryLig)
        sql.Open()

        ' The empty columns a, B and T only fill the row so it has the same shape as the designer
        ' columns. ABS sorts Cash_ID by size, so -3 comes after 2. Only rows for the current
        ' company are returned.
        sqlCmd = New SqlCommand("SELECT '' AS a, '' AS B, CASH_DESC, CASH_ID, '' as T FROM " & str & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY ABS (Cash_ID) ", sql)
        sqlCmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        adp = New SqlDataAdapter(sqlCmd)
        cmdb = New SqlCommandBuilder(adp)
        ds = New DataSet
        adp.Fill(ds, str)

        dt = ds.Tables(str)

        ' The rows stay in the DataSet after Fill, so the grid can be bound after the connection
        ' is closed.
        sql.Close()
        sql.Dispose()
        DGVDepartamentos.DataSource = ds.Tables(str)
        Me.DGVDepartamentos.ReadOnly = True
        Me.DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        Me.DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        Me.DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' Row heights are set only after binding, because rows exist only once DataSource is
        ' assigned. With no shops the loop does not run.
        For i = 0 To DGVDepartamentos.Rows.Count - 1
            Dim dr As DataGridViewRow = Me.DGVDepartamentos.Rows(i)
            dr.Height = 30
        Next

        Me.DGVDepartamentos.ColumnHeadersVisible = False
        Me.DGVDepartamentos.AllowUserToResizeRows = False

        ' Above 15 rows the grid's own scroll bar is swapped for the thin VScrollBarD placed
        ' inside the grid. CellFormatting repeats this check.
        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            Me.DGVDepartamentos.ScrollBars = ScrollBars.None
            Me.DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If
        LblCLoja.Text = Get_Nome1().ToUpper

        ' The permission check comes last, so the shops are still listed. A zero result disables
        ' the whole form, so Voltar and Receber stop responding too.
        If GetPermissoes(My.Settings.NomeLogin, "ReceberDados") = 0 Then
            Me.Enabled = False
            Exit Sub
        Else
            Me.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Names are collected first and removed in a second loop, because removing controls inside For
    ''' Each would change the collection while it is being enumerated.
    ''' </summary>
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click

        Dim arraycommand As String() = {""}
        Dim indexcontrol As Integer = 0
        For Each obj As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve arraycommand(indexcontrol)
            arraycommand(indexcontrol) = obj.name
            indexcontrol = indexcontrol + 1
        Next

        ' arraycommand starts as {""}, so with an empty panel indexcontrol stays 0 and nothing is
        ' removed.
        If indexcontrol > 0 Then
            Dim lIndex As Integer = LBound(arraycommand)
            Dim UIndex As Integer = UBound(arraycommand)
            Dim i As Integer

            For i = lIndex To UIndex
                If FrmPrincipalV2.PnlGlobal.Controls.Find(arraycommand(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(arraycommand(i))
                End If
            Next
        End If

        ' Both branches create a new FrmTaxasV2. TopLevel must be False before a Form can be added
        ' to a Controls collection.
        If FormIsOpen(Application.OpenForms, GetType(FrmTaxasV2)) Then
            Dim FTaxas As New FrmTaxasV2 With {.TopLevel = False, .AutoSize = True}
            FTaxas.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FTaxas)
            FTaxas.Show()
        Else
            Dim FTaxas As New FrmTaxasV2 With {.TopLevel = False, .AutoSize = True}
            FTaxas.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FTaxas)
            FTaxas.Show()
        End If

    End Sub
    ''' <summary>
    ''' This runs for every cell painted, and each run recolours all rows in alternating white and
    ''' WhiteSmoke. It ends by clearing the selection and disabling the grid, so the list is display
    ''' only.
    ''' </summary>
    Private Sub DGVDepartamentos_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVDepartamentos.CellFormatting
        Dim RowColor = Color.White

        For Each row As DataGridViewRow In DGVDepartamentos.Rows
            row.DefaultCellStyle.BackColor = RowColor

            RowColor = If(RowColor = Color.White, Color.WhiteSmoke, Color.White)
        Next

        ' Mono repaints the grid for every new Font assigned, even an equal one, and each repaint
        ' formats again, so the font is set only when it differs.
        Dim FonteGrelha As New Font("Segoe UI; 8pt; style=Bold", 8)
        If Not DGVDepartamentos.Font.Equals(FonteGrelha) Then DGVDepartamentos.Font = FonteGrelha

        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            Me.DGVDepartamentos.ScrollBars = ScrollBars.None
            Me.DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If

        Dim fontNegrito As Font = New Font(DGVDepartamentos.Font, FontStyle.Bold)

        If DGVDepartamentos.Rows(e.RowIndex).Selected Then
            e.CellStyle.Font = fontNegrito
        Else
            fontNegrito = New Font(DGVDepartamentos.Font, FontStyle.Bold)
        End If

        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False
    End Sub
    ''' <summary>
    ''' Row heights are reset to 30 after each resize, and the grid is kept unselected and disabled.
    ''' </summary>
    Private Sub FrmReceberTaxas_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        For i = 0 To DGVDepartamentos.Rows.Count - 1
            Dim dr As DataGridViewRow = Me.DGVDepartamentos.Rows(i)
            dr.Height = 30
        Next
        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False
    End Sub

    ''' <summary>
    ''' On hover the button image is hidden and the outlined rectangle is shown in its place.
    ''' MouseLeave reverses this.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        Call CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover
        Call CorBorder_Vermelho(RSCancelarVer)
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
        Call CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblReceber_MouseHover(sender As Object, e As EventArgs) Handles LblReceber.MouseHover
        Call CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblReceber_MouseLeave(sender As Object, e As EventArgs) Handles LblReceber.MouseLeave
        RSReceberVer.Visible = False
        PBEnviar.Visible = True
    End Sub
    ''' <summary>
    ''' This clears PnlGlobal in the same way as LblVoltar_Click and then embeds FrmReceberTaxas2.
    ''' </summary>
    Private Sub LblReceber_Click(sender As Object, e As EventArgs) Handles LblReceber.Click


        Dim arraycommand As String() = {""}
        Dim indexcontrol As Integer = 0
        For Each obj As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve arraycommand(indexcontrol)
            arraycommand(indexcontrol) = obj.name
            indexcontrol = indexcontrol + 1
        Next

        If indexcontrol > 0 Then
            Dim lIndex As Integer = LBound(arraycommand)
            Dim UIndex As Integer = UBound(arraycommand)
            Dim i As Integer

            For i = lIndex To UIndex
                If FrmPrincipalV2.PnlGlobal.Controls.Find(arraycommand(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(arraycommand(i))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmReceberTaxas2)) Then
            Dim FTaxas As New FrmReceberTaxas2 With {.TopLevel = False, .AutoSize = True}
            FTaxas.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FTaxas)
            FTaxas.Show()
        Else
            Dim FTaxas As New FrmReceberTaxas2 With {.TopLevel = False, .AutoSize = True}
            FTaxas.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FTaxas)
            FTaxas.Show()
        End If

    End Sub
    ''' <summary>
    ''' Moving over any frame panel closes the menu panels. Remove does nothing for a panel that is
    ''' not currently in PnlGlobal.
    ''' </summary>
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover, Panel3.MouseHover, Panel1.MouseHover, Panel5.MouseHover, PnlSuperiorBlack.MouseHover, PnlSelecao.MouseHover, Panel2.MouseHover, Panel11.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
    ''' <summary>
    ''' The same panels are closed when the mouse moves over the grid, since the grid covers most of
    ''' the form.
    ''' </summary>
    Private Sub DGVDepartamentos_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVDepartamentos.CellMouseMove
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
    ''' <summary>
    ''' The image forwards to the label handler. Nothing is passed as EventArgs because the handler
    ''' never reads it.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Call LblVoltar_Click(LblVoltar, Nothing)
    End Sub
    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        Call LblVoltar_Click(LblVoltar, Nothing)
    End Sub
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Call LblReceber_Click(LblReceber, Nothing)
    End Sub
    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        Call LblReceber_Click(LblReceber, Nothing)
    End Sub
    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        Call LblVoltar_MouseHover(LblVoltar, Nothing)
    End Sub
    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        Call LblVoltar_MouseLeave(LblVoltar, Nothing)
    End Sub
    Private Sub PictureBox2_MouseHover(sender As Object, e As EventArgs) Handles PictureBox2.MouseHover
        Call LblReceber_MouseHover(LblReceber, Nothing)
    End Sub
    ''' <summary>
    ''' This handles both PictureBox2 and PBEnviar. PBEnviar has no MouseLeave handler of its own.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave, PBEnviar.MouseLeave
        Call LblReceber_MouseLeave(LblReceber, Nothing)
    End Sub

End Class
