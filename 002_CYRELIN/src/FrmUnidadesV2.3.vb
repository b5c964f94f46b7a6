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

            '**********************************************************************************************************
            'Prencher DataGridView Unidades
            '**********************************************************************************************************
            Dim contador As Integer
            ' Taken before the reload, the old row count is the index the new unit gets once the
            ' list is refilled, provided its code sorts last. With 5 units at indexes 0 to 4, the
            ' new one lands at index 5. A code that sorts earlier gets a different row selected
            ' below.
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
            SDAUnidades.Fill(DSUnidades, SQLTabela)
            DTUnidades = DSUnidades.Tables(SQLTabela)
            SqlConUnidades.Close()
            SqlConUnidades.Dispose()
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
            ' The unit is read back from the table because the grid only carries NUMERO and
            ' DESCRICAO, and CasasDecimais is needed to refill its box.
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
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand("UPDATE " & SQLTabela & " SET CodEmpresa = @CodEmpresa, Numero = @Numero, Descricao = @Descricao, CasasDecimais = @CasasDecimais, Enviar = @Enviar, Selected = @Selected WHERE Numero = @NumeroAtual", Sql)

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
            SDAUnidades.Fill(DSUnidades, SQLTabela)
            DTUnidades = DSUnidades.Tables(SQLTabela)
            SqlConUnidades.Close()
            SqlConUnidades.Dispose()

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
            Dim DS As DataSet
            Dim SDA As SqlClient.SqlDataAdapter
            Dim SCB As SqlClient.SqlCommandBuilder
            Dim Sqlcom As SqlClient.SqlCommand
            Dim Str As String = StrQueryLig
            Dim SqlStr As String = "SELECT NUMERO, DESCRICAO FROM " & SQLTabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO AS INT)"
            Dim SqlCon = New SqlClient.SqlConnection(Str)
            Dim DT As DataTable

            SqlCon.Open()
            Sqlcom = New SqlClient.SqlCommand(SqlStr, SqlCon)
            Sqlcom.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            SDA = New SqlClient.SqlDataAdapter(Sqlcom)
            SCB = New SqlClient.SqlCommandBuilder(SDA)
            DS = New DataSet
            SDA.Fill(DS, SQLTabela)

            DT = DS.Tables(SQLTabela)
            SqlCon.Close()
            SqlCon.Dispose()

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

End Class
