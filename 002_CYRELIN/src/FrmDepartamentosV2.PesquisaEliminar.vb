Imports System.Data.SqlClient

Partial Public Class FrmDepartamentosV2
    Inherits System.Windows.Forms.Form

    Public Sub FilterDataD(ByVal ValoraProcurar As String)
        Dim queryString As String = ClsLigacaoSql.StrQueryLig
        Dim myQuery As String
        ' Branch order matters. This branch needs TxtProcurarLojas to be exactly "", which is what
        ' the Enter handler leaves after clearing the placeholder. VB And evaluates every operand.
        If TxtProcurarDep.Text <> (ClsIdioma.Traducoes("Pesquisar")) And TxtProcurarDep.Text.Length > 0 And TxtProcurarLojas.Text = "" Then
            myQuery = "SELECT CASH_ID, CASH_DESC, CASH_IP, CODEMPRESA FROM CAIXAIP WITH(NOLOCK)" _
                & " WHERE (CASH_ID LIKE '%' + @Procurar + '%'" _
                & " OR CASH_DESC LIKE '%' + @Procurar + '%'" _
                & " OR CASH_IP LIKE '%' + @Procurar + '%')" _
                & " AND CODEMPRESA = @CodEmpresa" _
                & " ORDER BY CASH_ID ASC"
            PBApagarPesqDep.Visible = True

        ElseIf TxtProcurarLojas.Text <> (ClsIdioma.Traducoes("Pesquisar")) And TxtProcurarLojas.Text.Length > 0 And ValoraProcurar <> (ClsIdioma.Traducoes("Pesquisar")) Then
            myQuery = "SELECT CASH_ID, CASH_DESC, CASH_IP, CODEMPRESA FROM CAIXAIP WITH(NOLOCK)" _
                & " WHERE (CASH_ID LIKE '%' + @Procurar + '%'" _
                & " OR CASH_DESC LIKE '%' + @Procurar + '%'" _
                & " OR CASH_IP LIKE '%' + @Procurar + '%')" _
                & " AND CODEMPRESA = @CodEmpresa" _
                & " ORDER BY CASH_ID ASC"
            PBApagarPesqDep.Visible = True

        ElseIf TxtProcurarLojas.Text <> (ClsIdioma.Traducoes("Pesquisar")) And ValoraProcurar = (ClsIdioma.Traducoes("Pesquisar")) Then
            myQuery = "SELECT CASH_ID, CASH_DESC, CASH_IP, CODEMPRESA FROM CAIXAIP WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
            PBApagarPesqDep.Visible = False

        ElseIf TxtProcurarLojas.Text = (ClsIdioma.Traducoes("Pesquisar")) And (ValoraProcurar <> (ClsIdioma.Traducoes("Pesquisar")) And ValoraProcurar <> "") Then
            myQuery = "SELECT CASH_ID, CASH_DESC, CASH_IP, CODEMPRESA FROM CAIXAIP WITH(NOLOCK)" _
                & " WHERE (CASH_ID LIKE '%' + @Procurar + '%'" _
                & " OR CASH_DESC LIKE '%' + @Procurar + '%'" _
                & " OR CASH_IP LIKE '%' + @Procurar + '%')" _
                & " AND CODEMPRESA = @CodEmpresa" _
                & " ORDER BY CASH_ID ASC"
            PBApagarPesqDep.Visible = True
        Else
            ' Reached when no earlier branch matches, such as when both boxes hold the
            ' placeholder. This query has no CODEMPRESA condition, so terminals of every company
            ' are listed.
            myQuery = "SELECT CASH_ID, CASH_DESC, CASH_IP, CODEMPRESA FROM CAIXAIP WITH(NOLOCK) ORDER BY CASH_ID ASC"
            PBApagarPesqDep.Visible = False
        End If
        Dim SQLConnection1 = New SqlClient.SqlConnection(queryString)
        Dim cmd = New SqlClient.SqlCommand(myQuery, SQLConnection1)
        ' Parameters are added only when the chosen query names them. A Nothing term is bound as
        ' "", so LIKE '%%' matches every non-null value. A % or _ typed by the user still acts as
        ' a LIKE wildcard.
        If myQuery.Contains("@Procurar") Then cmd.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))
        If myQuery.Contains("@CodEmpresa") Then cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim reader = New SqlClient.SqlDataAdapter(cmd)
        Dim dTab As DataTable = New DataTable()

        ' Fill opens the closed connection itself and closes it again, so no explicit Open is
        ' needed here.
        reader.Fill(dTab)

        SQLConnection1.Close()
        SQLConnection1.Dispose()

        DGVDepartamentos.DataSource = dTab
        DGVDepartamentos.ReadOnly = True
        DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        For I As Integer = 0 To DGVDepartamentos.Rows.Count - 1
            Dim line As DataGridViewRow = DGVDepartamentos.Rows(I)
            line.Height = 30
        Next
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click

        ' The placeholder text marks both boxes as empty for FilterDataD and for the Enter
        ' handlers.
        TxtProcurarLojas.Text = ClsIdioma.Traducoes("Pesquisar")
        TxtProcurarDep.Text = ClsIdioma.Traducoes("Pesquisar")

        ' Carregar tabela IP
        Dim tabela As String = "IP"

        Dim queryStringLoj As String = ClsLigacaoSql.StrQueryLig
        Dim myQueryLoj As String = "SELECT POSTO, NOMEPOSTO, IP FROM " & tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"

        Dim SQLConnection1 As New SqlConnection(queryStringLoj)
        SQLConnection1.Open()
        Dim cmdLoja As New SqlCommand(myQueryLoj, SQLConnection1)
        cmdLoja.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim readerLoja As New SqlDataAdapter(cmdLoja)
        Dim builderLoja As New SqlCommandBuilder(readerLoja)
        Dim dSetLoja As New DataSet()

        readerLoja.Fill(dSetLoja, tabela)
        Dim dTabLoja As DataTable = dSetLoja.Tables(tabela)

        SQLConnection1.Close()
        SQLConnection1.Dispose()

        DGVLojas.DataSource = dSetLoja.Tables(tabela)
        DGVLojas.ReadOnly = True
        DGVLojas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVLojas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        LblContadorLojas.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & DGVLojas.Rows.Count & " " & ClsIdioma.Traducoes("Lojas")

        For I As Integer = 0 To DGVLojas.Rows.Count - 1
            Dim line As DataGridViewRow = DGVLojas.Rows(I)
            line.Height = 30
        Next
        DGVLojas.AllowUserToResizeRows = False

        ' Above 15 rows of 30 px (450 px), the grid's own scroll bars are turned off and the thin
        ' VScrollBarL is docked inside the grid instead. Controls.Add moves it into the grid's
        ' control collection.
        If DGVLojas.Rows.Count > 15 Then
            VScrollBarL.Width = 3
            VScrollBarL.Dock = DockStyle.Right
            VScrollBarL.Height = DGVLojas.Height
            DGVLojas.ScrollBars = ScrollBars.None
            DGVLojas.Controls.Add(VScrollBarL)
        Else
            VScrollBarL.Visible = False
        End If

        ' Carregar tabela Caixas
        Dim tabelaDep As String = "CAIXAIP"

        Dim queryStringDep As String = ClsLigacaoSql.StrQueryLig
        ' Unlike the shop query, this one has no CODEMPRESA filter and no ORDER BY, so terminals
        ' of every company come back in server order.
        Dim myQueryDep As String = "SELECT CASH_ID, CASH_DESC, CASH_IP, CODEMPRESA FROM " & tabelaDep & " WITH (NOLOCK) "

        Dim SQLConnection1Dep As New SqlConnection(queryStringDep)
        SQLConnection1Dep.Open()
        Dim cmdDep As New SqlCommand(myQueryDep, SQLConnection1Dep)
        Dim readerDep As New SqlDataAdapter(cmdDep)
        Dim builderDep As New SqlCommandBuilder(readerDep)
        Dim dSetDep As New DataSet()

        readerDep.Fill(dSetDep, tabelaDep)
        Dim dTabDep As DataTable = dSetDep.Tables(tabelaDep)

        SQLConnection1Dep.Close()
        SQLConnection1Dep.Dispose()

        DGVDepartamentos.DataSource = dSetDep.Tables(tabelaDep)
        DGVDepartamentos.ReadOnly = True
        DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        LblContadorDep.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & DGVDepartamentos.Rows.Count & " " & ClsIdioma.Traducoes("Secções")

        LblTexto.Select()

        For I As Integer = 0 To DGVDepartamentos.Rows.Count - 1
            Dim line As DataGridViewRow = DGVDepartamentos.Rows(I)
            line.Height = 30
        Next
        DGVDepartamentos.AllowUserToResizeRows = False

        If DGVDepartamentos.Rows.Count > 15 Then
            VScrollBarD.Width = 3
            VScrollBarD.Dock = DockStyle.Right
            VScrollBarD.Height = DGVDepartamentos.Height
            DGVDepartamentos.ScrollBars = ScrollBars.None
            DGVDepartamentos.Controls.Add(VScrollBarD)
        Else
            VScrollBarD.Visible = False
        End If
    End Sub

    Private Sub PBApagarPesqDep_Click(sender As Object, e As EventArgs) Handles PBApagarPesqDep.Click
        TxtProcurarDep.Text = (ClsIdioma.Traducoes("Pesquisar"))
        ' Passing the placeholder sends FilterDataD to the third branch whenever TxtProcurarLojas
        ' holds anything but the placeholder, even "", and that lists this company's terminals.
        ' Otherwise it goes to the last branch, which lists every company's terminals.
        FilterDataD(TxtProcurarDep.Text)
        DGVDepartamentos.Focus()

    End Sub

    Private Sub TxtProcurarLojas_Enter(sender As Object, e As EventArgs) Handles TxtProcurarLojas.Enter
        ' Clears the placeholder on focus so typing starts from an empty box. A real search equal
        ' to the translated "Pesquisar" cannot be told apart from no search.
        If TxtProcurarLojas.Text = (ClsIdioma.Traducoes("Pesquisar")) Then
            TxtProcurarLojas.Text = ""
        End If
    End Sub

    Private Sub TxtProcurarDep_Enter(sender As Object, e As EventArgs) Handles TxtProcurarDep.Enter
        If TxtProcurarDep.Text = (ClsIdioma.Traducoes("Pesquisar")) Then
            TxtProcurarDep.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The two view buttons are mutually exclusive: exactly one red image shows, paired with the
    ''' other button's grey image.
    ''' </summary>
    Private Sub PBIPTerminalGrey_Click(sender As Object, e As EventArgs) Handles PBIPTerminalGrey.Click
        PBIPLojaVer.Visible = False
        PBIPLojaGrey.Visible = True
        PBIPTerminalVer.Visible = True
        PBIPTerminalGrey.Visible = False
    End Sub

    Private Sub PBIPLojaGrey_Click(sender As Object, e As EventArgs) Handles PBIPLojaGrey.Click
        PBIPLojaVer.Visible = True
        PBIPLojaGrey.Visible = False
        PBIPTerminalVer.Visible = False
        PBIPTerminalGrey.Visible = True
    End Sub

    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click
        ' ShowDialog blocks until FrmEliminarTDepartamentos closes.
        FrmEliminarTDepartamentos.ShowDialog()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        PnlMsg.Visible = False
    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        PnlMsg.Visible = False
    End Sub

    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        Dim Liga As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Liga.Open()

        ' Needs a current row in DGVDepartamentos. Its Cash_ID picks the terminal, and the delete
        ' is also limited to NEmpresa().
        Dim idIP = DGVDepartamentos.CurrentRow.DataBoundItem("Cash_ID").ToString()

        Dim cmd As New SqlCommand("SELECT * FROM CAIXAIP WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CASH_ID = @CashID", Liga)
        cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        cmd.Parameters.AddWithValue("@CashID", idIP)
        Dim dpdreader As SqlDataReader = cmd.ExecuteReader

        Dim tabela As String = "CAIXAIP"

        ' The delete runs only if the terminal still exists for this company. The first connection
        ' is closed before the second one opens, so the reader is not read any further.
        If dpdreader.HasRows Then
            Liga.Close()

            Dim Liga2 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            Dim SQLstr2 As String = "DELETE FROM " & tabela & " WHERE CODEMPRESA = @CodEmpresa AND CASH_ID = @CashID"
            Dim cmd2 As New SqlCommand(SQLstr2, Liga2)
            cmd2.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            cmd2.Parameters.AddWithValue("@CashID", idIP)

            Liga2.Open()
            cmd2.ExecuteNonQuery()

            Liga2.Close()

            Dim queryString As String = ClsLigacaoSql.StrQueryLig
            ' CAST to int sorts numerically, so Cash_ID "2" comes before "10". Every CodEmpresa
            ' and Cash_ID must hold numeric text or this query fails. Like the reload after
            ' clearing both searches, it lists all companies.
            Dim myQuery As String = "SELECT CASH_ID, CASH_DESC, CASH_IP , CODEMPRESA  FROM " & tabela & " WITH (NOLOCK) ORDER BY CAST(CodEmpresa as int), Cast(Cash_ID as int)"

            Dim SQLConnection1 As New SqlConnection(queryString)
            SQLConnection1.Open()
            Dim cmd3 As New SqlCommand(myQuery, SQLConnection1)
            Dim reader As New SqlDataAdapter(cmd3)
            Dim builder As New SqlCommandBuilder(reader)
            Dim dSet As New DataSet()

            reader.Fill(dSet, tabela)
            Dim dTab As DataTable = dSet.Tables(tabela)

            SQLConnection1.Close()
            SQLConnection1.Dispose()

            DGVDepartamentos.DataSource = dSet.Tables(tabela)
            DGVDepartamentos.ReadOnly = True
            DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            Dim Total As Integer = DGVDepartamentos.Rows.Count
            Dim SelectedTotal As Integer = DGVDepartamentos.Rows.GetRowCount(DataGridViewElementStates.Selected)

            LblContadorDep.Text = SelectedTotal.ToString() & " " & ClsIdioma.Traducoes("selecionado") & " " & ClsIdioma.Traducoes("de") & " " & Total & " " & ClsIdioma.Traducoes("Secções")

            ' After rebinding, CurrentRow is the grid's first row, so the edit boxes show that
            ' terminal rather than the deleted one.
            If DGVDepartamentos.RowCount > 0 Then
                TxtDescDep.Text = DGVDepartamentos.CurrentRow.Cells("CASH_DESC").Value
                TxtID.Text = DGVDepartamentos.CurrentRow.Cells("CASH_ID").Value

            Else
                TxtDescDep.Text = ""
                TxtID.Text = ""
                TxtDDNSIP.Text = ""

            End If

            DGVDepartamentos.AllowUserToResizeRows = False

            For I As Integer = 0 To DGVDepartamentos.Rows.Count - 1
                Dim line As DataGridViewRow = DGVDepartamentos.Rows(I)
                line.Height = 30
            Next

            If DGVDepartamentos.Rows.Count > 15 Then
                VScrollBarD.Width = 3
                VScrollBarD.Dock = DockStyle.Right
                VScrollBarD.Height = DGVDepartamentos.Height
                DGVDepartamentos.ScrollBars = ScrollBars.None
                DGVDepartamentos.Controls.Add(VScrollBarD)
            Else
                VScrollBarD.Visible = False
            End If
        Else
            dpdreader.Close()
            Liga.Close()
            ClsCores.CorFundo_Vermelho(LblDepartamentoEsq)
            ClsCores.CorFundo_Vermelho(PnlSuperiorDepart)
            ClsCores.CorTextos_Branco(LblDepartamentoEsq)
            ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
            PnlMsg.Visible = False

            DGVDepartamentos.AllowUserToResizeRows = False

            For I As Integer = 0 To DGVDepartamentos.Rows.Count - 1
                Dim line As DataGridViewRow = DGVDepartamentos.Rows(I)
                line.Height = 30
            Next

            If DGVDepartamentos.Rows.Count > 15 Then
                VScrollBarD.Width = 3
                VScrollBarD.Dock = DockStyle.Right
                VScrollBarD.Height = DGVDepartamentos.Height
                DGVDepartamentos.ScrollBars = ScrollBars.None
                DGVDepartamentos.Controls.Add(VScrollBarD)
            Else
                VScrollBarD.Visible = False
            End If

            ClsCores.CorFundo_Vermelho(LblDepartamentoEsq)
            ClsCores.CorFundo_Vermelho(PnlSuperiorDepart)
            ClsCores.CorTextos_Branco(LblDepartamentoEsq)
            ClsCores.CorTextos_CinzaEscuro(LblIndicacao)

            MsgBox(ClsIdioma.Traducoes("Não existem registos para eliminar!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

        End If

        ' Applies after both outcomes: an empty grid leaves no terminal to show, so all four edit
        ' boxes are cleared.
        If DGVDepartamentos.RowCount = 0 Then
            TxtDescDep.Text = ""
            TxtID.Text = ""
            TxtDDNSIP.Text = ""
            TxtPorta.Text = ""
        End If

        PnlMsg.Visible = False

        ' Resetting both boxes to the placeholder keeps them consistent with the unfiltered list
        ' just loaded.
        TxtProcurarDep.Text = ClsIdioma.Traducoes("Pesquisar")
        TxtProcurarLojas.Text = ClsIdioma.Traducoes("Pesquisar")
    End Sub

    Private Sub DGVDepartamentos_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVDepartamentos.CellMouseEnter
        ' The hand cursor appears only over the first column.
        If (e.ColumnIndex = 0) Then
            Cursor = Cursors.Hand
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' The picture and its label share RSCancelarVer, so hovering over either shows the same
    ''' red-bordered highlight in place of PBCancelar.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBReceberVer_MouseHover(sender As Object, e As EventArgs) Handles PBReceber.MouseHover
        ClsCores.CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs) Handles LblCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblReceber_MouseHover(sender As Object, e As EventArgs) Handles LblReceber.MouseHover
        ClsCores.CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PBReceber_MouseLeave(sender As Object, e As EventArgs) Handles PBReceber.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs) Handles LblCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblReceber_MouseLeave(sender As Object, e As EventArgs) Handles LblReceber.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    ''' <summary>
    ''' KeyPress is raised for typed characters and Backspace but not for the Delete key or a mouse
    ''' paste, so those edits do not enter edit mode.
    ''' </summary>
    Private Sub TxtDescDep_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescDep.KeyPress
        VerificaAlteracoes(DirectCast(sender, Control))
    End Sub
    ''' <summary>
    ''' Switches the form into edit mode. It runs on every keypress, so each step must be safe to
    ''' repeat.
    ''' </summary>
    Private Sub VerificaAlteracoes(ctl As Control)
        ' RSGravar is already visible once the form is in edit or new mode, so the heading set at
        ' that point is kept.
        If Not RSGravar.Visible Then
            PnlSuperiorDepart.Text = ClsIdioma.Traducoes("Editar")
        End If

        ClsCores.CorFundo_Vermelho(PnlSuperiorDepart)
        ClsCores.CorFundo_Vermelho(LblDepartamentoEsq)
        PBGravarBranco.Visible = True
        PBGravarVermelho.Visible = False
        ClsCores.CorTextos_Preto(LblNovo)
        LblNovo.BackColor = Color.White
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        PictureBox1.Visible = True
        ClsCores.CorFundo_Branco(TxtDescDep)
        ClsCores.CorFundo_Branco(TxtID)
        TxtDescDep.Select()
        TxtDescDep.Focus()

        RSDesc.Visible = False
        RSID.Visible = False
        RSDesc2.Visible = True
        RSID2.Visible = True

        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True
        PictureBox5.Visible = True



        PBAllEmpresas.Visible = True


        ClsCores.CorTextos_Preto(LblCancela)

        ' LblCancela was just made visible, so that part of the test always holds here. BCancelar
        ' therefore depends only on FrmOrganigramaV3.EditDep being False and the heading label
        ' reading the translated "Secções". VB And evaluates all three.
        If LblCancela.Visible = True And FrmOrganigramaV3.EditDep = False And LblDepartamentoEsq.Text = ClsIdioma.Traducoes("Secções") Then
            BCancelar = True
        Else
            BCancelar = False
        End If
    End Sub
End Class
