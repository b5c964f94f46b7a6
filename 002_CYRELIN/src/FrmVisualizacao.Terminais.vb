Imports System.Data.SqlClient

Partial Public Class FrmVisualizacao
    Inherits System.Windows.Forms.Form

    Private Sub DGVTerminais1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVTerminais1.CellMouseClick
        ' Any failing statement stops the load, stops the timer and reports the error to the user.
        On Error GoTo Erro

        PBChkVerF.Visible = False
        ChkTodas.Visible = True
        LblTodas.Visible = True
        ChkTodas.Checked = False
        LBLCDescricao.Visible = True
        ' "1" marks the first terminal grid as the source of the loaded families; the second
        ' grid's handler sets it to an empty string.
        ControloGrid = "1"
        T1 = "1"
        'Carregar as familias
        Dim _Comando As SqlCommand
        Dim _Dta As SqlDataAdapter
        Dim _DtsObterFamilias As DataSet
        Dim _DTTable As DataTable
        Dim _BLTravarTabela As SqlCommandBuilder
        Dim tabela As String = "FAMILIAPOSTO"
        Dim ConnectionString As String = StrQueryLig
        ' The cast makes codes sort as text, so 10 comes before 2.
        Dim CmdQ As String = "SELECT ENVIAR, NOMEFAMILIA, CODFAMILIA FROM " & tabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODPOSTO = @CodPosto " & "ORDER BY Cast(CODFAMILIA AS nvarchar)"
        Dim _Ligacao As New SqlConnection(ConnectionString)
        _Ligacao.Open()
        _Comando = New SqlCommand(CmdQ, _Ligacao)
        _Comando.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        ' The terminal code is read from the ninth selected cell. With no terminal selected (an
        ' empty grid, as the timer finds it) no terminal matches and the list is left empty.
        _Comando.Parameters.AddWithValue("@CodPosto", If(DGVTerminais1.SelectedCells.Count > 8, DGVTerminais1.SelectedCells(8).Value, DBNull.Value))
        _Dta = New SqlDataAdapter(_Comando)
        _BLTravarTabela = New SqlCommandBuilder(_Dta)
        _DtsObterFamilias = New DataSet()
        _Dta.Fill(_DtsObterFamilias, tabela)
        _DTTable = _DtsObterFamilias.Tables(tabela)
        _Ligacao.Close()
        _Ligacao.Dispose()

        ' The placeholder counts as "no search" in FilterDataF. Setting it raises TextChanged only
        ' when the text actually changes.
        TxtProcurarFamilias.Text = Traducoes("Pesquisar")
        DGVFamiliasPosto.DataSource = _DtsObterFamilias.Tables(tabela)
        DGVFamiliasPosto.ReadOnly = True
        DGVFamiliasPosto.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFamiliasPosto.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasPosto.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasPosto.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' The "all" check box is shown only when the terminal has at least one family.
        If DGVFamiliasPosto.Rows.Count > 0 Then
            ChkTodas.Visible = True
            LblTodas.Visible = True
        Else
            ChkTodas.Visible = False
            LblTodas.Visible = False
        End If

        ' Every load stops the timer, so each enabling of Timer1 causes at most one reload through
        ' Timer1_Tick.
        Timer1.Enabled = False
        T1 = ""
        Exit Sub
Erro:
        If _Ligacao IsNot Nothing Then _Ligacao.Dispose()
        Timer1.Enabled = False
        T1 = ""
        MsgBox(Traducoes("Erro ao aceder à base de dados") & "!" & vbNewLine & Err.Description, vbExclamation, Traducoes("INFORMAÇÃO"))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The handler is given Nothing for its event args, so it must never read e.
        Call DGVTerminais1_CellMouseClick(DGVTerminais1, Nothing)
    End Sub

    ''' <summary>
    ''' Each tick reloads families from the first terminal grid, which then disables the timer.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Call Button1_Click(Button1, Nothing)
    End Sub
    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs) Handles LblCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    ''' <summary>
    ''' The hover shows the red-bordered rectangle in place of the cancel picture. The matching
    ''' MouseLeave handlers restore it.
    ''' </summary>
    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs) Handles LblCancelar.MouseHover
        Call CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        Call CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        Call CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    ''' <summary>
    ''' This is the same load as for the first grid, but it reads from DGVTerminais2 and clears
    ''' ControloGrid.
    ''' </summary>
    Private Sub DGVTerminais2_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVTerminais2.CellMouseClick
        On Error GoTo Erro

        PBChkVerF.Visible = False
        ChkTodas.Visible = True
        LblTodas.Visible = True
        ChkTodas.Checked = False
        LBLCDescricao.Visible = True
        ControloGrid = ""
        T1 = ""
        'Carregar as familias
        Dim _Comando As SqlCommand
        Dim _Dta As SqlDataAdapter
        Dim _DtsObterFamilias As DataSet
        Dim _DTTable As DataTable
        Dim _BLTravarTabela As SqlCommandBuilder
        Dim tabela As String = "FAMILIAPOSTO"
        Dim ConnectionString As String = StrQueryLig
        Dim CmdQ As String = "SELECT ENVIAR, NOMEFAMILIA, CODFAMILIA FROM " & tabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODPOSTO = @CodPosto " & "ORDER BY Cast(CODFAMILIA AS nvarchar)"
        Dim _Ligacao As New SqlConnection(ConnectionString)
        _Ligacao.Open()
        _Comando = New SqlCommand(CmdQ, _Ligacao)
        _Comando.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        _Comando.Parameters.AddWithValue("@CodPosto", If(DGVTerminais2.SelectedCells.Count > 8, DGVTerminais2.SelectedCells(8).Value, DBNull.Value))
        _Dta = New SqlDataAdapter(_Comando)
        _BLTravarTabela = New SqlCommandBuilder(_Dta)
        _DtsObterFamilias = New DataSet()
        _Dta.Fill(_DtsObterFamilias, tabela)
        _DTTable = _DtsObterFamilias.Tables(tabela)
        _Ligacao.Close()
        _Ligacao.Dispose()


        TxtProcurarFamilias.Text = Traducoes("Pesquisar")
        DGVFamiliasPosto.DataSource = _DtsObterFamilias.Tables(tabela)
        DGVFamiliasPosto.ReadOnly = True
        DGVFamiliasPosto.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFamiliasPosto.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasPosto.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasPosto.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        If DGVFamiliasPosto.Rows.Count > 0 Then
            ChkTodas.Visible = True
            LblTodas.Visible = True
        Else
            ChkTodas.Visible = False
            LblTodas.Visible = False
        End If
        Timer1.Enabled = False
        T1 = ""


        Exit Sub
