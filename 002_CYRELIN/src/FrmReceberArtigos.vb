Public Class FrmReceberArtigos
    Public Idioma As String
    Public Count As Integer = 0
    Private FonteNegrito As Font
    Private Sub FrmReceberArtigos_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If FonteNegrito IsNot Nothing Then FonteNegrito.Dispose()
    End Sub
    Private Sub FrmReceberArtigos_Load(sender As Object, e As EventArgs) Handles Me.Load

        'Idioma
        Idioma = My.Settings.Linguagem

        My.Settings.Save()
        Call Traducoes("")

        '' LBLS
        LblNome.Text = Traducoes("Receber Artigos").ToUpper
        LblTexto.Text = Traducoes("Selecione as lojas")
        LblIndicacao.Text = Traducoes("Selecione as lojas das quais pretende receber os artigos")
        LblVoltar.Text = Traducoes("Voltar").ToUpper
        LblReceber.Text = Traducoes("Receber").ToUpper
        LblSelecTaxas.Text = Traducoes("Selecionar Lojas")
        LblSelecionar.Text = Traducoes("Receber Artigos")

        Call CorTextos_Vermelho(LblNome)

        'Cor PNL Superior Black
        Call CorFundo_Vermelho(OS1)
        Call CorFundo_Vermelho(Lbl1)
        Call CorTextos_Preto(LblVoltar)
        Call CorTextos_Preto(LblReceber)

        'Arredondar
        Call ArredondaObjetos(PnlSelecao)


        ' The same name is used in the FROM clause and as the DataSet table name, so the lookup
        ' after Fill only finds the table while both stay equal.
        Dim Tabela As String = "CAIXAIP"

        Dim Sql_StrLiga As String = StrQueryLig
        ' The empty a, B and T columns pad the result so each row lines up with the grid's layout
        ' around Cash_Desc and Cash_ID. ABS(Cash_ID) sorts by absolute value, so IDs 2, -3, 5 come
        ' out as 2, -3, 5. NOLOCK lets the read include rows not yet committed.
        Dim Sql_Str As String = "SELECT '' AS a, '' AS B, CASH_DESC, CASH_ID, '' as T FROM " + Tabela + " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY ABS (Cash_ID) "


        Dim Sql_Ligacao As New SqlClient.SqlConnection(Sql_StrLiga)
        Sql_Ligacao.Open()


        Dim DtaC As New SqlClient.SqlCommand(Sql_Str, Sql_Ligacao)
        ' The company code goes in as a parameter, while the table name has to be concatenated
        ' because SQL parameters cannot stand for table names.
        DtaC.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim DtaA As New SqlClient.SqlDataAdapter(DtaC)
        Dim DtaB As New SqlClient.SqlCommandBuilder(DtaA)
        Dim DtsTabela As New DataSet

        Try
            DtaA.Fill(DtsTabela, Tabela)
            Dim DtTabela As DataTable = DtsTabela.Tables(Tabela)
            ' The filled DataTable is disconnected, so the grid keeps its rows after the connection is
            ' closed.
            Sql_Ligacao.Close()
        Finally
            Sql_Ligacao.Dispose()
        End Try

        Me.DGVDepartamentos.DataSource = DtsTabela.Tables(Tabela)

        'NÃO PERMITIR ALTERAÇÕES
        Me.DGVDepartamentos.ReadOnly = True

        'SelectionMode
        Me.DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect


        Me.DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        Me.DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        Me.DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' Rows only exist once DataSource is set, so the 30 px height has to be applied after
        ' binding. The SizeChanged handler applies it again.
        For i As Integer = 0 To DGVDepartamentos.Rows.Count - 1
            Dim LinhaGridView As DataGridViewRow = DGVDepartamentos.Rows.Item(i)
            LinhaGridView.Height = 30
        Next
        Me.DGVDepartamentos.ColumnHeadersVisible = False


        DGVDepartamentos.AllowUserToResizeRows = False

        ' With more than 15 rows, a 3 px bar docked inside the grid takes the place of the grid's
        ' own scrollbars. Otherwise the bar is hidden.
        If DGVDepartamentos.Rows.Count > 15 Then

            Me.VScrollBarD.Width = 3
            Me.VScrollBarD.Dock = DockStyle.Right
            Me.VScrollBarD.Height = Me.DGVDepartamentos.Height
            Me.DGVDepartamentos.ScrollBars = ScrollBars.None

            Me.DGVDepartamentos.Controls.Add(Me.VScrollBarD)

        Else
            Me.VScrollBarD.Visible = False

        End If

        'Labels Loja 1 Departamentos
        LblCLoja.Text = Get_Nome1.ToUpper


        ' A result of 0 disables the whole form, including the Voltar and Receber buttons.
        If GetPermissoes(My.Settings.NomeLogin, "ReceberDados") = 0 Then
            Me.Enabled = False
        Else
            Me.Enabled = True
        End If
    End Sub

    Private Sub LblVoltar_Click(sender As Object, e As EventArgs) Handles LblVoltar.Click
        Dim QRYArray As String() = {""}

        Dim count2 = 0

        ' Names are collected first and removed afterwards, because removing controls while
        ' enumerating the same collection would break the loop. This form is inside the panel as
        ' well, so it is removed too.
        For Each frmC As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve QRYArray(count2)
            QRYArray(count2) = frmC.name
            count2 += 1
        Next

        ' If the panel had no controls, count2 stays 0 and nothing is removed.
        If count2 > 0 Then
            For count2 = LBound(QRYArray) To UBound(QRYArray)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(QRYArray(count2), True).Length > 0 Then
                    Dim CtlRemovido As Control = FrmPrincipalV2.PnlGlobal.Controls(QRYArray(count2))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(QRYArray(count2))
                    If TypeOf CtlRemovido Is Form AndAlso CtlRemovido IsNot Me Then CtlRemovido.Dispose()
                End If
            Next
        End If

        ' Both branches create and embed a new FrmArtigosV2 instance.
        If FormIsOpen(Application.OpenForms, GetType(FrmArtigosV2)) = True Then


            Dim FrmArtigosV2 As New FrmArtigosV2

            With FrmArtigosV2
                ' TopLevel must be False before a Form can be added to a panel's Controls.
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmArtigosV2)
                .Show()
            End With
        Else

            Dim FrmArtigosV2 As New FrmArtigosV2

            With FrmArtigosV2
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmArtigosV2)
                .Show()
            End With
        End If

    End Sub

    ''' <summary>
    ''' This runs for every painted cell. It recolours all rows, checks the scrollbar again, then
    ''' clears the selection and disables the grid, which keeps the list display-only.
    ''' </summary>
    Private Sub DGVDepartamentos_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVDepartamentos.CellFormatting
        Dim colour As Color = Color.White

        ' Colours alternate starting with white: row 0 is White, row 1 is WhiteSmoke, row 2 is
        ' White.
        For Each row As DataGridViewRow In DGVDepartamentos.Rows
            row.DefaultCellStyle.BackColor = colour
            colour = If(colour = Color.White, Color.WhiteSmoke, Color.White)
        Next

        If DGVDepartamentos.Rows.Count > 15 Then
            Me.VScrollBarD.Width = 3
            Me.VScrollBarD.Dock = DockStyle.Right
            Me.VScrollBarD.Height = Me.DGVDepartamentos.Height
            Me.DGVDepartamentos.ScrollBars = ScrollBars.None
            Me.DGVDepartamentos.Controls.Add(Me.VScrollBarD)
        Else
            Me.VScrollBarD.Visible = False

        End If

        If FonteNegrito Is Nothing Then FonteNegrito = New Font(DGVDepartamentos.Font, FontStyle.Bold)
        Dim boldFont As Font = FonteNegrito

        If DGVDepartamentos.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = boldFont
        Else

            boldFont = FonteNegrito
        End If
        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False
    End Sub

    ''' <summary>
    ''' Resizing can recreate the row layout, so the height and the disabled state are set again
    ''' here.
    ''' </summary>
    Private Sub FrmReceberArtigos_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        For i As Integer = 0 To DGVDepartamentos.Rows.Count - 1
            Dim LinhaGridView As DataGridViewRow = DGVDepartamentos.Rows.Item(i)
            LinhaGridView.Height = 30
        Next

        DGVDepartamentos.ClearSelection()
        DGVDepartamentos.Enabled = False
    End Sub


