Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D




Imports System.Drawing.Printing



''' <summary>
''' Step two of the send-units wizard. It lists the company's tills read-only and shows the current
''' store. Back and forward navigation replace the forms hosted in FrmPrincipalV2.PnlGlobal.
''' </summary>
Public Class FrmEnviarUnidades2
    Public Idioma As String
    Public Count As Integer = 0
    Private FonteNegrito As Font

    Private Sub FrmEnviarUnidades2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Idioma = My.Settings.Linguagem

        My.Settings.Save()

        ClsIdioma.Traducoes("")

        LblNome.Text = ClsIdioma.Traducoes("Enviar Unidades").ToUpper
        LblTexto.Text = ClsIdioma.Traducoes("Selecione as lojas")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione as lojas para enviar")
        LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblEnviar.Text = ClsIdioma.Traducoes("Enviar").ToUpper

        LblSelecTaxas.Text = ClsIdioma.Traducoes("Selecionar Unidades")
        LblSelecionar.Text = ClsIdioma.Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = ClsIdioma.Traducoes("Progresso do Envio")

        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorFundo_Vermelho(OS2)
        ClsCores.CorFundo_Vermelho(Lbl2)
        ClsCores.CorTextos_Preto(LblVoltar)

        ClsRoundObjetos.ArredondaObjetos(PnlSelecao)

        Dim tabelaf As String = "CAIXAIP"
        Dim strconf As String = ClsLigacaoSql.StrQueryLig
        ' ABS sorts the tills by numeric size, so IDs 1, 2, 10 come out as 1, 2, 10, and a
        ' negative ID sorts by its size (-3 lands between 2 and 4). NOLOCK reads without taking
        ' shared locks, so rows from uncommitted transactions can appear.
        Dim Strdepartamentof As String = "SELECT '' AS a, '' AS B, CASH_DESC, CASH_ID, '' as T FROM " + tabelaf + " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY ABS (Cash_ID) "
        Dim liguef As New SqlConnection(strconf)
        Dim dsdepartamentof As New DataSet()
        Try
            liguef.Open()
            Dim cmddepartamentof As New SqlCommand(Strdepartamentof, liguef)
            ' Only the tills of the current company are listed.
            cmddepartamentof.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Dim dartf As New SqlDataAdapter(cmddepartamentof)
            Dim cbdepartamentof As New SqlCommandBuilder(dartf)
            dartf.Fill(dsdepartamentof, tabelaf)
            Dim dtdepartamentof As DataTable = dsdepartamentof.Tables(tabelaf)
        Finally
            liguef.Close()
            liguef.Dispose()
        End Try


        DGVDepartamentos.DataSource = dsdepartamentof.Tables(tabelaf)

        DGVDepartamentos.ReadOnly = True
        DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' Heights can only be set once binding has created the rows, so this comes after
        ' DataSource is assigned.
        For linha As Integer = 0 To DGVDepartamentos.Rows.Count - 1
            With DGVDepartamentos.Rows(linha)
                .Height = 30
            End With
        Next

        DGVDepartamentos.ColumnHeadersVisible = False
        DGVDepartamentos.AllowUserToResizeRows = False


        ' Above 15 rows, the grid's own scrollbars are turned off and a 3-pixel VScrollBarD is
        ' docked inside the grid instead. Otherwise the bar is hidden.
        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            DGVDepartamentos.ScrollBars = ScrollBars.None
            DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If


        LblCLoja.Text = Get_Nome1.ToUpper



    End Sub
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click

        ' Names are collected first and removed in a second pass, because removing controls while
        ' looping over the same collection would change it mid-loop. If PnlGlobal is empty, i
        ' stays 0 and nothing is removed.
        Dim ControlNames As String() = {""}
        Dim i As Integer = 0
        For Each c In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ControlNames(i)
            ControlNames(i) = c.name
            i += 1
        Next c
        If i > 0 Then
            Dim j As Integer
            For j = LBound(ControlNames) To UBound(ControlNames)
                ' Find also searches nested controls, but RemoveByKey removes only a direct child
                ' of PnlGlobal with that name.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(ControlNames(j), True).Length > 0 Then
                    Dim Removido As Control = FrmPrincipalV2.PnlGlobal.Controls(ControlNames(j))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey((ControlNames(j)))
                    ' This form is among them, so hosted forms are disposed once the click has
                    ' finished, not while its handler still runs.
                    If TypeOf Removido Is Form Then FrmPrincipalV2.BeginInvoke(New MethodInvoker(AddressOf Removido.Dispose))
                End If
            Next
        End If

        ' Both branches are the same, so a new step-one form is always created and hosted in
        ' PnlGlobal.
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarUnidades)) Then

            Dim FEnviarUnidades As New FrmEnviarUnidades() With {.TopLevel = False, .AutoSize = True}
            FEnviarUnidades.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FEnviarUnidades)
            FEnviarUnidades.Show()
        Else

            Dim FEnviarUnidades As New FrmEnviarUnidades() With {.TopLevel = False, .AutoSize = True}
            FEnviarUnidades.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FEnviarUnidades)
            FEnviarUnidades.Show()

        End If



    End Sub
    'QUALQUER EVENTO CLICK DESNECESSÁRIO VAI PARA VOLTAR
    Private Sub LblSelecTaxas_Click(sender As Object, e As EventArgs) Handles LblSelecTaxas.Click
        ' The step-one label, circle and number all lead back to step one.
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub
    Private Sub OS1_Click(sender As Object, e As EventArgs) Handles OS1.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub
    Private Sub Lbl1_Click(sender As Object, e As EventArgs) Handles Lbl1.Click
        LblVoltar_Click(LblVoltar, Nothing)
    End Sub
    ''' <summary>
    ''' This runs once per cell being formatted, so every row is recoloured on every call. White and
    ''' WhiteSmoke alternate by row position, starting with White.
    ''' </summary>
    Private Sub DGVDepartamentos_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGVDepartamentos.CellFormatting
        Dim alternar As Color = Color.White
        For Each r As System.Windows.Forms.DataGridViewRow In DGVDepartamentos.Rows
            r.DefaultCellStyle.BackColor = alternar
            If alternar = Color.White Then
                alternar = Color.WhiteSmoke
            Else
                alternar = Color.White
            End If
        Next

        ' Mono repaints the grid for every new Font assigned, even an equal one, and each repaint
        ' formats again, so the font is set only when it differs.
        Dim FonteGrelha As New Font("Segoe UI; 8pt; style=Bold", 8)
        If Not DGVDepartamentos.Font.Equals(FonteGrelha) Then DGVDepartamentos.Font = FonteGrelha
        ' The same scrollbar rule as in Load is reapplied here, so it still holds after the rows
        ' change.
        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            DGVDepartamentos.ScrollBars = ScrollBars.None
            DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If

        If FonteNegrito Is Nothing Then
            FonteNegrito = New Font(DGVDepartamentos.Font, FontStyle.Bold)
        End If
        Dim NewFont As Font = FonteNegrito

        If DGVDepartamentos.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = NewFont
        Else
            NewFont = FonteNegrito
        End If
        ' Clearing the selection and disabling the grid keep the till list display-only. No row
        ' can stay selected or be clicked.
        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False

    End Sub
    ''' <summary>
    ''' Resizing sets the rows back to 30 pixels and keeps the grid disabled, as Load does.
    ''' </summary>
    Private Sub FrmEnviarUnidades2_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged


        For linha As Integer = 0 To DGVDepartamentos.Rows.Count - 1
            With DGVDepartamentos.Rows(linha)
                .Height = 30
            End With
        Next

        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False

    End Sub
    ''' <summary>
    ''' On hover, the picture is hidden and a red-bordered rectangle shows in its place. MouseLeave
    ''' swaps them back.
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
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblEnviar_MouseHover(sender As Object, e As EventArgs) Handles LblEnviar.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblEnviar_MouseLeave(sender As Object, e As EventArgs) Handles LblEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub
    Private Sub LblEnviar_Click(sender As Object, e As EventArgs) Handles LblEnviar.Click

        Dim ControlNames As String() = {""}
        Dim i As Integer = 0
        For Each c In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ControlNames(i)
            ControlNames(i) = c.name
            i += 1
        Next c
        If i > 0 Then
            Dim j As Integer
            For j = LBound(ControlNames) To UBound(ControlNames)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(ControlNames(j), True).Length > 0 Then
                    Dim Removido As Control = FrmPrincipalV2.PnlGlobal.Controls(ControlNames(j))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey((ControlNames(j)))
                    If TypeOf Removido Is Form Then FrmPrincipalV2.BeginInvoke(New MethodInvoker(AddressOf Removido.Dispose))
                End If
            Next
        End If

        ' Both branches are the same, so a new step-three form is always created and hosted in
        ' PnlGlobal.
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarUnidades3)) Then

            Dim FEnviarUnidades3 As New FrmEnviarUnidades3() With {.TopLevel = False, .AutoSize = True}
            FEnviarUnidades3.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FEnviarUnidades3)
            FEnviarUnidades3.Show()
        Else

            Dim FEnviarUnidades3 As New FrmEnviarUnidades3() With {.TopLevel = False, .AutoSize = True}
            FEnviarUnidades3.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FEnviarUnidades3)
            FEnviarUnidades3.Show()

        End If

    End Sub
    ''' <summary>
    ''' Hovering any of the frame panels takes the flyout panels out of PnlGlobal. Removing a
    ''' control that is not in the collection does nothing, so this can run on every hover.
    ''' </summary>
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover, PnlSelecao.MouseHover, Panel5.MouseHover, PnlSuperior.MouseHover, Panel3.MouseHover, Panel2.MouseHover, Panel1.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
    Private Sub DGVDepartamentos_CellMouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVDepartamentos.CellMouseMove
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
    ''' <summary>
    ''' This also handles PBEnviar.MouseLeave, so leaving either the picture or the button restores
    ''' the send button.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave, PBEnviar.MouseLeave
        LblEnviar_MouseLeave(LblEnviar, Nothing)
    End Sub
    Private Sub FrmEnviarUnidades2_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If FonteNegrito IsNot Nothing Then
            FonteNegrito.Dispose()
            FonteNegrito = Nothing
        End If
    End Sub
End Class