Erro:
        If _Ligacao IsNot Nothing Then _Ligacao.Dispose()
        Timer1.Enabled = False
        T1 = ""
        MsgBox(Traducoes("Erro ao aceder à base de dados") & "!" & vbNewLine & Err.Description, vbExclamation, Traducoes("INFORMAÇÃO"))
    End Sub

    Private Sub PBApagarPesquisaFamilias_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisaFamilias.Click
        TxtProcurarFamilias.Text = Traducoes("Pesquisar")
        DGVFamiliasPosto.Focus()
    End Sub

    Private Sub TxtProcurarFamilias_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.TextChanged
        FilterDataF(TxtProcurarFamilias.Text)
    End Sub

    ''' <summary>
    ''' Whether to filter depends on the text box contents, not on the argument. The argument only
    ''' provides the search value.
    ''' </summary>
    Public Sub FilterDataF(ValoraProcurar As String)
        Dim ConnectionString As String = StrQueryLig
        Dim Query As String

        ' Empty text and the placeholder both list every family and hide the clear icon.
        If TxtProcurarFamilias.Text <> Traducoes("Pesquisar") And TxtProcurarFamilias.Text.Length > 0 Then
            ' This searches FAMILIAS for the whole company, so results do not depend on the
            ' selected terminal. Any % or _ the user types acts as a LIKE wildcard.
            Query = "SELECT DISTINCT ENVIAR, NOMEFAMILIA, CODFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE (NOMEFAMILIA Like '%' + @Procurar + '%' OR CODFAMILIA Like '%' + @Procurar + '%') AND CODEMPRESA = @CodEmpresa ORDER BY CODFAMILIA ASC"
            PBApagarPesquisaFamilias.Visible = True

        Else
            Query = "SELECT DISTINCT ENVIAR, NOMEFAMILIA, CODFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY CODFAMILIA ASC"
            PBApagarPesquisaFamilias.Visible = False
        End If

        ' Fill opens and closes the connection itself when it is closed.
        Dim _Ligacao As New SqlConnection(ConnectionString)
        Dim CMD As New SqlCommand(Query, _Ligacao)
        ' Nothing becomes an empty string. The parameter is also sent to the unfiltered query,
        ' which does not use it.
        CMD.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))
        CMD.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim DA As New SqlDataAdapter(CMD)
        Dim DT As New DataTable
        DA.Fill(DT)
        _Ligacao.Close()
        _Ligacao.Dispose()
        DGVFamiliasPosto.DataSource = DT
        DGVFamiliasPosto.ReadOnly = True
        DGVFamiliasPosto.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFamiliasPosto.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasPosto.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamiliasPosto.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' The terminal loads do not set row heights; only this path sets each row to 30.
        For i As Integer = 0 To DGVFamiliasPosto.Rows.Count - 1
            Dim R As DataGridViewRow = DGVFamiliasPosto.Rows(i)
            R.Height = 30
        Next
    End Sub

    ''' <summary>
    ''' Tab and Delete are marked handled so the grid skips its own handling of those keys.
    ''' </summary>
    Private Sub DGVFamiliasPosto_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVFamiliasPosto.KeyDown
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub DGVSeccoes_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVSeccoes.KeyDown
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub DGVTerminais1_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVTerminais1.KeyDown
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub DGVTerminais2_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVTerminais2.KeyDown
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub


End Class
