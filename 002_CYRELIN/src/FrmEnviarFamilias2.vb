Imports System.Data.SqlClient
Public Class FrmEnviarFamilias2
    Public Idioma As String
    Public Count As Integer = 0
    Private Sub FrmEnviarFamilias2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        ClsIdioma.Traducoes("")

        'TEXTOS
        LblNome.Text = ClsIdioma.Traducoes("Enviar Famílias").ToUpper
        LblTexto.Text = ClsIdioma.Traducoes("Selecione as lojas")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione as lojas para enviar")
        LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblEnviar.Text = ClsIdioma.Traducoes("Enviar").ToUpper
        LblSelecTaxas.Text = ClsIdioma.Traducoes("Selecionar Famílias")
        LblSelecionar.Text = ClsIdioma.Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = ClsIdioma.Traducoes("Progresso do Envio")
        ClsCores.CorTextos_Vermelho(LblNome)

        'FUNDOS
        ClsCores.CorFundo_Vermelho(OS2)
        ClsCores.CorFundo_Vermelho(Lbl2)

        'Textos
        ClsCores.CorTextos_Preto(LblVoltar)

        'ARREDONDA OBJETOS
        ClsRoundObjetos.ArredondaObjetos(PnlSelecao)

        Dim dbExec As SqlCommand
        Dim dba As SqlDataAdapter
        Dim cb As SqlCommandBuilder
        Dim ds As DataSet
        Dim dt As DataTable
        Dim TebelaCash As String

        ' Table names cannot be passed as SQL parameters, so this value goes into the query text
        ' as is. It is also the DataSet table name that is read back after Fill.
        TebelaCash = "CAIXAIP"

        Dim sc As SqlConnection
        sc = New SqlConnection(ClsLigacaoSql.StrQueryLig)
        sc.Open()

        ' The empty columns a, B and T only pad the result. ABS(Cash_ID) orders tills by the size
        ' of the ID, so -3 sorts next to 3. NOLOCK reads without waiting on writers' locks, so
        ' rows still being written can appear.
        dbExec = New SqlCommand("SELECT '' AS a, '' AS B, CASH_DESC, CASH_ID, '' as T FROM " & TebelaCash & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY ABS (Cash_ID) ", sc)
        ' The company filter is a parameter, so only the current company's tills are listed.
        dbExec.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
        dba = New SqlDataAdapter(dbExec)
        cb = New SqlCommandBuilder(dba)
        ds = New DataSet
        dba.Fill(ds, TebelaCash)
        dt = ds.Tables(TebelaCash)

        ' The connection was opened before Fill, so Fill leaves it open and it must be closed
        ' here. The DataSet keeps its rows after the close.
        sc.Close()
        sc.Dispose()

        DGVDepartamentos.DataSource = ds.Tables(TebelaCash)
        'Não permite edição do Grid
        DGVDepartamentos.ReadOnly = True
        'Seleciona a linha inteira
        DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        'Elimina os traços do Grid
        DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        'Faz com que as linhas não tenham um tamanho muito pequeno
        For Each row As DataGridViewRow In DGVDepartamentos.Rows
            ' Rows only exist once DataSource is set, so heights must be applied after binding.
            ' This is repeated on resize.
            row.Height = 30
        Next
        'Oculta o cabeçalho
        DGVDepartamentos.ColumnHeadersVisible = False
        'Não permite alterar tamanho das linhas do DGV
        DGVDepartamentos.AllowUserToResizeRows = False

        ' With more than 15 tills, the grid's own scrollbars are turned off and the 3-pixel
        ' VScrollBarD is docked inside the grid. Otherwise the bar is hidden.
        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            DGVDepartamentos.ScrollBars = ScrollBars.None
            DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If

        ' Shows the current store's name in upper case.
        LblCLoja.Text = MdlGeral.Get_Nome1.ToUpper
    End Sub
    ''' <summary>
    ''' Clears everything hosted in PnlGlobal and embeds step 1 (FrmEnviarFamilias) in its place.
    ''' </summary>
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click
        Dim myNewArray() As String = {""}
        Dim n As Integer = 0
        For Each Controle In FrmPrincipalV2.PnlGlobal.Controls
            ' Names are collected first because removing controls while enumerating
            ' PnlGlobal.Controls would change the collection being walked.
            ReDim Preserve myNewArray(n)
            myNewArray(n) = Controle.name

            n += 1
        Next Controle

        ' With no controls, the array keeps its single empty entry, and this check skips the
        ' removal loop.
        If n > 0 Then
            For n = LBound(myNewArray) To UBound(myNewArray)
                ' Find also matches nested controls, but RemoveByKey only removes a direct child
                ' of PnlGlobal, one per call. A name listed twice is therefore removed twice.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(myNewArray(n), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(myNewArray(n))
                End If
            Next
        End If

        ' Both branches build a new instance the same way.
        If MdlGeral.FormIsOpen(Application.OpenForms, GetType(FrmEnviarFamilias)) Then

            ' TopLevel must be False before a Form can be added to another control's Controls.
            Dim form As FrmEnviarFamilias = New FrmEnviarFamilias With {
    .TopLevel = False,
    .AutoSize = True
            }
            form.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form)
            form.Show()
        Else


            Dim form As FrmEnviarFamilias = New FrmEnviarFamilias() With {
    .TopLevel = False,
    .AutoSize = True
            }

            form.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form)
            form.Show()
        End If
    End Sub
    ''' <summary>
    ''' The step-1 number, circle and caption all act as the back button.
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
    ''' This runs for every formatted cell and restyles all rows each time. Rows alternate White /
    ''' WhiteSmoke, starting with White on the first row.
    ''' </summary>
    Private Sub DGVDepartamentos_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVDepartamentos.CellFormatting
        Dim Col As System.Drawing.Color = Color.White
        For Each Row As DataGridViewRow In DGVDepartamentos.Rows
            Row.DefaultCellStyle.BackColor = Col
            Col = If(Col = Color.White, Color.WhiteSmoke, Color.White)
        Next Row

        'Define o tipo e tamanho de letra das células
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

        Dim boldFont As Font = New Font(DGVDepartamentos.Font, FontStyle.Bold)

        If DGVDepartamentos.Rows(e.RowIndex).Selected Then
            e.CellStyle.Font = boldFont
        Else
            boldFont = New Font(DGVDepartamentos.Font, FontStyle.Bold)
        End If

        'Impede de poder selecionar uma linha
        DGVDepartamentos.ClearSelection()
        ' The grid only displays tills. It is disabled and its selection cleared, so no row can be
        ' chosen.
        DGVDepartamentos.Enabled = False
    End Sub
    ''' <summary>
    ''' Resizing re-applies the 30-pixel row height and keeps the grid disabled.
    ''' </summary>
    Private Sub FrmEnviarFamilias2_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged


        'Faz com que as linhas não tenham um tamanho muito pequeno
        For Each row As DataGridViewRow In DGVDepartamentos.Rows
            row.Height = 30
        Next

        'Impede de poder selecionar uma linha
        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False


    End Sub


    ''' <summary>
    ''' On hover, the button picture is swapped for a red-bordered rectangle, and MouseLeave swaps
    ''' it back. The label and the icon next to it reuse these handlers so all three look the same.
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
    ''' <summary>
    ''' Same clearing of PnlGlobal as going back, then embeds step 3 (FrmEnviarFamilias3).
    ''' </summary>
    Private Sub LblEnviar_Click(sender As Object, e As EventArgs) Handles LblEnviar.Click
        Dim myNewArray() As String = {""}
        Dim n As Integer = 0
        For Each Controle In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve myNewArray(n)
            myNewArray(n) = Controle.name

            n += 1
        Next Controle

        If n > 0 Then
            For n = LBound(myNewArray) To UBound(myNewArray)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(myNewArray(n), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(myNewArray(n))
                End If
            Next
        End If


        If MdlGeral.FormIsOpen(Application.OpenForms, GetType(FrmEnviarFamilias3)) Then

            Dim form As FrmEnviarFamilias3 = New FrmEnviarFamilias3 With {
    .TopLevel = False,
    .AutoSize = True
            }
            form.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form)
            form.Show()
        Else


            Dim form As FrmEnviarFamilias3 = New FrmEnviarFamilias3() With {
    .TopLevel = False,
    .AutoSize = True
            }

            form.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form)
            form.Show()
        End If
    End Sub

    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)

    End Sub
    ''' <summary>
    ''' Hovering any part of this form takes the five ...V2 panels off PnlGlobal. Remove does
    ''' nothing for a panel that is not there, so repeated hovers are harmless.
    ''' </summary>
    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
    Private Sub PnlSelecao_MouseHover(sender As Object, e As EventArgs) Handles PnlSelecao.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
    Private Sub Panel2_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
    ''' <summary>
    ''' One handler serves the bottom bar, both side margins and the store panel.
    ''' </summary>
    Private Sub Panel1_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover, Panel3.MouseHover, Panel5.MouseHover, Panel1.MouseHover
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

    ''' <summary>
    ''' Also handles PBEnviar.MouseLeave, so the send button restores its picture through the same
    ''' path.
    ''' </summary>
    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave, PBEnviar.MouseLeave
        LblEnviar_MouseLeave(LblEnviar, Nothing)
    End Sub

End Class
