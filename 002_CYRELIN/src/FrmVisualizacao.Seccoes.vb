Imports System.Data.SqlClient
Imports CYRELIN.ClsCores
Imports CYRELIN.ClsLigacaoSql
Imports CYRELIN.ClsIdioma

Partial Public Class FrmVisualizacao
    Inherits System.Windows.Forms.Form

#Region "DECLARAÇÃO DE VARIÁVEIS"

#End Region

#Region "FUNÇÕES, SUBROTINAS"
    ''' <summary>
    ''' Gives every terminal a FAMILIAPOSTO row per family of the company (new rows start with
    ''' ENVIAR = 0, as a new family's blacklist starts empty), drops the rows of deleted families and
    ''' lists the sections. DGVFamiliasPosto_CellEnter calls it again with Nothing as e after a
    ''' toggle, with NFazDelete set: then only the families of the selected terminal are reloaded, so
    ''' the terminal stays selected. The reload goes through Timer1, outside the grid's own events.
    ''' </summary>
    Private Sub FrmVisualizacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If NFazDelete = False Then
            TxtProcurarSeccoes.Text = Traducoes("Pesquisar")
            TxtProcurarFamilias.Text = Traducoes("Pesquisar")

            Dim myConnection As New SqlConnection(StrQueryLig)
            myConnection.Open()
            For Each StrSql In {"DELETE FROM FAMILIAPOSTO WHERE CODEMPRESA = @CodEmpresa AND CODFAMILIA NOT IN (SELECT CODFAMILIA FROM FAMILIAS WHERE CODEMPRESA = @CodEmpresa)",
                                "INSERT INTO FAMILIAPOSTO (CODEMPRESA, CODPOSTO, CODFAMILIA, NOMEFAMILIA, ENVIAR) SELECT DISTINCT F.CODEMPRESA, B.POSTO, F.CODFAMILIA, F.NOMEFAMILIA, 0" &
                                " FROM FAMILIAS F INNER JOIN BM5CAIXAIP B ON B.CODEMPRESA = F.CODEMPRESA WHERE F.CODEMPRESA = @CodEmpresa" &
                                " AND NOT EXISTS (SELECT * FROM FAMILIAPOSTO P WHERE P.CODEMPRESA = F.CODEMPRESA AND P.CODPOSTO = B.POSTO AND P.CODFAMILIA = F.CODFAMILIA)"}
                Dim comando As New SqlCommand(StrSql, myConnection)
                comando.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                comando.ExecuteNonQuery()
            Next
            myConnection.Close()
            myConnection.Dispose()

            FilterDataD(Traducoes("Pesquisar"))
        End If
        Timer1.Enabled = True
    End Sub

    Public Sub FilterDataD(ByVal ValoraProcurar As String)

        Dim str As String = StrQueryLig
        Dim sqlquery As String
        ' Routes the search: a typed term filters CASH_DESC for the current company; the
        ' placeholder text lists the company's registers; anything else lists every register.
        If TxtProcurarSeccoes.Text <> Traducoes("Pesquisar") And TxtProcurarSeccoes.Text.Length > 0 And TxtProcurarSeccoes.Text = "" Then
            sqlquery = "SELECT CASH_DESC, Servidor, Cash_id  FROM CAIXAIP WITH(NOLOCK) WHERE CASH_DESC LIKE @Procurar AND CODEMPRESA = @CodEmpresa ORDER BY CASH_ID ASC"
            PBApagarPesquisa.Visible = True
        Else
            ' A real search term filters by description and company and shows the clear-search
            ' button.
            If TxtProcurarSeccoes.Text <> Traducoes("Pesquisar") And TxtProcurarSeccoes.Text.Length > 0 And ValoraProcurar <> Traducoes("Pesquisar") Then
                sqlquery = "SELECT CASH_DESC, Servidor, Cash_id FROM CAIXAIP WITH(NOLOCK) WHERE CASH_DESC LIKE @Procurar AND CODEMPRESA = @CodEmpresa ORDER BY CASH_ID ASC"
                PBApagarPesquisa.Visible = True
                DGVSeccoes_MouseClick(DGVSeccoes, Nothing)
            Else
                ' The placeholder passed as the term lists every register of the current company
                ' without a LIKE filter.
                If ValoraProcurar = Traducoes("Pesquisar") Then
                    sqlquery = "SELECT CASH_DESC, Servidor, Cash_id FROM CAIXAIP WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
                    PBApagarPesquisa.Visible = False
                Else
                    If TxtProcurarSeccoes.Text = Traducoes("Pesquisar") And (ValoraProcurar <> Traducoes("Pesquisar") And ValoraProcurar <> "") Then
                        sqlquery = "SELECT CASH_DESC, Servidor, Cash_id FROM CAIXAIP WITH(NOLOCK) WHERE CASH_DESC LIKE @Procurar AND CODEMPRESA = @CodEmpresa ORDER BY CASH_ID ASC"
                        PBApagarPesquisa.Visible = True
                    Else
                        ' Fallback with no company filter, so registers of every company are
                        ' listed.
                        sqlquery = "SELECT CASH_DESC, Servidor, Cash_id FROM CAIXAIP WITH(NOLOCK) ORDER BY CASH_ID ASC"
                        PBApagarPesquisa.Visible = False
                    End If
                End If
            End If
        End If


        Dim connection As New SqlConnection(str)
        Dim command As New SqlCommand(sqlquery, connection)
        ' @Procurar is always added, even when the chosen query has no LIKE; the % on both sides
        ' makes it a substring match, e.g. "loja" becomes "%loja%". A % or _ typed by the user
        ' also acts as a wildcard.
        command.Parameters.AddWithValue("@Procurar", "%" & ValoraProcurar & "%")
        ' @CodEmpresa is added only when the chosen query uses it.
        If sqlquery.Contains("@CodEmpresa") Then command.Parameters.AddWithValue("@CodEmpresa", NEmpresa())

        Dim da As New SqlDataAdapter(command)

        Dim dt As New DataTable

        ' Fill opens the closed connection itself and closes it again afterwards.
        da.Fill(dt)
        connection.Close()
        connection.Dispose()
        DGVSeccoes.DataSource = dt
        DGVSeccoes.ReadOnly = True
        DGVSeccoes.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVSeccoes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVSeccoes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVSeccoes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        For i = 0 To DGVSeccoes.Rows.Count - 1
            With DGVSeccoes.Rows.Item(i)
                .Height = 30
            End With
        Next
        ' The click handler is called with Nothing as the event argument, so it must not read e.
        DGVSeccoes_MouseClick(DGVSeccoes, Nothing)
    End Sub

#End Region
#Region "BOTÕES"
    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        ' Resetting the box to the placeholder sends FilterDataD down the "all registers of the
        ' company" branch.
        TxtProcurarSeccoes.Text = Traducoes("Pesquisar")
        FilterDataD(TxtProcurarSeccoes.Text)
        DGVSeccoes_MouseClick(DGVSeccoes, Nothing)
        DGVSeccoes.Focus()
    End Sub


    ''' <summary>
    ''' Clears the placeholder on focus so typed text does not get appended to it.
    ''' </summary>
    Private Sub TxtProcurarSeccoes_Enter(sender As Object, e As EventArgs) Handles TxtProcurarSeccoes.Enter
        If TxtProcurarSeccoes.Text = Traducoes("Pesquisar") Then
            TxtProcurarSeccoes.Text = ""
        End If
    End Sub


    Private Sub TxtProcurarFamilias_Enter(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.Enter
        If TxtProcurarFamilias.Text = Traducoes("Pesquisar") Then
            TxtProcurarFamilias.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Closes this view, empties the main panel and embeds a fresh organisation view, then restores
    ''' the sidebar colours.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        FrmPrincipal.Close()

        Dim a As String() = {""}
        Dim contador As Integer = 0


        ' Names are collected first and removed in a second loop, because removing controls while
        ' For Each walks the same Controls collection would change it mid-enumeration.
        For Each ctrl In FrmPrincipalV2.PnlGlobal.Controls
            ' The array starts with one empty element, and the first pass overwrites a(0).
            ReDim Preserve a(contador)
            a(contador) = ctrl.name
            contador += 1
        Next
        If contador > 0 Then
            For i = LBound(a) To UBound(a)
                ' Find searches nested controls too, but RemoveByKey removes only a direct child
                ' of the panel with that name.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(a(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(a(i))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) = True Then
            ' TopLevel must be False before the form goes into the panel, because Controls.Add
            ' rejects a top-level control.
            Dim FormOpenBalc As FrmOrganigramaV3 = New FrmOrganigramaV3() With {.TopLevel = False, .AutoSize = True}
            FormOpenBalc.Dock = DockStyle.Fill

            FrmPrincipalV2.PnlGlobal.Controls.Add(FormOpenBalc)
            FormOpenBalc.Show()
        Else
            Dim FormOpenBalc As FrmOrganigramaV3 = New FrmOrganigramaV3() With {.TopLevel = False, .AutoSize = True}
            FormOpenBalc.Dock = DockStyle.Fill

            FrmPrincipalV2.PnlGlobal.Controls.Add(FormOpenBalc)
            FormOpenBalc.Show()

        End If
        FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
        CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
        CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
        CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)

        CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
        CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)
        CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)

        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        CorFundo_Vermelho(FrmPrincipalV2.PBHome)
        FrmPrincipalV2.PBConfig.Image = My.Resources.Config_dark
        CorFundo_Cinza(FrmPrincipalV2.PBConfig)
        FrmPrincipal.Close()
    End Sub


    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub


    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub


    ''' <summary>
    ''' Checking marks every family of the selected terminal for sending, reloads its family list
    ''' and rewrites the blacklist of every family of the company. Unchecking only hides the clear
    ''' button.
    ''' </summary>
    Private Sub ChkTodas_CheckedChanged(sender As Object, e As EventArgs) Handles ChkTodas.CheckedChanged
        If ChkTodas.Checked = True Then
            If TT = "1" Then
                ControloGrid = "1"
            End If
            If ControloGrid = "1" Then
                ' Reads the terminal code from the ninth selected cell. Fewer than nine selected
                ' cells throws ArgumentOutOfRangeException.
                value = DGVTerminais1.SelectedCells(8).Value
            Else
                value = DGVTerminais2.SelectedCells(8).Value
            End If
            PBChkVerF.Visible = True
            Dim comando As SqlCommand
            Dim myConnection As SqlConnection
            Dim myCommand As SqlCommand
            myConnection = New SqlConnection(StrQueryLig)

            comando = New SqlCommand("UPDATE FAMILIAPOSTO SET ENVIAR = 1 WHERE CODPOSTO = @CodPosto AND CODEMPRESA = @CodEmpresa", myConnection)
            comando.Parameters.AddWithValue("@CodPosto", value)
            comando.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            myConnection.Open()
            comando.ExecuteNonQuery()
            myConnection.Close()
            myConnection.Dispose()

            Dim sqlCnn As SqlConnection
            Dim sqlCmd As SqlCommand
            Dim sqlDa As SqlDataAdapter
            Dim sqlCmdBuilder As SqlCommandBuilder
            Dim sqlDs As DataSet
            Dim sqlDt As DataTable

            Dim Tabela As String = "FAMILIAPOSTO"
            Dim StrSqlLig As String = StrQueryLig
            ' Casting CODFAMILIA to nvarchar sorts the codes as text, e.g. 10 comes before 2.
            Dim StrSqlQuery As String = "SELECT ENVIAR, NOMEFAMILIA, CODFAMILIA FROM " + Tabela + " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODPOSTO = @CodPosto ORDER BY Cast(CODFAMILIA AS nvarchar)"

            sqlCnn = New SqlConnection(StrSqlLig)
            sqlCnn.Open()
            sqlCmd = New SqlCommand(StrSqlQuery, sqlCnn)
            sqlCmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            sqlCmd.Parameters.AddWithValue("@CodPosto", value)
            sqlDa = New SqlDataAdapter(sqlCmd)
            sqlCmdBuilder = New SqlCommandBuilder(sqlDa)
            sqlDs = New DataSet

            sqlDa.Fill(sqlDs, Tabela)
            sqlDt = sqlDs.Tables(Tabela)

            sqlCnn.Close()
            sqlCnn.Dispose()

            DGVFamiliasPosto.DataSource = sqlDs.Tables(Tabela)
            DGVFamiliasPosto.ReadOnly = True
            DGVFamiliasPosto.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVFamiliasPosto.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVFamiliasPosto.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVFamiliasPosto.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            ' With no families the select-all check box is hidden.
            If DGVFamiliasPosto.Rows.Count > 0 Then
                ChkTodas.Visible = True
                LblTodas.Visible = True
            Else
                ChkTodas.Visible = False
                LblTodas.Visible = False
            End If

            Dim BLAc As Byte() = Nothing
            ' 128 bytes encode to 172 Base64 characters: 43 groups of 4, one of them padded.
            BLAc = New Byte(127) {}
            BLAc(0) = "1"
            BLAc(1) = "2"
            BLAc(2) = "3"
            BLAc(3) = "4"
            BLAc(4) = "5"
            BLAc(5) = "6"
            BLAc(6) = "7"
            BLAc(7) = "8"
            BLAc(8) = "9"
            BLAc(9) = "10"
            BLAc(10) = "11"
            Dim encoded As String = Convert.ToBase64String(BLAc)

            Dim comandoBlack As SqlCommand
            Dim myConnectionBlack As SqlConnection
            Dim myCommandBlack As SqlCommand
            myConnectionBlack = New SqlConnection(StrQueryLig)

            ' The Base64 text is built here from fixed bytes and concatenated into the statement;
            ' only the company code goes in as a parameter.
            comandoBlack = New SqlCommand("UPDATE FAMILIAS SET ENVIAR = 1 , BLACKLIST = '" & encoded & "' WHERE CODEMPRESA = @CodEmpresa", myConnectionBlack)
            comandoBlack.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            myConnectionBlack.Open()

            comandoBlack.ExecuteNonQuery()
            myConnectionBlack.Close()
            myConnectionBlack.Dispose()
        Else
            PBChkVerF.Visible = False
        End If
        ' Reset so the next action uses DGVTerminais2 unless something sets it again.
        ControloGrid = ""
    End Sub

    ''' <summary>
    ''' Clears the send mark on every family of the selected terminal, reloads the list and resets
    ''' the company's family blacklist.
    ''' </summary>
    Private Sub PBChkVerF_Click(sender As Object, e As EventArgs) Handles PBChkVerF.Click
        ' Unchecking runs before ControloGrid is chosen below, so a reset of ControloGrid by the
        ' check box handler cannot undo that choice.
        ChkTodas.Checked = False
        ' When the second terminal list shows its "no terminals" label, the detail labels are
        ' hidden and the code is taken from DGVTerminais1.
        If LblSemTerminais2.Visible = True Then
            LblNome2.Visible = False
            LblServer.Visible = False
            LblSeparador.Visible = False
            LblTipo2.Visible = False
            PBPos.Visible = False
            ControloGrid = "1"
        End If
        If ControloGrid = "1" Then
            value = DGVTerminais1.SelectedCells(8).Value
        Else
            ' From here to the end of the method any failing statement, including the database
            ' calls below, stops the method and the error is shown.
            On Error GoTo L1
            value = DGVTerminais2.SelectedCells(8).Value
        End If
        Dim comando As SqlCommand
        Dim myConnection As SqlConnection
        Dim myCommand As SqlCommand
        myConnection = New SqlConnection(StrQueryLig)

        comando = New SqlCommand("UPDATE FAMILIAPOSTO SET ENVIAR = 0 WHERE CODPOSTO = @CodPosto AND CODEMPRESA = @CodEmpresa", myConnection)
        comando.Parameters.AddWithValue("@CodPosto", value)
        comando.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        myConnection.Open()
        comando.ExecuteNonQuery()
        myConnection.Close()
        myConnection.Dispose()


        Dim sqlCnn As SqlConnection
        Dim sqlCmd As SqlCommand
        Dim sqlDa As SqlDataAdapter
        Dim sqlCmdBuilder As SqlCommandBuilder
        Dim sqlDs As DataSet
        Dim sqlDt As DataTable

        Dim Tabela As String = "FAMILIAPOSTO"
        Dim StrSqlLig As String = StrQueryLig
        Dim StrSqlQuery As String = "SELECT ENVIAR, NOMEFAMILIA, CODFAMILIA FROM " + Tabela + " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODPOSTO = @CodPosto ORDER BY Cast(CODFAMILIA AS nvarchar)"

        sqlCnn = New SqlConnection(StrSqlLig)
        sqlCnn.Open()
        sqlCmd = New SqlCommand(StrSqlQuery, sqlCnn)
        sqlCmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        sqlCmd.Parameters.AddWithValue("@CodPosto", value)
        sqlDa = New SqlDataAdapter(sqlCmd)
        sqlCmdBuilder = New SqlCommandBuilder(sqlDa)
        sqlDs = New DataSet

        sqlDa.Fill(sqlDs, Tabela)
        sqlDt = sqlDs.Tables(Tabela)

        sqlCnn.Close()
        sqlCnn.Dispose()

        DGVFamiliasPosto.DataSource = sqlDs.Tables(Tabela)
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


        Dim comandoBlack As SqlCommand
        Dim myConnectionBlack As SqlConnection
        Dim myCommandBlack As SqlCommand
        myConnectionBlack = New SqlConnection(StrQueryLig)

        ' Every family of the company gets this fixed blacklist literal and is marked for sending
        ' again. The terminal's slot POSTOSSENDn (n 1 to 10) is cleared, as turning one family off
        ' clears it, so later rebuilds of a family's list leave this terminal off.
        comandoBlack = New SqlCommand("UPDATE FAMILIAS SET Blacklist = 'AAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAA=' ,Enviar = 1" & If(Val(value) >= 1 And Val(value) <= 10, " ,POSTOSSEND" & Val(value) & " = ''", "") & " WHERE CodEmpresa = @CodEmpresa", myConnectionBlack)
        comandoBlack.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        myConnectionBlack.Open()

        comandoBlack.ExecuteNonQuery()
        myConnectionBlack.Close()
        myConnectionBlack.Dispose()
        ControloGrid = ""
        Exit Sub
L1:
        If myConnection IsNot Nothing Then myConnection.Dispose()
        If sqlCnn IsNot Nothing Then sqlCnn.Dispose()
        If myConnectionBlack IsNot Nothing Then myConnectionBlack.Dispose()
        MsgBox(Traducoes("Erro ao aceder à base de dados") & "!" & vbNewLine & Err.Description, vbExclamation, Traducoes("INFORMAÇÃO"))
        ControloGrid = ""
    End Sub


    Private Sub DGVTerminais2_MouseClick(sender As Object, e As MouseEventArgs) Handles DGVTerminais2.MouseClick
        ' Any error is shown and the remaining loading is skipped. A click with no row selected
        ' (the empty grid, its header) selects no terminal and leaves the families list empty.
        On Error GoTo L0
        PBChkVerF.Visible = False

        ChkTodas.Visible = True
        LblTodas.Visible = True
        ' Unchecking here also runs the check box handler, which hides the clear button again.
        ChkTodas.Checked = False
        LBLCDescricao.Visible = True
        ' Reset so the check box actions read the terminal from DGVTerminais2.
        ControloGrid = ""

        Dim sqlCnn As SqlConnection
        Dim sqlCmd As SqlCommand
        Dim sqlDa As SqlDataAdapter
        Dim sqlCmdBuilder As SqlCommandBuilder
        Dim sqlDs As DataSet
        Dim sqlDt As DataTable

        Dim Tabela As String = "FAMILIAPOSTO"
        Dim StrSqlLig As String = StrQueryLig
        Dim StrSqlQuery As String = "SELECT ENVIAR, NOMEFAMILIA, CODFAMILIA FROM " + Tabela + " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODPOSTO = @CodPosto " & "ORDER BY Cast(CODFAMILIA AS nvarchar)"

        sqlCnn = New SqlConnection(StrSqlLig)
        sqlCnn.Open()
        sqlCmd = New SqlCommand(StrSqlQuery, sqlCnn)
        sqlCmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        sqlCmd.Parameters.AddWithValue("@CodPosto", If(DGVTerminais2.SelectedCells.Count > 8, DGVTerminais2.SelectedCells(8).Value, DBNull.Value))
        sqlDa = New SqlDataAdapter(sqlCmd)
        sqlCmdBuilder = New SqlCommandBuilder(sqlDa)
        sqlDs = New DataSet

        sqlDa.Fill(sqlDs, Tabela)
        sqlDt = sqlDs.Tables(Tabela)

        sqlCnn.Close()
        sqlCnn.Dispose()

        DGVFamiliasPosto.DataSource = sqlDs.Tables(Tabela)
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
L1:
        Timer1.Enabled = False
        T1 = ""
        ' Exit Sub keeps normal flow from reaching L0, because Resume with no active error raises
        ' an error of its own.
        Exit Sub
L0:
        MsgBox(Traducoes("Erro ao aceder à base de dados") & "!" & vbNewLine & Err.Description, vbExclamation, Traducoes("INFORMAÇÃO"))
        Resume L1
    End Sub

    ''' <summary>
    ''' Lists the terminals of the chosen section: those of its scale server (type 0) in
    ''' DGVTerminais1 and of its POS server (type 1) in DGVTerminais2. A server saved without a
    ''' section serves every section. FilterDataD and PBApagarPesquisa_Click call it with Nothing as
    ''' e, so it reads only CurrentRow. Timer1 then loads the families of the first terminal.
    ''' </summary>
    Private Sub DGVSeccoes_MouseClick(sender As Object, e As MouseEventArgs) Handles DGVSeccoes.MouseClick
        ' Any error skips only the failing statement; with no section selected the lists are empty.
        On Error Resume Next
        Dim IDSeccao As String = ""
        IDSeccao = DGVSeccoes.CurrentRow.Cells("ID").Value.ToString
        Dim Grelhas() As DataGridView = {DGVTerminais1, DGVTerminais2}
        Dim NomesServidor() As Label = {LblNomeDes, LblNome2}
        Dim SemTerminais() As Label = {LblSemTerminais1, LblSemTerminais2}

        For Tipo As Integer = 0 To 1
            Dim sqlCnn As New SqlConnection(StrQueryLig)
            Dim sqlCmd As New SqlCommand("SELECT NOME FROM SERVIDORES WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND TIPOSERVIDOR = @Tipo AND (ID = @ID OR ID = '' OR ID IS NULL)", sqlCnn)
            sqlCmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            sqlCmd.Parameters.AddWithValue("@Tipo", Tipo)
            sqlCmd.Parameters.AddWithValue("@ID", IDSeccao)
            sqlCnn.Open()
            NomesServidor(Tipo).Text = CStr(If(sqlCmd.ExecuteScalar(), ""))
            ' Only text columns the grids bind, so Posto stays the ninth selected cell; the type and
            ' on/off image columns keep their designer images.
            sqlCmd.CommandText = "SELECT CASH_DESC, CASH_ID, SERVIDOR, POSTO FROM BM5CAIXAIP WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND TIPOSERVIDOR = @Tipo" &
                                 " AND SERVIDOR IN (SELECT CODIGO FROM SERVIDORES WHERE CODEMPRESA = @CodEmpresa AND TIPOSERVIDOR = @Tipo AND (ID = @ID OR ID = '' OR ID IS NULL)) ORDER BY CASH_ID"
            Dim sqlDt As New DataTable
            Dim sqlDa As New SqlDataAdapter(sqlCmd)
            sqlDa.Fill(sqlDt)
            sqlCnn.Close()
            sqlCnn.Dispose()

            Grelhas(Tipo).DataSource = sqlDt
            Grelhas(Tipo).ReadOnly = True
            Grelhas(Tipo).SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Grelhas(Tipo).AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            Grelhas(Tipo).AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            Grelhas(Tipo).AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            SemTerminais(Tipo).Visible = (Grelhas(Tipo).Rows.Count = 0)
        Next

        Timer1.Enabled = True
    End Sub
#End Region

End Class
