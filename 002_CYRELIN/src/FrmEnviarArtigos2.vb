Imports System.Data.SqlClient

Public Class FrmEnviarArtigos2
    Public Idioma As String
    Public Count As Integer = 0

    Private Sub FrmEnviarArtigos2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        Traducoes("")

        LblNome.Text = Traducoes("Enviar Artigos").ToUpper
        LblTexto.Text = Traducoes("Selecione as lojas")
        LblIndicacao.Text = Traducoes("Selecione as lojas para enviar")
        LblVoltar.Text = Traducoes("Voltar").ToUpper
        LblEnviar.Text = Traducoes("Enviar").ToUpper
        LblSelecTaxas.Text = Traducoes("Selecionar Artigos")
        LblSelecionar.Text = Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = Traducoes("Progresso do Envio")

        'Textos Vermelhos
        CorTextos_Vermelho(LblNome)

        'Fundos Vermelhos
        CorFundo_Vermelho(OS2)
        CorFundo_Vermelho(Lbl2)

        'Textos Preto
        CorTextos_Preto(LblVoltar)
        ArredondaObjetos(PnlSelecao)


        Dim Query As String = ""

        Dim tb As String = "CAIXAIP"

        Dim strconex As String = StrQueryLig
        Dim da_sql As SqlDataAdapter
        Dim Comandosql As SqlCommand

        Dim opSQL As SqlCommandBuilder

        ' Blank columns a, B and T pad the rows around the two real fields. ABS orders Cash_ID by
        ' size and ignores sign, so an ID of -3 sorts between 2 and 4.
        Query = "SELECT '' AS a, '' AS B, CASH_DESC, CASH_ID, '' as T FROM " & tb & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY ABS (Cash_ID) "

        Dim conexao_SQL As New SqlConnection(strconex)

        Call conexao_SQL.Open()

        Comandosql = New SqlCommand(Query, conexao_SQL)
        ' Only the company filter is a parameter. The table name is joined into the text, so tb
        ' must stay a fixed string.
        Comandosql.Parameters.AddWithValue("@CodEmpresa", NEmpresa())

        da_sql = New SqlDataAdapter(Comandosql)
        opSQL = New SqlCommandBuilder(da_sql)

        'Instanciação do DataSet
        Dim ds As DataSet = New DataSet()
        ' The table name given to Fill must match the name looked up below. Otherwise
        ' ds.Tables(tb) returns no table.
        da_sql.Fill(ds, tb)

        Dim dt As DataTable = ds.Tables(tb)
        ' The grid binds to the filled DataTable, so the connection can close before binding.
        conexao_SQL.Close()
        conexao_SQL.Dispose()

        DGVDepartamentos.DataSource = ds.Tables(tb)
        DGVDepartamentos.ReadOnly = True

        'Cursor Inteiro no click
        DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        'Tirar as linhas que separam as colunas
        DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' alterar a altura das linhas
        For linhas As Integer = 0 To DGVDepartamentos.Rows.Count - 1

            With DGVDepartamentos.Rows(linhas)
                .Height = 30
            End With
        Next
        DGVDepartamentos.ColumnHeadersVisible = False
        DGVDepartamentos.AllowUserToResizeRows = False
        ' With more than 15 rows, the grid's own scrollbars are turned off. VScrollBarD, 3 px
        ' wide, is docked inside the grid instead. With 15 or fewer, it is hidden.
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
    ''' <summary>
    ''' Returns to step 1. All controls in PnlGlobal are cleared, then a new FrmEnviarArtigos is
    ''' embedded there.
    ''' </summary>
    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click
        Dim Array As String() = {""}
        ' This local Count hides the class field of the same name.
        Dim Count As Integer = 0
        ' The names are collected first and the controls removed in a second loop. Removing inside
        ' this For Each would change the collection it walks.
        For Each lista As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Array(Count)
            Array(Count) = lista.name
            Count = Count + 1
        Next

        ' If PnlGlobal had no controls, Count stays 0 and nothing is removed.
        If Count > 0 Then
            For i = LBound(Array) To UBound(Array)
                ' Find searches nested controls too. RemoveByKey takes off only the first direct
                ' child with that name.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Array(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Array(i))
                End If
            Next
        End If

        'Parte Onde mostra o Form
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarArtigos)) Then
            ' TopLevel must be False before a Form can be added as a child control. Both branches
            ' build a new form, so the result does not depend on FormIsOpen.
            Dim FrmEnviar As New FrmEnviarArtigos With {
            .TopLevel = False,
            .AutoSize = True
        }
            FrmEnviar.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmEnviar)
            FrmEnviar.Show()
        Else
            Dim FrmEnviar As New FrmEnviarArtigos With {
       .TopLevel = False,
       .AutoSize = True
   }
            FrmEnviar.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmEnviar)
            FrmEnviar.Show()
        End If
    End Sub

    ''' <summary>
    ''' The step-1 label, circle, back icon and cancel image all send the user back through
    ''' LblVoltar_Click. That handler never reads e, so passing Nothing is accepted.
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
    ''' This runs for each cell painted, and each time it restripes every row. Row 0 is White, row 1
    ''' WhiteSmoke, row 2 White, and so on.
    ''' </summary>
    Private Sub DGVDepartamentos_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVDepartamentos.CellFormatting
        ' Alterna Cor Branco com Cinzento Clarinho
        Dim tcor As Color = Color.White

        For Each row As DataGridViewRow In DGVDepartamentos.Rows
            row.DefaultCellStyle.BackColor = tcor

            'troca Cor
            tcor = If(tcor = Color.White, Color.WhiteSmoke, Color.White)
        Next
        ' The scrollbar rule is repeated here, so it still holds when the row count changes after
        ' load.
        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            DGVDepartamentos.ScrollBars = ScrollBars.None
            DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If


        Dim celFont As New Font(DGVDepartamentos.Font, FontStyle.Bold)
        ' A selected row gets a bold font, but the selection is cleared just below.
        If (DGVDepartamentos.Rows(e.RowIndex).Selected = True) Then
            e.CellStyle.Font = celFont
        Else
            celFont = New Font(DGVDepartamentos.Font, FontStyle.Bold)
        End If

        ' The grid is for display only. The selection is cleared and the grid disabled on every
        ' format pass.
        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False
    End Sub

    ''' <summary>
    ''' A resize can change row heights, so they are set back to 30. The grid is kept cleared and
    ''' disabled.
    ''' </summary>
    Private Sub FrmEnviarArtigos2_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        For linhas As Integer = 0 To DGVDepartamentos.Rows.Count - 1

            With DGVDepartamentos.Rows(linhas)
                .Height = 30
            End With
        Next
        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False
    End Sub


    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        'Muda a cor 
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False

    End Sub

    ''' <summary>
    ''' On hover, the cancel image is swapped for the red-bordered rectangle. MouseLeave swaps them
    ''' back.
    ''' </summary>
    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover
        'Muda a cor 
        CorBorder_Vermelho(RSCancelarVer)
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

    ''' <summary>
    ''' The send button uses the same swap, with RSEnviarVer and PBEnviar.
    ''' </summary>
    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover

        'Muda a cor 
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblEnviar_MouseHover(sender As Object, e As EventArgs) Handles LblEnviar.MouseHover
        'Muda a cor 
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblEnviar_MouseLeave(sender As Object, e As EventArgs) Handles LblEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    ''' <summary>
    ''' Goes on to step 3. PnlGlobal is cleared the same way as in LblVoltar_Click, then a new
    ''' FrmEnviarArtigos3 is embedded.
    ''' </summary>
    Private Sub LblEnviar_Click(sender As Object, e As EventArgs) Handles LblEnviar.Click
        Dim Array As String() = {""}
        Dim Count As Integer = 0
        For Each lista As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Array(Count)
            Array(Count) = lista.name
            Count = Count + 1
        Next

        If Count > 0 Then
            For i = LBound(Array) To UBound(Array)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Array(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Array(i))
                End If
            Next
        End If

        'Parte Onde mostra o Form
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarArtigos3)) Then
            Dim FrmEnviar As New FrmEnviarArtigos3 With {
            .TopLevel = False,
            .AutoSize = True
        }
            FrmEnviar.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmEnviar)
            FrmEnviar.Show()
        Else
            Dim FrmEnviar As New FrmEnviarArtigos3 With {
       .TopLevel = False,
       .AutoSize = True
   }
            FrmEnviar.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmEnviar)
            FrmEnviar.Show()
        End If
    End Sub


    ''' <summary>
    ''' Hovering over any part of this form takes the five panels off PnlGlobal. Removing a control
    ''' that is not in the collection does nothing, so repeated hovers are harmless.
    ''' </summary>
    Private Sub FrmEnviarArtigos2_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel3.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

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

    Private Sub Panel1_MouseHover(sender As Object, e As EventArgs) Handles Panel1.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' The grid uses CellMouseMove here, not MouseHover, for the same panel removal.
    ''' </summary>
    Private Sub DGVDepartamentos_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVDepartamentos.CellMouseMove
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub PnlSuperiorBlack_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub Panel5_MouseHover(sender As Object, e As EventArgs) Handles Panel5.MouseHover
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

    ''' <summary>
    ''' The send icon and image forward to LblEnviar_Click. That handler never reads e.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    ''' <summary>
    ''' The back icon shares the hover look of LblVoltar.
    ''' </summary>
    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        LblVoltar_MouseHover(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        LblVoltar_MouseLeave(LblVoltar, Nothing)
    End Sub

    Private Sub PictureBox2_MouseHover(sender As Object, e As EventArgs) Handles PictureBox2.MouseHover
        LblEnviar_MouseHover(LblEnviar, Nothing)
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave
        LblEnviar_MouseLeave(LblEnviar, Nothing)
    End Sub

    Private Sub PBEnviar_MouseLeave(sender As Object, e As EventArgs) Handles PBEnviar.MouseLeave
        LblEnviar_MouseLeave(LblEnviar, Nothing)
    End Sub
End Class
