Imports System.Data.SqlClient
Partial Public Class FrmDepartamentosV2
    Inherits System.Windows.Forms.Form

    Private Sub LblGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblGravar.Click

        Dim Sqlx As SqlConnection
        Sqlx = New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Sqlx.Open()

        ' Looks for an existing row with this ID under the current company. Its presence decides
        ' insert or update.
        Dim Cmd As New SqlCommand("SELECT * FROM CAIXAIP WITH(NOLOCK) WHERE CASH_ID = @IDFiltro AND CODEMPRESA = " & NEmpresa(), Sqlx)
        Cmd.Parameters.Add("@IDFiltro", SqlDbType.VarChar).Value = TxtID.Text
        Dim v As SqlDataReader = Cmd.ExecuteReader

        ' HasRows is Boolean and False compares equal to 0, so no matching row for this ID and
        ' company means insert and any match means update.
        If v.HasRows = 0 Then

            ' The reader's connection is closed here so the same connection can be reopened for
            ' the write below.
            Sqlx.Close()
            Dim com As New SqlCommand("INSERT INTO CAIXAIP(CodEmpresa,Posto,Cash_ID,Cash_Desc) Values (@CodEmpresa,@Posto,@Cash_ID,@Cash_Desc)", Sqlx)

            com.Parameters.Add("CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            ' New sections are always inserted with Posto 1.
            com.Parameters.Add("Posto", SqlDbType.VarChar).Value = 1

            If TxtID.Text.Trim <> "" Then
                com.Parameters.Add("Cash_ID", SqlDbType.Int).Value = TxtID.Text
            Else
                ' A blank ID takes one above the value MAXCaixaIP returns, e.g. 7 gives 8.
                com.Parameters.Add("Cash_ID", SqlDbType.Int).Value = MAXCaixaIP() + 1
            End If

            ' An empty description stops the save before anything is written, and focus goes back
            ' to the description box.
            If TxtDescDep.Text.Trim <> "" Then
                com.Parameters.Add("Cash_Desc", SqlDbType.VarChar).Value = TxtDescDep.Text
            Else
                TxtDescDep.Focus()
                Exit Sub
            End If

            Sqlx.Open()
            com.ExecuteNonQuery()
            Sqlx.Close()
            Sqlx.Dispose()

            'Refresh
            Dim NumLinhas = Me.DGVDepartamentos.Rows.Count
            ' The row count before the reload is used as the new row's index afterwards. With 5
            ' rows (indices 0–4), the new row is expected at index 5, which holds only if it sorts
            ' last by company then ID; SelecaoGrid, before the message, selects the saved one.
            VSelecao = NumLinhas
            BCancelar = False

            'Refresh à DATAGRID
            Dim CmdGrelha As SqlCommand
            Dim DaGrelha As SqlDataAdapter
            Dim CbGrelha As SqlCommandBuilder
            Dim DsGrelha As DataSet
            Dim DtGrelha As DataTable
            Dim Tabela As String = "CAIXAIP"
            Dim StrLigacao As String = ClsLigacaoSql.StrQueryLig
            ' Casting to INT keeps numeric order, e.g. 2 before 10 rather than after it as text.
            Dim StrSql As String = "SELECT CASH_ID, CASH_DESC, CASH_IP , CODEMPRESA FROM " & Tabela & " WITH (NOLOCK) ORDER BY CAST(CodEmpresa AS INT), CAST(Cash_ID AS INT)"
            Dim LigGrelha As New SqlConnection(StrLigacao)
            LigGrelha.Open()
            CmdGrelha = New SqlCommand(StrSql, LigGrelha)
            DaGrelha = New SqlDataAdapter(CmdGrelha)
            CbGrelha = New SqlCommandBuilder(DaGrelha)
            DsGrelha = New DataSet
            DaGrelha.Fill(DsGrelha, Tabela)
            DtGrelha = DsGrelha.Tables(Tabela)
            LigGrelha.Close()
            LigGrelha.Dispose()

            DGVDepartamentos.DataSource = DsGrelha.Tables(Tabela)
            DGVDepartamentos.ReadOnly = True
            DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            ' The count is taken after the reload, so it includes the row just saved.
            LblContadorDep.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & DGVDepartamentos.Rows.Count & " " & ClsIdioma.Traducoes("Secções")

            DGVDepartamentos.AllowUserToResizeRows = False

            'Altura da Linha
            Dim I As Integer
            For I = 0 To DGVDepartamentos.Rows.Count - 1
                ' Every row is fixed at 30 pixels, and resizing is blocked above so users cannot
                ' change it.
                DGVDepartamentos.Rows(I).Height = 30
            Next

            'Caso hajam mais de 16 Registos
            If DGVDepartamentos.Rows.Count > 16 Then

                ' Above 16 rows the grid's own scroll bars are turned off and a 3-pixel scroll bar
                ' is docked inside the grid instead.
                VScrollBarD.Width = 3
                VScrollBarD.Dock = DockStyle.Right
                VScrollBarD.Height = DGVDepartamentos.Height
                DGVDepartamentos.ScrollBars = ScrollBars.None
                DGVDepartamentos.Controls.Add(VScrollBarD)

            Else
                VScrollBarD.Visible = False
            End If

            'Cores nas Labels

            ClsCores.CorTextos_Vermelho(LblNovo)
            ClsCores.CorTextos_Vermelho(LblNome)
            ClsCores.CorTextos_Preto(LblGravar)
            ClsCores.CorTextos_PretoMAX(LblCancelar)
            ClsCores.CorTextos_PretoMAX(LblReceber)
            ClsCores.CorTextos_PretoMAX(LblIndicacao)

            ' EditAllIn, called further down, sets this label to red again and replaces its text
            ' with "Editar", so the colour and text set in between do not last.
            ClsCores.CorFundo_Vermelho(LblDepartamentoEsq)
            ClsCores.CorFundo_Vermelho(PnlSuperiorDepart)
            ClsCores.CorTextos_Branco(LblDepartamentoEsq)

            'Cor das Cixas de Texto no modo normal
            TxtDescDep.BackColor = Color.WhiteSmoke
            TxtID.BackColor = Color.WhiteSmoke

            'Idioma
            LblDepartamentoEsq.Text = ClsIdioma.Traducoes("Secções")

            'Novo Visible
            RSGravar.Visible = True
            PBGrava.Visible = True
            LblGravar.Visible = True
            PictureBox1.Visible = True

            PBGravarVermelho.Visible = False
            PBGravarBranco.Visible = True

            ClsCores.CorTextos_Preto(LblNovo)
            ClsCores.CorFundo_Branco(LblNovo)

            PBDelete.Enabled = True

            'Editar Tudo
            EditAllIn()

            'Passa para cinzento a cor da linha selecionada
            DGVDepartamentos.ClearSelection()

            ' VSelecao holds the row index as a string, so it is converted back before use.
            DGVDepartamentos.Rows(CInt(VSelecao)).Selected = True

            'Ver qual a linha selecionada
            Dim nrow As DataGridViewRow = DGVDepartamentos.Rows(NumLinhas)


            Dim ID As String = com.Parameters("Cash_ID").Value.ToString
            Dim NomeDep As String = ""
            Dim IDDep As String = ""
            Dim IPDep As String = ""
            Dim EmpresaDep As String = ""


            Dim LigComando As SqlConnection = New SqlConnection()
            LigComando.ConnectionString = ClsLigacaoSql.StrQueryLig
            LigComando.Open()

            ' The section just saved: the current company's, with the ID it was given. The grid lists
            ' every company's sections, so neither its current row nor the row at NumLinhas need be
            ' this one.
            Dim Comando As String = "SELECT * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND CASH_ID = @IDLinha ORDER BY CAST(CASH_ID AS NVARCHAR)"
            Dim cmddept As SqlCommand = New SqlCommand(Comando, LigComando)
            cmddept.Parameters.Add("@IDLinha", SqlDbType.VarChar).Value = ID
            Dim Readerdept As SqlDataReader = cmddept.ExecuteReader()

            ' When no row matches, all four fields stay "" and the text boxes are cleared.
            If Readerdept.HasRows = True Then

                Readerdept.Read()

                ' CASH_DESC is read without a DBNull check. The insert path never writes an empty
                ' description, and the other columns fall back to "".
                NomeDep = CStr(Readerdept("CASH_DESC"))

                If Not IsDBNull(Readerdept("CASH_ID")) Then
                    IDDep = CStr(Readerdept("CASH_ID"))
                Else
                    IDDep = ""
                End If

                If Not IsDBNull(Readerdept("CASH_IP")) Then
                    IPDep = CStr(Readerdept("CASH_IP"))
                Else
                    IPDep = ""
                End If

                If Not IsDBNull(Readerdept("CODEMPRESA")) Then
                    EmpresaDep = CStr(Readerdept("CODEMPRESA"))
                Else
                    EmpresaDep = ""
                End If

            End If

            LigComando.Close()

            TxtDescDep.Text = NomeDep
            TxtID.Text = IDDep
            TxtDDNSIP.Text = IPDep
            ' Terminal addresses are looked up by the company of the saved row. An empty company
            ' passes "".
            TxtIPLoja.Text = MGetIPTerminais(EmpresaDep)

            ' Runs once the text boxes hold the saved row, so the message shows over that row
            ' selected, not over the row at NumLinhas.
            SelecaoGrid(DGVDepartamentos)

            MsgBox(ClsIdioma.Traducoes("Secção inserida com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))

            BCancelar = False

        Else
            BCancelar = False

            Sqlx.Close()
            ' The row is matched on the old ID and Cash_ID is set to the same TxtID text, so this
            ' statement never changes a section's ID. Only the description and company are
            ' rewritten, on a row the check above found for NEmpresa().
            Dim com As New SqlCommand("UPDATE CAIXAIP SET CodEmpresa = @CodEmpresa, Cash_ID = @Cash_ID, Cash_Desc = @Cash_Desc WHERE CASH_ID = @IDFiltro AND CODEMPRESA = " & NEmpresa(), Sqlx)
            com.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()

            ' The Int parameter is converted from the text when the command runs. Typed keys in
            ' TxtID go through SoNumeros in the KeyPress handler.
            com.Parameters.Add("@Cash_ID", SqlDbType.Int).Value = TxtID.Text
            com.Parameters.Add("@Cash_Desc", SqlDbType.VarChar).Value = TxtDescDep.Text
            com.Parameters.Add("@IDFiltro", SqlDbType.VarChar).Value = TxtID.Text


            Sqlx.Open()
            com.ExecuteNonQuery()
            Sqlx.Close()
            Sqlx.Dispose()


            'Refresh
            Dim LinhaActual = Me.DGVDepartamentos.CurrentCell.RowIndex
            VSelecao = LinhaActual

            'Refresh à DATAGRID
            Dim CmdGrelha As SqlCommand
            Dim DaGrelha As SqlDataAdapter
            Dim CbGrelha As SqlCommandBuilder
            Dim DsGrelha As DataSet
            Dim DtGrelha As DataTable
            Dim Tabela As String = "CAIXAIP"
            Dim StrLigacao As String = ClsLigacaoSql.StrQueryLig
            ' This reload sorts by the raw column values, without the INT casts used after an
            ' insert.
            Dim StrSql As String = "SELECT CASH_ID, CASH_DESC, CASH_IP , CODEMPRESA FROM " & Tabela & " WITH (NOLOCK) ORDER BY CodEmpresa, Cash_ID "
            Dim LigGrelha As New SqlConnection(StrLigacao)
            LigGrelha.Open()
            CmdGrelha = New SqlCommand(StrSql, LigGrelha)
            DaGrelha = New SqlDataAdapter(CmdGrelha)
            CbGrelha = New SqlCommandBuilder(DaGrelha)
            DsGrelha = New DataSet
            DaGrelha.Fill(DsGrelha, Tabela)
            DtGrelha = DsGrelha.Tables(Tabela)
            LigGrelha.Close()
            LigGrelha.Dispose()

            DGVDepartamentos.DataSource = DsGrelha.Tables(Tabela)
            DGVDepartamentos.ReadOnly = True
            DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            LblContadorDep.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & DGVDepartamentos.Rows.Count & " " & ClsIdioma.Traducoes("Secções")

            DGVDepartamentos.AllowUserToResizeRows = False

            'Altura da Linha
            Dim I As Integer
            For I = 0 To DGVDepartamentos.Rows.Count - 1
                DGVDepartamentos.Rows(I).Height = 30
            Next

            'Caso hajam mais de 16 Registos
            If DGVDepartamentos.Rows.Count > 16 Then

                VScrollBarD.Width = 3
                VScrollBarD.Dock = DockStyle.Right
                VScrollBarD.Height = DGVDepartamentos.Height
                DGVDepartamentos.ScrollBars = ScrollBars.None
                DGVDepartamentos.Controls.Add(VScrollBarD)

            Else
                VScrollBarD.Visible = False
            End If

            'Cores nas Labels

            ClsCores.CorTextos_Vermelho(LblNovo)
            ClsCores.CorTextos_Vermelho(LblNome)
            ClsCores.CorTextos_Preto(LblGravar)
            ClsCores.CorTextos_PretoMAX(LblCancelar)
            ClsCores.CorTextos_PretoMAX(LblReceber)
            ClsCores.CorTextos_PretoMAX(LblIndicacao)

            ' EditAllIn, called further down, makes this background red again and sets the label
            ' text to "Editar".
            LblDepartamentoEsq.BackColor = Color.Silver

            ClsCores.CorFundo_Vermelho(PnlSuperiorDepart)
            ClsCores.CorTextos_Branco(LblDepartamentoEsq)

            'Cor das Cixas de Texto no modo normal
            TxtDescDep.BackColor = Color.WhiteSmoke
            TxtID.BackColor = Color.WhiteSmoke

            'Idioma
            LblDepartamentoEsq.Text = ClsIdioma.Traducoes("Secções")

            'Novo Visible
            RSGravar.Visible = False
            PBGrava.Visible = False
            LblGravar.Visible = False
            PictureBox1.Visible = False

            PBGravarVermelho.Visible = False
            PBGravarBranco.Visible = True

            ClsCores.CorTextos_Preto(LblNovo)
            ClsCores.CorFundo_Branco(LblNovo)

            PBDelete.Enabled = True

            'Editar Tudo
            EditAllIn()

            'Passa para cinzento a cor da linha selecionada
            DGVDepartamentos.ClearSelection()

            DGVDepartamentos.Rows(LinhaActual).Selected = True

            'Ver qual a linha selecionada
            Dim nrow As DataGridViewRow = DGVDepartamentos.Rows(LinhaActual)


            Dim ID As String = com.Parameters("@IDFiltro").Value.ToString
            Dim NomeDep As String = ""
            Dim IDDep As String = ""
            Dim IPDep As String = ""
            Dim EmpresaDep As String = ""


            Dim LigComando As SqlConnection = New SqlConnection()
            LigComando.ConnectionString = ClsLigacaoSql.StrQueryLig
            LigComando.Open()

            Dim Comando As String = "SELECT * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND CASH_ID = @IDLinha ORDER BY CAST(CASH_ID AS NVARCHAR)"
            Dim cmddept As SqlCommand = New SqlCommand(Comando, LigComando)
            cmddept.Parameters.Add("@IDLinha", SqlDbType.VarChar).Value = ID
            Dim Readerdept As SqlDataReader = cmddept.ExecuteReader()

            If Readerdept.HasRows = True Then

                Readerdept.Read()

                NomeDep = CStr(Readerdept("CASH_DESC"))

                If Not IsDBNull(Readerdept("CASH_ID")) Then
                    IDDep = CStr(Readerdept("CASH_ID"))
                Else
                    IDDep = ""
                End If

                If Not IsDBNull(Readerdept("CASH_IP")) Then
                    IPDep = CStr(Readerdept("CASH_IP"))
                Else
                    IPDep = ""
                End If

                If Not IsDBNull(Readerdept("CODEMPRESA")) Then
                    EmpresaDep = CStr(Readerdept("CODEMPRESA"))
                Else
                    EmpresaDep = ""
                End If

            End If

            LigComando.Close()

            TxtDescDep.Text = NomeDep
            TxtID.Text = IDDep
            TxtDDNSIP.Text = IPDep
            TxtIPLoja.Text = MGetIPTerminais(EmpresaDep)

            SelecaoGrid(DGVDepartamentos)

            MsgBox(ClsIdioma.Traducoes("Secção alterada com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))

            BCancelar = False

        End If
    End Sub

    ''' <summary>
    ''' Puts the form into new-section mode. The boxes turn white, the ID is prefilled with the next
    ''' number, and the grid selection is cleared so no existing row looks like the one being
    ''' edited.
    ''' </summary>
    Private Sub LblNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblNovo.Click

        'Label Novo DEPARTAMENTOS
        PnlSuperiorDepart.Text = ClsIdioma.Traducoes("Nova Secção")

        ClsCores.CorFundo_Vermelho(PnlSuperiorDepart)
        ClsCores.CorFundo_Vermelho(LblDepartamentoEsq)

        PBGravarBranco.Visible = False
        PBGravarVermelho.Visible = True

        ClsCores.CorTextos_Branco(LblNovo)
        LblNovo.BackColor = Color.FromArgb(213, 37, 36)

        'Guardar
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        PictureBox1.Visible = True

        ClsCores.CorFundo_Branco(TxtDescDep)
        ClsCores.CorFundo_Branco(TxtID)

        TxtDescDep.Text = ""
        ' The number is converted to text when assigned to Text.
        TxtID.Text = MAXCaixaIP() + 1
        TxtDescDep.Select()
        TxtDescDep.Focus()

        RSDesc.Visible = False
        RSID.Visible = False

        RSDesc2.Visible = True
        RSID2.Visible = True

        'Exluir Selgnação da DATAGRID aquando menu ativo
        DGVDepartamentos.ClearSelection()

        BCancelar = False

    End Sub

    Private Sub TxtDescDep_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtDescDep.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            ' Enter and Down move to the next control in tab order, and Up moves to the previous
            ' one.
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If

    End Sub

    Private Sub TxtID_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtID.KeyDown

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            ' Enter and Down move to the next control in tab order, and Up moves to the previous
            ' one.
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If

    End Sub

    Private Sub PBGravarBranco_Click(sender As Object, e As EventArgs) Handles PBGravarBranco.Click
        ' The white save image starts a new section, the same as Novo.
        LblNovo_Click(LblNovo, Nothing)
    End Sub

    Private Sub TxtTxtID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtID.KeyPress
        ' Trata se é um número 
        Dim KeyAscii As Short

        ' The typed character is turned into its code so SoNumeros can filter it.
        KeyAscii = Asc(e.KeyChar)
        KeyAscii = SoNumeros(KeyAscii)

        ' A key is rejected when SoNumeros returns 0 or when it is a space (32).
        If KeyAscii = 0 Or KeyAscii = 32 Then
            e.Handled = True
        End If

    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click

        LblCancelar_Click(LblCancelar, Nothing)

    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click

        LblCancelar_Click(LblCancelar, Nothing)

    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover

        LblCancelar_MouseHover(LblCancelar, Nothing)

    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave

        LblCancelar_MouseLeave(LblCancelar, Nothing)

    End Sub

    Private Sub RSCancelar_Click(sender As Object, e As EventArgs) Handles RSCancelar.Click


    End Sub

    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click

        ' The flag is set before the call so DGVDepartamentos_CellEnter sees the cancel during it.
        BCancelar = True
        DGVDepartamentos_CellEnter(DGVDepartamentos, Nothing)

    End Sub

    ''' <summary>
    ''' Loads the chosen section into the editor in its viewing look. LblCancela_Click calls it with
    ''' e = Nothing, so the row comes from CurrentRow, never from e.
    ''' </summary>
    Private Sub DGVDepartamentos_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVDepartamentos.CellEnter
        Try
            If DGVDepartamentos.RowCount > 0 And DGVDepartamentos.CurrentRow IsNot Nothing Then

                ' Unsaved edits are dropped only when the user agrees.
                If BCancelar = True Then
                    If MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") + "?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO")) = MsgBoxResult.No Then Exit Sub
                    BCancelar = False
                End If

                LblDepartamentoEsq.Text = ClsIdioma.Traducoes("Secções")
                ClsCores.CorFundo_Vermelho(LblDepartamentoEsq)
                ClsCores.CorFundo_Vermelho(PnlSuperiorDepart)
                TxtDescDep.BackColor = Color.WhiteSmoke
                TxtID.BackColor = Color.WhiteSmoke

                RSDesc.Visible = True
                RSID.Visible = True
                RSDesc2.Visible = False
                RSID2.Visible = False

                RSGravar.Visible = False
                PBGrava.Visible = False
                LblGravar.Visible = False
                RSCancelar.Visible = False
                PBCancela.Visible = False
                LblCancela.Visible = False
                PictureBox5.Visible = False

                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True
                ClsCores.CorTextos_Preto(LblNovo)
                ClsCores.CorFundo_Branco(LblNovo)
                PBDelete.Enabled = True

                Dim Linha As DataGridViewRow = DGVDepartamentos.CurrentRow
                TxtID.Text = Linha.Cells("Cash_ID").Value & ""
                TxtDescDep.Text = Linha.Cells("Cash_Desc").Value & ""
                TxtDDNSIP.Text = Linha.Cells("Cash_IP").Value & ""
                TxtIPLoja.Text = MGetIPTerminais(Linha.Cells("CodEmpresa").Value & "")

            Else
                TxtID.Text = ""
                TxtDescDep.Text = ""
                TxtDDNSIP.Text = ""
                TxtIPLoja.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Switches the form to the edit look and hides the cancel controls. Focus ends on the grid. It
    ''' returns Nothing and callers ignore the result.
    ''' </summary>
    Private Function EditAllIn()

        LblDepartamentoEsq.Text = ClsIdioma.Traducoes("Editar")
        ClsCores.CorFundo_Vermelho(LblDepartamentoEsq)
        ClsCores.CorFundo_Vermelho(PnlSuperiorDepart)

        'Guardar
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(TxtDescDep)
        ClsCores.CorFundo_Branco(TxtID)

        RSDesc.Visible = False
        RSID.Visible = False

        RSDesc2.Visible = True
        RSID2.Visible = True

        RSCancelar.Visible = False

        PBCancela.Visible = False
        LblCancela.Visible = False
        PictureBox5.Visible = False

        ClsCores.CorTextos_Branco(LblCancela)

        DGVDepartamentos.Focus()

        Return Nothing

    End Function

    Private Sub DGVLojas_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVLojas.KeyDown
        ' Tab and Delete are marked handled so the grid does not act on them.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub DGVDepartamentos_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVDepartamentos.KeyDown
        ' Tab and Delete are marked handled so the grid does not move focus or act on Delete.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub PBGrava_Click(sender As Object, e As EventArgs) Handles PBGrava.Click

        ' Every save control goes through LblGravar_Click so the insert and update logic lives in
        ' one place.
        LblGravar_Click(LblGravar, Nothing)

    End Sub

    Private Sub RSGravar_Click(sender As Object, e As EventArgs) Handles RSGravar.Click

        ' Routes to the same save routine as the label.
        LblGravar_Click(LblGravar, Nothing)

    End Sub
End Class
