Public Class FrmEnviarTaxas2
    Public Idioma As String
    Public Count As Integer = 0
    Private Sub FrmEnviarTaxas2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The current language is read from settings before the labels below are translated.
        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        ClsIdioma.Traducoes("")


        'LBL'S e Tradução

        LblNome.Text = ClsIdioma.Traducoes("Enviar Taxas").ToUpper
        LblTexto.Text = ClsIdioma.Traducoes("Selecione as lojas")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione as lojas para enviar")
        LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblEnviar.Text = ClsIdioma.Traducoes("Enviar").ToUpper
        LblSelecTaxas.Text = ClsIdioma.Traducoes("Selecionar Taxas")
        LblSelecionar.Text = ClsIdioma.Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = ClsIdioma.Traducoes("Progresso do Envio")

        '--------------COLORS --------------'

        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorFundo_Vermelho(OS2)
        ClsCores.CorFundo_Vermelho(Lbl2)

        ClsCores.CorTextos_Preto(LblVoltar)

        ClsRoundObjetos.ArredondaObjetos(PnlSelecao)

        Dim StrQuery As String
        Dim Table As String
        Dim StrLigacao As String
        Dim Cmd As SqlClient.SqlCommand
        Dim DataAdapter As SqlClient.SqlDataAdapter
        Dim SqlBuilder As SqlClient.SqlCommandBuilder
        Dim DataSet As DataSet
        Dim DataTable As DataTable

        'Carrega o Departamento
        Table = "CAIXAIP"
        StrLigacao = ClsLigacaoSql.StrQueryLig
        ' Orders by the absolute value of Cash_ID, so IDs 2, -3 and 10 list as 2, -3, 10. The
        ' empty columns a, B and T carry no data.
        StrQuery = "SELECT '' AS a, '' AS B, CASH_DESC, CASH_ID, '' as T FROM  " & Table &
            " WITH (NOLOCK) " & "WHERE CODEMPRESA = @CodEmpresa ORDER BY ABS (Cash_ID) "

        Dim myConn = New SqlClient.SqlConnection(StrLigacao)
        myConn.Open()
        Cmd = New SqlClient.SqlCommand(StrQuery, myConn)
        ' The company code is passed as a parameter rather than joined into the SQL text.
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        DataAdapter = New SqlClient.SqlDataAdapter(Cmd)
        SqlBuilder = New SqlClient.SqlCommandBuilder(DataAdapter)
        DataSet = New System.Data.DataSet
        DataAdapter.Fill(DataSet, Table)
        DataTable = DataSet.Tables(Table)
        ' The grid binds to the filled DataSet, which stays in memory after the connection is
        ' closed.
        myConn.Close()
        myConn.Dispose()

        DGVDepartamentos.DataSource = DataSet.Tables(Table)
        DGVDepartamentos.ReadOnly = True
        DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' Row heights can only be set once binding has created the rows. With no rows, the loop
        ' does nothing.
        For x = 0 To DGVDepartamentos.Rows.Count - 1
            Dim row = DGVDepartamentos.Rows(x)
            row.Height = 30
        Next x
        DGVDepartamentos.ColumnHeadersVisible = False
        DGVDepartamentos.AllowUserToResizeRows = False

        ' With more than 15 rows, the grid's own scroll bars are switched off and VScrollBarD is
        ' moved inside the grid, docked right and 3 pixels wide. Otherwise it is hidden. The same
        ' rule is repeated in CellFormatting and must match.
        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            DGVDepartamentos.ScrollBars = ScrollBars.None
            DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If

        LblCLoja.Text = Get_Nome1().ToUpper
    End Sub

    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click

        Dim ArrControls As String() = {""}
        Dim i As Integer = 0

        ' Names are collected first and removed afterwards because removing inside this loop would
        ' change the collection being enumerated. This form is itself in PnlGlobal, so it is
        ' removed too.
        For Each ctl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ArrControls(i)
            ArrControls(i) = ctl.name
            i = i + 1
        Next

        ' The array starts as a single empty name, so i = 0 marks an empty panel and skips the
        ' removal loop.
        If i > 0 Then
            For x As Integer = LBound(ArrControls) To UBound(ArrControls)
                ' Find searches nested children, but RemoveByKey acts only on direct children of
                ' PnlGlobal.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(ArrControls(x), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ArrControls(x))
                End If
            Next
        End If
        ' A new FrmEnviarTaxas is created on either branch. TopLevel must be False before a form
        ' can be added to another control's Controls.
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarTaxas)) Then
            Dim frm As New FrmEnviarTaxas With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            Call FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        Else
            Dim frm As New FrmEnviarTaxas With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            Call FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        End If
    End Sub

    ''' <summary>
    ''' The step-1 label, circle and number all return to the tax selection.
    ''' </summary>
    Private Sub LblSelecTaxas_Click(sender As Object, e As EventArgs) Handles LblSelecTaxas.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    Private Sub OS1_Click(sender As Object, e As EventArgs) Handles OS1.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    Private Sub Lbl1_Click(sender As Object, e As EventArgs) Handles Lbl1.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    ''' <summary>
    ''' Runs for every cell that is formatted, so each pass recolours all rows (white, then white
    ''' smoke, alternating from the first row) and again clears the selection and disables the grid,
    ''' keeping it display-only.
    ''' </summary>
    Private Sub DGVDepartamentos_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVDepartamentos.CellFormatting
        Dim rowcolor As Color = Color.White
        For Each dgv As DataGridViewRow In DGVDepartamentos.Rows
            dgv.DefaultCellStyle.BackColor = rowcolor
            rowcolor = If(rowcolor = Color.White, Color.WhiteSmoke, Color.White)
        Next

        ' Mono repaints the grid for every new Font assigned, even an equal one, and each repaint
        ' formats again, so the font is set only when it differs.
        Dim FonteGrelha As New Font("Segoe UI; 8pt; style=Bold", 8)
        If Not DGVDepartamentos.Font.Equals(FonteGrelha) Then DGVDepartamentos.Font = FonteGrelha

        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            DGVDepartamentos.ScrollBars = ScrollBars.None
            DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If

        Dim fontBold = New Font(DGVDepartamentos.Font, FontStyle.Bold)

        ' Bold applies only to a row still selected at formatting time; the ClearSelection below
        ' leaves none selected for later passes.
        If DGVDepartamentos.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = fontBold
        Else
            fontBold = New Font(DGVDepartamentos.Font, FontStyle.Bold)
        End If
        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False
    End Sub

    ''' <summary>
    ''' A resize restores the 30-pixel rows and the cleared, disabled state.
    ''' </summary>
    Private Sub FrmEnviarTaxas2_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        For x = 0 To DGVDepartamentos.Rows.Count() - 1
            Dim row = DGVDepartamentos.Rows(x)
            row.Height = 30
        Next x
        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False
    End Sub

    ''' <summary>
    ''' Hovering hides the image button and shows a red-bordered rectangle in its place. The
    ''' matching MouseLeave restores it. LblVoltar, PBCancelar and PictureBox4 share this pair.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        Me.RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        Me.RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        Me.RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblVoltar_MouseLeave(sender As Object, e As EventArgs) Handles LblVoltar.MouseLeave
        Me.RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    ''' <summary>
    ''' Hovering PBEnviar, LblEnviar or PictureBox2 shows RSEnviarVer in place of PBEnviar. Leaving
    ''' is handled by LblEnviar_MouseLeave.
    ''' </summary>
    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        Me.RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblEnviar_MouseHover(sender As Object, e As EventArgs) Handles LblEnviar.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        Me.RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblEnviar_MouseLeave(sender As Object, e As EventArgs) Handles LblEnviar.MouseLeave
        Me.RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub LblEnviar_Click(sender As Object, e As EventArgs) Handles LblEnviar.Click

        Dim ArrControls As String() = {""}
        Dim i As Integer = 0

        For Each ctl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ArrControls(i)
            ArrControls(i) = ctl.name
            i = i + 1
        Next

        If i > 0 Then
            For x As Integer = LBound(ArrControls) To UBound(ArrControls)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(ArrControls(x), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ArrControls(x))
                End If
            Next
        End If

        ' A new FrmEnviarTaxas3 is created on either branch, after this step has been cleared from
        ' PnlGlobal.
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarTaxas3)) Then
            Dim frm As New FrmEnviarTaxas3 With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            Call FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        Else
            Dim frm As New FrmEnviarTaxas3 With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            Call FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        End If
    End Sub

    ''' <summary>
    ''' Moving over this form's panels closes the main window's pop-out panels. Removing a panel
    ''' that is not in PnlGlobal has no effect.
    ''' </summary>
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel3.MouseHover, Panel5.MouseHover, Panel2.MouseHover, Panel1.MouseHover, PnlSuperior.MouseHover, PnlSuperiorBlack.MouseHover, PnlSelecao.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub DGVDepartamentos_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVDepartamentos.CellMouseMove
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub
    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        LblVoltar_MouseHover(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        LblVoltar_MouseLeave(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox2_MouseHover(sender As Object, e As EventArgs) Handles PictureBox2.MouseHover
        LblEnviar_MouseHover(LblEnviar, Nothing)
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave, PBEnviar.MouseLeave
        LblEnviar_MouseLeave(LblEnviar, Nothing)
    End Sub
End Class