#Region "MousePassagens&Cliques"
    '' CANCELAR / enviar hover
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover

        ' On hover, the drawn red-bordered rectangle replaces the picture button. The matching
        ' MouseLeave handler restores the picture.
        Call CorBorder_Vermelho(RSCancelarVer)

        RSCancelarVer.Visible = True

        PBCancelar.Visible = False

    End Sub


    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover

        Call CorBorder_Vermelho(RSCancelarVer)

        RSCancelarVer.Visible = True

        PBCancelar.Visible = False

    End Sub

    '' CANCELAR / enviar LEAVE
    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
    Private Sub LblVoltar_MouseLeave(sender As Object, e As EventArgs) Handles LblVoltar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
    '' ENVIAR / enviarPRO hover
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

    '' ENVIAR / enviarPRO LEAVE

    Private Sub LblReceber_MouseLeave(sender As Object, e As EventArgs) Handles LblReceber.MouseLeave


        RSReceberVer.Visible = False
        PBEnviar.Visible = True

    End Sub

#Region "Lbl/PBEnviar/PBCancelar_Click"

    Private Sub LblReceber_Click(sender As Object, e As EventArgs) Handles LblReceber.Click

        Dim QRYArray As String() = {""}

        Dim count2 = 0

        For Each frmC As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve QRYArray(count2)
            QRYArray(count2) = frmC.name
            count2 += 1
        Next

        If count2 > 0 Then
            For count2 = LBound(QRYArray) To UBound(QRYArray)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(QRYArray(count2), True).Length > 0 Then
                    Dim CtlRemovido As Control = FrmPrincipalV2.PnlGlobal.Controls(QRYArray(count2))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(QRYArray(count2))
                    If TypeOf CtlRemovido Is Form AndAlso CtlRemovido IsNot Me Then CtlRemovido.Dispose()
                End If
            Next
        End If

        ' Both branches create and embed a new FrmReceberArtigos2 instance.
        If FormIsOpen(Application.OpenForms, GetType(FrmReceberArtigos2)) = True Then


            Dim FrmReceberArtigos2 As New FrmReceberArtigos2

            With FrmReceberArtigos2
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmReceberArtigos2)
                .Show()
            End With
        Else

            Dim FrmReceberArtigos2 As New FrmReceberArtigos2

            With FrmReceberArtigos2
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmReceberArtigos2)
                .Show()
            End With
        End If

    End Sub


#End Region

#End Region

#Region "PnlsSuperiores/Inferiores"

    ''' <summary>
    ''' Hovering any margin panel closes the five side panels of FrmPrincipalV2. Remove does nothing
    ''' for a panel that is not currently in PnlGlobal.
    ''' </summary>
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles PnlSelecao.MouseHover, Panel5.MouseHover, PnlSuperior.MouseHover, PnlSuperiorBlack.MouseHover, Panel3.MouseHover, Panel11.MouseHover, Panel1.MouseHover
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

#End Region

#Region "PbCancelar/EnviarCliques"
    ''' <summary>
    ''' Icon clicks forward to the label handlers with Nothing as EventArgs, so those handlers must
    ''' not read e.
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

    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave, PBEnviar.MouseLeave
        Call LblReceber_MouseLeave(LblReceber, Nothing)
    End Sub

#End Region

End Class
