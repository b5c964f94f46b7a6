Partial Public Class FrmUnidadesV2
    Inherits Form


    ''' <summary>
    ''' Saves the unit shown in the boxes for the current company, then reloads the list, restyles
    ''' the screen and refills the boxes from the stored record.
    ''' </summary>
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click

        Dim SQLTabela As String = "UNIDADES"
        Dim Sql = New SqlClient.SqlConnection(StrQueryLig)

        Sql.Open()

        Dim SelectCmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT * FROM " & SQLTabela & " WITH(NOLOCK) WHERE Numero = @Numero AND CODEMPRESA = @CodEmpresa", Sql)
        SelectCmd.Parameters.Add("@Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper
        SelectCmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        ' The path depends on whether a unit with this trimmed, upper-cased code already exists
        ' for the current company. No row means an insert, a row means an update.
        Dim DRec As SqlClient.SqlDataReader = SelectCmd.ExecuteReader
        'INSERIR UNIDADES
        If DRec.HasRows = False Then
            ' Closing the connection also ends the open reader, which has to happen before the
            ' same connection is reopened for the insert.
            Sql.Close()
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("INSERT INTO " & SQLTabela & "(CodEmpresa,Numero,Descricao,CasasDecimais,Enviar,Selected) Values (@CodEmpresa,@Numero,@Descricao,@CasasDecimais,@Enviar,@Selected)", Sql)

            ' SqlClient matches parameter names with or without the leading @, so these names bind
            ' to the @ placeholders in the statement.
            cmd.Parameters.Add("CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()

            If TxtCodigo.Text <> "" Then
                Dim Msg As String = "UNIDADES"
                ' When ReturnNumero returns True the save stops here with nothing written, and
                ' focus goes back to the code box.
                If ReturnNumero(Msg, TxtCodigo.Text) = True Then
                    MsgBox(Traducoes("O Código indicado já existe") & "!" & vbNewLine &
                           Traducoes("Altere o mesmo para um código não existente") & "!", MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))
                    TxtCodigo.Focus()
                    Exit Sub
                ElseIf TxtCodigo.Text <> "" Then
                    cmd.Parameters.Add("Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
                Else
                    cmd.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXUnidades() + 1
                End If
            Else
                ' An empty code is replaced by one more than MAXUnidades returns. If it returns 7,
                ' the unit is stored with code "8".
                cmd.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXUnidades() + 1
            End If

            cmd.Parameters.Add("Descricao", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)

            If TxtCDecimais.Text <> "" Then
                ' The text is converted to decimal when the command runs. An empty box stores 0
                ' rather than NULL.
                cmd.Parameters.Add("CasasDecimais", SqlDbType.Decimal).Value = Trim(TxtCDecimais.Text)
            Else : cmd.Parameters.Add("CasasDecimais", SqlDbType.Decimal).Value = 0
            End If
            ' Every save, whether insert or edit, sets Enviar and Selected to 1.
            cmd.Parameters.Add("Enviar", SqlDbType.Int).Value = 1
            cmd.Parameters.Add("Selected", SqlDbType.Int).Value = 1
            Sql.Open()
            cmd.ExecuteNonQuery()
            Sql.Close()
            Sql.Dispose()
            ' As when editing, the edits are saved: binding the grid again below moves its current
            ' cell, and CellEnter would ask to discard them.
            BCancelar = False

            '**********************************************************************************************************
            'Prencher DataGridView Unidades
            '**********************************************************************************************************
            Dim contador As Integer
            ' Taken before the reload, the old row count is the index the new unit gets once the
            ' list is refilled only when its code sorts last: the saved unit is therefore read back
            ' by its code below, and SelecaoGrid selects its row.
            contador = DGVUnidades.Rows.Count
            Dim DSUnidades As DataSet
            Dim SDAUnidades As SqlClient.SqlDataAdapter
            Dim SCBUnidades As SqlClient.SqlCommandBuilder
            Dim SqlUnidades As SqlClient.SqlCommand
            Dim Str As String = StrQueryLig
            ' Sorting by Cast(NUMERO As INT) puts "10" after "9". Any code that is not a whole
            ' number makes the server reject the cast, and the list cannot load.
            Dim SqlStrUnidades As String = "SELECT NUMERO, DESCRICAO FROM " & SQLTabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO As INT)"
            Dim SqlConUnidades = New SqlClient.SqlConnection(Str)
            Dim DTUnidades As DataTable
            Dim QtdLimite As Integer

            SqlConUnidades.Open()
            SqlUnidades = New SqlClient.SqlCommand(SqlStrUnidades, SqlConUnidades)
            SqlUnidades.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            SDAUnidades = New SqlClient.SqlDataAdapter(SqlUnidades)
            SCBUnidades = New SqlClient.SqlCommandBuilder(SDAUnidades)
            DSUnidades = New DataSet
            Try
                SDAUnidades.Fill(DSUnidades, SQLTabela)
                DTUnidades = DSUnidades.Tables(SQLTabela)
            Finally
                SqlConUnidades.Close()
                SqlConUnidades.Dispose()
            End Try
            DGVUnidades.DataSource = DSUnidades.Tables(SQLTabela)
            DGVUnidades.ReadOnly = True
            DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            QtdLimite = DGVUnidades.Rows.Count
            LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & QtdLimite & " " & Traducoes("Unidades")
            LblIndicaCampos.Select()
            LblUnidadeEsq.Text = Traducoes("Unidades")
            'A cor quando abre deve ser a PrincipalVermellho
            LblUnidadeEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)

            RSGravar.Visible = False
            PBGrava.Visible = False
            LblGravar.Visible = False
            DGVUnidades.AllowUserToResizeRows = False
            ' Row heights are set after binding because rebinding builds new rows with the default
            ' height.
            For i As Integer = 0 To DGVUnidades.Rows.Count - 1
                Dim row As DataGridViewRow = DGVUnidades.Rows(i)
                row.Height = 30
            Next

            CorTextos_Vermelho(LblNovo)
            CorTextos_Vermelho(LblNome)
            CorTextos_Preto(LblGravar)
            CorTextos_PretoMAX(LblCancelar)
            CorTextos_PretoMAX(LblEnviar)
            CorTextos_PretoMAX(LblReceber)
            CorTextos_PretoMAX(LblIndicacao)
            'Panel Unidade esquerda
            LblUnidadeEsq.BackColor = Color.Silver

            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblUnidadeEsq)
            TxtCodigo.BackColor = Color.WhiteSmoke
            TxtDescricao.BackColor = Color.WhiteSmoke
            TxtCDecimais.BackColor = Color.WhiteSmoke

            RSCodigo.Visible = True
            RSDescricao.Visible = True
            RSCDecimais.Visible = True
            RSCodigo2.Visible = False
            RSDescricao2.Visible = False
            RSCDecimais2.Visible = False
            'Visivel Menu Esquerdo
            LblUnidadeEsq.Text = Traducoes("Unidades")
            'Quando grava esconder os iconnes Gravar
            RSGravar.Visible = False
            PBGrava.Visible = False
            LblGravar.Visible = False

            'Quando grava esconder o PNGVermelho
            PBGravarVermelho.Visible = False
            PBGravarBranco.Visible = True
            PBDelete.Enabled = True
            CorTextos_Preto(LblNovo)
            CorFundo_Branco(LblNovo)

            '******************************************
            FrmUnidadesV2_Load(Me, Nothing)

            ' Clearing first leaves only the saved unit selected.
            DGVUnidades.ClearSelection()
            ' Rows(contador) throws when the reloaded grid has no row at that index, so the refill
            ' must hold at least one more row than before the insert.
            DGVUnidades.Rows(contador).Selected = True
            Dim RowSelecionada As DataGridViewRow = Me.DGVUnidades.Rows.Item(contador)
            ' The saved unit is read back from the table because the grid only carries NUMERO and
            ' DESCRICAO, and CasasDecimais is needed to refill its box.
            Dim Nr As String = cmd.Parameters("Numero").Value.ToString()
            Dim Dsc As String = ""
            Dim Cduc As String = ""
            Dim Ctr As String = ""
            Dim Sqlqrylig = New SqlClient.SqlConnection
            With Sqlqrylig
                .ConnectionString = StrQueryLig
                .Open()
            End With
            Dim strSQL As String = "SELECT * FROM " & SQLTabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero"
            Dim command = New SqlClient.SqlCommand(strSQL, Sqlqrylig)
            command.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            command.Parameters.Add("@Numero", SqlDbType.VarChar).Value = Nr
            Dim dr As SqlClient.SqlDataReader
            dr = command.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                ' NULL columns become empty text so the boxes never receive DBNull.
                Dsc = dr("Numero")
                If Not IsDBNull(dr("Descricao")) Then
                    Cduc = dr("Descricao")
                Else : Cduc = ""
                End If
                If Not IsDBNull(dr("CasasDecimais")) Then
                    Ctr = dr("CasasDecimais")
                Else : Ctr = ""
                End If
            End If
            Sqlqrylig.Close()

            TxtCodigo.Text = Dsc
            TxtDescricao.Text = Cduc
            TxtCDecimais.Text = Ctr
            ' The message comes after the boxes are refilled, so they already show the stored
            ' values while it is open.
            MsgBox(Traducoes("Unidade inserida com sucesso!"), MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))
            'Selecionar Textbox do Codigo
            SelecaoGrid(DGVUnidades)
            'Deixa de estar Foco no botoes
            BCancelar = False

        Else
            'EDITAR UNIDADES
            BCancelar = False
            Sql.Close()
            ' @NumeroAtual receives the same trimmed code as @Numero, so an edit rewrites the
            ' other columns of that unit and leaves its code as it was.
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("UPDATE " & SQLTabela & " SET CodEmpresa = @CodEmpresa, Numero = @Numero, Descricao = @Descricao, CasasDecimais = @CasasDecimais, Enviar = @Enviar, Selected = @Selected WHERE Numero = @NumeroAtual AND CODEMPRESA = @CodEmpresa", Sql)

            cmd.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()

            If TxtCodigo.Text <> "" Then
                cmd.Parameters.Add("Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
            Else
                cmd.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXUnidades() + 1
            End If

            cmd.Parameters.Add("@Descricao", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)
            If TxtCDecimais.Text <> "" Then
                cmd.Parameters.Add("@CasasDecimais", SqlDbType.Decimal).Value = Trim(TxtCDecimais.Text)
            Else : cmd.Parameters.Add("@CasasDecimais", SqlDbType.Decimal).Value = 0
            End If

            cmd.Parameters.Add("@Enviar", SqlDbType.Int).Value = 1
            cmd.Parameters.Add("@Selected", SqlDbType.Int).Value = 1
            cmd.Parameters.Add("@NumeroAtual", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
            Sql.Open()
            cmd.ExecuteNonQuery()
            Sql.Close()
            Sql.Dispose()

            '******************************************
            Dim RowUnidades As Integer
            ' The edited unit's row index is taken from the current cell before rebinding. The
            ' code does not change on an edit, so the same index points at the same unit
            ' afterwards. The grid must have a current cell here.
            RowUnidades = Me.DGVUnidades.CurrentCell.RowIndex

            '*********************************************************************
            'Prencher DataGridView Unidades
            '*********************************************************************
            Dim DSUnidades As DataSet
            Dim SDAUnidades As SqlClient.SqlDataAdapter
            Dim SCBUnidades As SqlClient.SqlCommandBuilder
            Dim SqlUnidades As SqlClient.SqlCommand
            Dim Str As String = StrQueryLig
            Dim SqlStrUnidades As String = "SELECT NUMERO, DESCRICAO FROM " & SQLTabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO As INT)"
            Dim SqlConUnidades = New SqlClient.SqlConnection(Str)
            Dim DTUnidades As DataTable
            Dim QtdLimite As Integer

            SqlConUnidades.Open()
            SqlUnidades = New SqlClient.SqlCommand(SqlStrUnidades, SqlConUnidades)
            SqlUnidades.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            SDAUnidades = New SqlClient.SqlDataAdapter(SqlUnidades)
            SCBUnidades = New SqlClient.SqlCommandBuilder(SDAUnidades)
            DSUnidades = New DataSet
            Try
                SDAUnidades.Fill(DSUnidades, SQLTabela)
                DTUnidades = DSUnidades.Tables(SQLTabela)
            Finally
                SqlConUnidades.Close()
                SqlConUnidades.Dispose()
            End Try

            DGVUnidades.DataSource = DSUnidades.Tables(SQLTabela)
            DGVUnidades.ReadOnly = True
            DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            QtdLimite = DGVUnidades.Rows.Count
            LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & QtdLimite & " " & Traducoes("Unidades")

            LblIndicaCampos.Select()
            LblUnidadeEsq.Text = Traducoes("Unidades")
            'A cor quando abre deve ser a PrincipalVermellho
            LblUnidadeEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)

            RSGravar.Visible = False
            PBGrava.Visible = False
            LblGravar.Visible = False
            PBDelete.Enabled = True
            DGVUnidades.AllowUserToResizeRows = False
            For i As Integer = 0 To DGVUnidades.Rows.Count - 1
                Dim row As DataGridViewRow = DGVUnidades.Rows(i)
                row.Height = 30
            Next

            CorTextos_Vermelho(LblNovo)
            CorTextos_Vermelho(LblNome)
            CorTextos_Preto(LblGravar)
            CorTextos_PretoMAX(LblCancelar)
            CorTextos_PretoMAX(LblEnviar)
            CorTextos_PretoMAX(LblReceber)
            'Panel Unidade esquerda
            LblUnidadeEsq.BackColor = Color.Silver

            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblUnidadeEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            TxtCodigo.BackColor = Color.WhiteSmoke
            TxtDescricao.BackColor = Color.WhiteSmoke
            TxtCDecimais.BackColor = Color.WhiteSmoke

            RSCodigo.Visible = True
            RSDescricao.Visible = True
            RSCDecimais.Visible = True

            RSCodigo2.Visible = False
            RSDescricao2.Visible = False
            RSCDecimais2.Visible = False

            'Visivel Menu Esquerdo
            'Quando grava esconder o PNGVermelho
            LblUnidadeEsq.Text = Traducoes("Unidades")
            RSGravar.Visible = False
            PBGrava.Visible = False
            LblGravar.Visible = False

            PBGravarVermelho.Visible = False
            PBGravarBranco.Visible = True
            CorTextos_Preto(LblNovo)
            CorFundo_Branco(LblNovo)

            '******************************************
            FrmUnidadesV2_Load(Me, Nothing)

            DGVUnidades.ClearSelection()
            DGVUnidades.Rows(RowUnidades).Selected = True
            Dim RowSelecionada As DataGridViewRow = Me.DGVUnidades.Rows.Item(RowUnidades)
            Dim Nr As String = RowSelecionada.Cells("Numero").Value.ToString()
            Dim Dsc As String = ""
            Dim Cduc As String = ""
            Dim Ctr As String = ""
            Dim Sqlqrylig = New SqlClient.SqlConnection
            With Sqlqrylig
                .ConnectionString = StrQueryLig
                .Open()
            End With
            Dim strSQL As String = "SELECT * FROM " & SQLTabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero"
            Dim command = New SqlClient.SqlCommand(strSQL, Sqlqrylig)
            command.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            command.Parameters.Add("@Numero", SqlDbType.VarChar).Value = Nr
            Dim dr As SqlClient.SqlDataReader
            dr = command.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                Dsc = dr("Numero")
                If Not IsDBNull(dr("Descricao")) Then
                    Cduc = dr("Descricao")
                Else : Cduc = ""
                End If
                If Not IsDBNull(dr("CasasDecimais")) Then
                    Ctr = dr("CasasDecimais")
                Else : Ctr = ""
                End If
            End If
            Sqlqrylig.Close()

            TxtCodigo.Text = Dsc
            TxtDescricao.Text = Cduc
            TxtCDecimais.Text = Ctr
            MsgBox(Traducoes("Unidade alterada com sucesso!"), MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))
            'Selecionar Textbox do Codigo
            SelecaoGrid(DGVUnidades)
            'Deixa de estar Foco no botoes
            BCancelar = False
        End If
    End Sub

    ''' <summary>
    ''' The delete dialog opens only when ToTalUnidadesDEL returns more than zero. Otherwise the
    ''' click does nothing.
    ''' </summary>
    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click
        If ToTalUnidadesDEL() > 0 Then
            FrmEliminarTUnidades.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Closes the confirmation panel without deleting anything.
    ''' </summary>
    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        PnlMsg.Visible = False
    End Sub

    ''' <summary>
    ''' Same as cancelling: the panel is hidden and nothing is deleted.
    ''' </summary>
    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        PnlMsg.Visible = False
    End Sub

    ''' <summary>
    ''' Confirms the delete panel: removes the unit in the code box for the current company, reloads
    ''' the list and hides the panel.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        '*******************************************************************************************
        'Eliminar Registos da Tabela Unidades
        '*******************************************************************************************
        Dim Sql = New SqlClient.SqlConnection(StrQueryLig)
        Sql.Open()
        Dim SelectCmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT * FROM UNIDADES WITH(NOLOCK) WHERE Numero = @Numero AND CODEMPRESA = @CodEmpresa", Sql)
        ' Deletion matches the code box exactly as typed, without trimming or upper-casing, so it
        ' must equal the stored code character for character.
        SelectCmd.Parameters.Add("@Numero", SqlDbType.VarChar).Value = TxtCodigo.Text
        SelectCmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim DRec As SqlClient.SqlDataReader = SelectCmd.ExecuteReader
        Dim SQLTabela As String

        SQLTabela = "UNIDADES"

        If DRec.HasRows = True Then
            ' The reader's connection is closed first, and the delete goes through a separate
            ' connection.
            Sql.Close()
            Dim Sql2 As New SqlClient.SqlConnection(StrQueryLig)
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("DELETE FROM " & SQLTabela & " WHERE Numero = @Numero AND CODEMPRESA = @CodEmpresa", Sql2)
            cmd.Parameters.Add("@Numero", SqlDbType.VarChar).Value = TxtCodigo.Text
            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Sql2.Open()
            cmd.ExecuteNonQuery()
            Sql2.Close()

            'Preencher a tabela com os nomes corretos e obedencia á Condição
            ' CASASDECIMAIS too: the boxes are refilled from the current row below, decimals
            ' included (the grid's CasasDecimais column is hidden).
            Dim DS As DataSet
            Dim SDA As SqlClient.SqlDataAdapter
            Dim SCB As SqlClient.SqlCommandBuilder
            Dim Sqlcom As SqlClient.SqlCommand
            Dim Str As String = StrQueryLig
            Dim SqlStr As String = "SELECT NUMERO, DESCRICAO, CASASDECIMAIS FROM " & SQLTabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"
            Dim SqlCon = New SqlClient.SqlConnection(Str)
            Dim DT As DataTable

            SqlCon.Open()
            Sqlcom = New SqlClient.SqlCommand(SqlStr, SqlCon)
            Sqlcom.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            SDA = New SqlClient.SqlDataAdapter(Sqlcom)
            SCB = New SqlClient.SqlCommandBuilder(SDA)
            DS = New DataSet
            Try
                SDA.Fill(DS, SQLTabela)

                DT = DS.Tables(SQLTabela)
            Finally
                SqlCon.Close()
                SqlCon.Dispose()
            End Try

            DGVUnidades.DataSource = DS.Tables(SQLTabela)
            DGVUnidades.ReadOnly = True
            DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            Count = DGVUnidades.Rows.Count
            LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & Count & " " & Traducoes("Unidades")

            ' With no rows left, the boxes are cleared instead of read from the current row.
            If DGVUnidades.RowCount > 0 Then
                TxtCodigo.Text = DGVUnidades.CurrentRow.Cells("Numero").Value
                TxtDescricao.Text = DGVUnidades.CurrentRow.Cells("Descricao").Value
                TxtCDecimais.Text = DGVUnidades.CurrentRow.Cells("CasasDecimais").Value
            Else
                TxtCodigo.Text = ""
                TxtDescricao.Text = ""
                TxtCDecimais.Text = ""
                chkEnviar.Checked = False
            End If

            For i As Integer = 0 To DGVUnidades.Rows.Count - 1
                Dim row As DataGridViewRow = DGVUnidades.Rows(i)
                row.Height = 30
            Next
            DGVUnidades.AllowUserToResizeRows = False
        Else
            LblUnidadeEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblUnidadeEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            PnlMsg.Visible = False
            DGVUnidades.AllowUserToResizeRows = False
            For i As Integer = 0 To DGVUnidades.Rows.Count - 1
                Dim row As DataGridViewRow = DGVUnidades.Rows(i)
                row.Height = 30
            Next

            LblUnidadeEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblUnidadeEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            MsgBox(Traducoes("Não existem registos para eliminar!"), MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))
        End If

        'Limpar ecrã quando elimina tudo
        If DGVUnidades.RowCount = 0 Then
            TxtCodigo.Text = ""
            TxtDescricao.Text = ""
            TxtCDecimais.Text = ""
            chkEnviar.Checked = False
        End If
        PnlMsg.Visible = False
        TxtProcurarUnidades.Text = Traducoes("Pesquisar")
    End Sub

    Private Sub DGVUnidades_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVUnidades.CellMouseEnter
        If e.ColumnIndex = 4 Then
            Cursor = Cursors.Hand
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Removing these panels from PnlGlobal closes any menu panel left open on the main window.
    ''' Remove does nothing for a panel that is not there. FrmPrincipalV2 is reached through its
    ''' default instance, so only that instance is affected.
    ''' </summary>
    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub DGVTaxas_MouseHover(sender As Object, e As EventArgs) Handles DGVUnidades.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub Panel1_MouseHover(sender As Object, e As EventArgs) Handles Panel1.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub
    ''' <summary>
    ''' Opens the send-units wizard (FrmEnviarUnidades) in PnlGlobal, as FrmArtigosV2 does for articles.
    ''' </summary>
    Private Sub LblEnviar_Click(sender As Object, e As EventArgs) Handles LblEnviar.Click

        Dim cntList() As String = {""}
        Dim cnt As Integer = 0
        For Each y As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve cntList(cnt)
            cntList(cnt) = y.name
            cnt += 1
        Next

        If cnt > 0 Then
            For cnt = LBound(cntList) To UBound(cntList)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(cntList(cnt), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(cntList(cnt))
                End If
            Next
        End If

        Dim newform As New FrmEnviarUnidades With {
            .TopLevel = False,
            .AutoSize = True
            }
        newform.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(newform)
        newform.Show()

    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

#Region "EVENTOS DO EDITOR"

    ''' <summary>
    ''' Loads the current row into the boxes, as DGVLojas_CellEnter does for shops, and puts the
    ''' editor back in its viewing look. It reads the row from CurrentRow and never from e, because
    ''' the cancel handlers call it with Nothing. With unsaved edits (BCancelar) it asks first.
    ''' </summary>
    Private Sub DGVUnidades_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVUnidades.CellEnter
        Try
            If DGVUnidades.RowCount > 0 And Not DGVUnidades.CurrentRow Is Nothing Then

                If BCancelar = True Then
                    Select Case MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") + "?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        Case MsgBoxResult.No
                            BCancelar = True
                            Exit Sub
                        Case MsgBoxResult.Yes
                            BCancelar = False
                    End Select
                End If

                ClsCores.CorTextos_Vermelho(LblNome)
                ClsCores.CorTextos_Preto(LblGravar)
                ClsCores.CorTextos_PretoMAX(LblCancelar)
                ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
                LblUnidadeEsq.BackColor = Color.Silver
                ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
                ClsCores.CorTextos_Branco(LblUnidadeEsq)
                LblUnidadeEsq.Text = ClsIdioma.Traducoes("Unidades")

                TxtCodigo.BackColor = Color.WhiteSmoke
                TxtDescricao.BackColor = Color.WhiteSmoke
                TxtCDecimais.BackColor = Color.WhiteSmoke
                RSCodigo.Visible = True
                RSDescricao.Visible = True
                RSCDecimais.Visible = True
                RSCodigo2.Visible = False
                RSDescricao2.Visible = False
                RSCDecimais2.Visible = False

                RSGravar.Visible = False
                PBGrava.Visible = False
                LblGravar.Visible = False
                PBAllEmpresas.Visible = False
                RSCancelar.Visible = False
                PBCancela.Visible = False
                LblCancela.Visible = False
                PictureBox1.Visible = False
                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True
                ClsCores.CorTextos_Preto(LblNovo)
                ClsCores.CorFundo_Branco(LblNovo)
                PBDelete.Enabled = True

                Dim Numero As String = ""
                Dim Descricao As String = ""
                Dim Valor As String = ""
                Dim Enviar As Boolean = False

                Dim Ligacao As New SqlClient.SqlConnection(StrQueryLig)
                Ligacao.Open()
                Dim Cmd As New SqlClient.SqlCommand("SELECT * FROM UNIDADES WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero", Ligacao)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Cmd.Parameters.Add("@Numero", SqlDbType.VarChar).Value = DGVUnidades.CurrentRow.Cells("Numero").Value.ToString()
                Dim Leitor As SqlClient.SqlDataReader = Cmd.ExecuteReader

                If Leitor.HasRows = True Then
                    Leitor.Read()
                    Numero = Leitor("Numero").ToString()
                    If IsDBNull(Leitor("Descricao")) = False Then Descricao = Leitor("Descricao")
                    If IsDBNull(Leitor("CasasDecimais")) = False Then Valor = Leitor("CasasDecimais").ToString()
                    If IsDBNull(Leitor("Enviar")) = False Then Enviar = Leitor("Enviar")
                End If
                Ligacao.Close()
                Ligacao.Dispose()

                TxtCodigo.Text = Numero
                TxtDescricao.Text = Descricao
                TxtCDecimais.Text = Valor
                chkEnviar.Checked = Enviar
                VSelecao = Numero
            Else
                TxtCodigo.Text = ""
                TxtDescricao.Text = ""
                TxtCDecimais.Text = ""
                chkEnviar.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' A click on the delete icon column (Column1) asks, in PnlMsg, whether to delete the row;
    ''' BtnSim_Click then deletes the unit whose code CellEnter put in TxtCodigo.
    ''' </summary>
    Private Sub DGVUnidades_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVUnidades.CellClick
        If e.RowIndex >= 0 And DGVUnidades.Columns(e.ColumnIndex).Name = "Column1" Then
            Dim Codigo As String = DGVUnidades.CurrentRow.Cells("Numero").Value.ToString
            Dim Nome As String = DGVUnidades.CurrentRow.Cells("Descricao").Value.ToString
            PnlMsg.Visible = True
            lblSuperior.Text = ClsIdioma.Traducoes("Eliminar Unidade") + "?"
            lblMsg.Text = (ClsIdioma.Traducoes("Deseja Eliminar a Unidade ") + "( " + Codigo + " - " + Nome + " ) ?")
            BtnCancelar.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " + ClsIdioma.Traducoes("Eliminar").ToUpper
        End If
    End Sub

    Private Sub DGVUnidades_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVUnidades.CellMouseMove
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub DGVUnidades_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVUnidades.KeyDown
        ' Tab and Delete are marked handled so the grid does not act on them.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub Panel2_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover, Panel3.MouseHover, Panel4.MouseHover, Panel5.MouseHover, Panel6.MouseHover, Panel7.MouseHover, Panel8.MouseHover, Panel9.MouseHover, Panel11.MouseHover, PnlDireito.MouseHover, PnlEsqPrincipal.MouseHover, PnlEsquerdo.MouseHover, PnlSuperiorBlack.MouseHover, PnlSuperiorFamilia.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    ''' <summary>
    ''' The form closes and the organisation chart takes its place, as in FrmDepartamentosV2.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        Close()
        Dim subMenu As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
        subMenu.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(subMenu)
        subMenu.Show()
        FrmPrincipalV2.PnlGlobal.Select()
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnLojas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUtilizadores)
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click, PictureBox4.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    ''' <summary>
    ''' New-unit mode, as FrmDepartamentosV2.LblNovo_Click: red header, save shown, white empty
    ''' boxes with the next free code, and no grid row selected.
    ''' </summary>
    Private Sub LblNovo_Click(sender As Object, e As EventArgs) Handles LblNovo.Click
        LblUnidadeEsq.Text = ClsIdioma.Traducoes("Nova Unidade")
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorFundo_Vermelho(LblUnidadeEsq)
        PBGravarBranco.Visible = False
        PBGravarVermelho.Visible = True
        ClsCores.CorTextos_Branco(LblNovo)
        LblNovo.BackColor = Color.FromArgb(213, 37, 36)

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        PBAllEmpresas.Visible = True

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(TxtCDecimais)
        TxtDescricao.Text = ""
        TxtCDecimais.Text = ""
        TxtCodigo.Text = MAXUnidades() + 1
        TxtDescricao.Select()
        TxtDescricao.Focus()

        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSCDecimais.Visible = False
        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSCDecimais2.Visible = True

        DGVUnidades.ClearSelection()
        BCancelar = False
    End Sub

    Private Sub PBGravarBranco_Click(sender As Object, e As EventArgs) Handles PBGravarBranco.Click
        LblNovo_Click(LblNovo, Nothing)
    End Sub

    Private Sub PBGrava_Click(sender As Object, e As EventArgs) Handles PBGrava.Click, RSGravar.Click
        LblGravar_Click(LblGravar, Nothing)
    End Sub

    ''' <summary>
    ''' Cancelling the edit reloads the current row; BCancelar is set first so CellEnter asks
    ''' before discarding.
    ''' </summary>
    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click, PBCancela.Click, RSCancelar.Click
        BCancelar = True
        DGVUnidades_CellEnter(DGVUnidades, Nothing)
    End Sub

    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs) Handles LblCancelar.MouseHover, PBCancelar.MouseHover, PictureBox4.MouseHover, RSCancelarVer.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs) Handles LblCancelar.MouseLeave, PBCancelar.MouseLeave, PictureBox4.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblEnviar_MouseHover(sender As Object, e As EventArgs) Handles LblEnviar.MouseHover, PBEnviar.MouseHover, PictureBox9.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblEnviar_MouseLeave(sender As Object, e As EventArgs) Handles LblEnviar.MouseLeave, PBEnviar.MouseLeave, PictureBox9.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub LblReceber_MouseHover(sender As Object, e As EventArgs) Handles LblReceber.MouseHover, PBReceber.MouseHover, PictureBox8.MouseHover
        ClsCores.CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub LblReceber_MouseLeave(sender As Object, e As EventArgs) Handles LblReceber.MouseLeave, PBReceber.MouseLeave, PictureBox8.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub TxtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodigo.KeyDown, TxtDescricao.KeyDown, TxtCDecimais.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    Private Sub TxtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodigo.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        KeyAscii = SoNumeros(KeyAscii)
        If KeyAscii = 0 Or KeyAscii = 32 Then
            e.Handled = True
        End If
        VerificaAlteracoes(DirectCast(sender, Control))
    End Sub

    Private Sub TxtDescricao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescricao.KeyPress
        VerificaAlteracoes(DirectCast(sender, Control))
    End Sub

    Private Sub TxtCDecimais_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCDecimais.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        KeyAscii = SoNumeros(KeyAscii)
        If KeyAscii = 0 Or KeyAscii = 32 Then
            e.Handled = True
        End If
        VerificaAlteracoes(DirectCast(sender, Control))
    End Sub

    ''' <summary>
    ''' A box the user has changed switches the editor into edit mode. Text set from code clears
    ''' Modified, which also raises this event, so only a box left modified counts.
    ''' </summary>
    Private Sub ValueChanged(sender As Object, e As EventArgs) Handles TxtCodigo.ModifiedChanged, TxtDescricao.ModifiedChanged, TxtCDecimais.ModifiedChanged
        If DirectCast(sender, TextBox).Modified Then VerificaAlteracoes(DirectCast(sender, Control))
    End Sub

    ''' <summary>
    ''' Switches the form into edit mode, as FrmDepartamentosV2.VerificaAlteracoes does. A new
    ''' record keeps its header; unsaved edits set BCancelar so CellEnter asks before discarding.
    ''' </summary>
    Private Sub VerificaAlteracoes(ctl As Control)
        If LblUnidadeEsq.Text <> ClsIdioma.Traducoes("Nova Unidade") Then
            LblUnidadeEsq.Text = ClsIdioma.Traducoes("Editar")
        End If
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
        ClsCores.CorFundo_Vermelho(LblUnidadeEsq)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        PBAllEmpresas.Visible = True
        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(TxtCDecimais)
        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSCDecimais.Visible = False
        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSCDecimais2.Visible = True
        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True
        PictureBox1.Visible = True
        ClsCores.CorTextos_Preto(LblCancela)
        BCancelar = (LblUnidadeEsq.Text = ClsIdioma.Traducoes("Editar"))
    End Sub

    Private Sub TxtProcurarUnidades_Enter(sender As Object, e As EventArgs) Handles TxtProcurarUnidades.Enter
        If TxtProcurarUnidades.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurarUnidades.Text = ""
        End If
    End Sub

    Private Sub TxtProcurarUnidades_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarUnidades.TextChanged
        FilterData(TxtProcurarUnidades.Text)
    End Sub

    ''' <summary>
    ''' Rebinds the grid to the units whose code or description holds the search text, or to all
    ''' of the company's units when the box is empty or shows the placeholder.
    ''' </summary>
    Public Sub FilterData(ByVal ValoraProcurar As String)
        Dim Sql As String
        If TxtProcurarUnidades.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarUnidades.Text.Length > 0 Then
            Sql = "SELECT NUMERO, DESCRICAO FROM UNIDADES WITH (NOLOCK) WHERE (DESCRICAO LIKE '%' + @Procurar + '%' OR NUMERO LIKE '%' + @Procurar + '%') AND CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"
            PBApagarPesquisa.Visible = True
        Else
            Sql = "SELECT NUMERO, DESCRICAO FROM UNIDADES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"
            PBApagarPesquisa.Visible = False
        End If

        Dim Ligacao As New SqlClient.SqlConnection(StrQueryLig)
        Dim Cmd As New SqlClient.SqlCommand(Sql, Ligacao)
        Cmd.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim Adaptador As New SqlClient.SqlDataAdapter(Cmd)
        Dim Tabela As New DataTable
        Adaptador.Fill(Tabela)
        Ligacao.Dispose()

        DGVUnidades.DataSource = Tabela
        DGVUnidades.ReadOnly = True
        DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        For i As Integer = 0 To DGVUnidades.Rows.Count - 1
            DGVUnidades.Rows(i).Height = 30
        Next
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        TxtProcurarUnidades.Text = ClsIdioma.Traducoes("Pesquisar")
        FilterData(TxtProcurarUnidades.Text)
        DGVUnidades.Focus()
    End Sub

#End Region

End Class
