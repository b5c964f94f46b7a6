Imports System.Data.SqlClient

Partial Public Class FrmConfPerfis
    Inherits Form

    ' Click to save data
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click
        ' Saves the profile. It inserts when the name is new for the current company and updates
        ' otherwise. Only the constant table name is concatenated into the SQL, and every typed or
        ' checked value goes in as a parameter. After a write, the whole content of PnlGlobal is
        ' rebuilt with a new instance of this form.
        Dim TableSql As String = "PERFIS"
        Dim CneClient As New SqlConnection(StrQueryLig)
        CneClient.Open()
        ' The lookup filters by both name and company code, so the same name under another company
        ' counts as new.
        Dim Cmd1 As New SqlCommand("SELECT * FROM " + TableSql + " WITH(NOLOCK) WHERE NOMEPERFIL = @NomePerfil AND CODEMPRESA = @CodEmpresa", CneClient)
        Cmd1.Parameters.Add("@NomePerfil", SqlDbType.VarChar).Value = TxtNome.Text
        Cmd1.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
        Dim Dr1 As SqlDataReader = Cmd1.ExecuteReader
        ' No row for this name in the current company leads to an insert; an existing row leads to
        ' an update.
        If Dr1.HasRows = False Then
            ' The connection is closed before the write command is built and opened again just
            ' before ExecuteNonQuery.
            CneClient.Close()
            Dim Sqlcmd As New SqlCommand("INSERT INTO " + TableSql + "(CodEmpresa,NomePerfil,Ativo,SelectAll,CriarEditarPerfis,CriarEditarUtilizadores,AlterarPrecos,AlterarArtigos,AlterarTaxas,AlterarUnidades,AlterarFamilias,EnviarDados,ReceberDados,ImportarDocumentos,ImportarTabelas,AlterarBaseDados,VerPrecosCusto,Admin) Values (@CodEmpresa,@NomePerfil,@Ativo,@SelectAll,@CriarEditarPerfis,@CriarEditarUtilizadores,@AlterarPrecos,@AlterarArtigos,@AlterarTaxas,@AlterarUnidades,@AlterarFamilias,@EnviarDados,@ReceberDados,@ImportarDocumentos,@ImportarTabelas,@AlterarBaseDados,@VerPrecosCusto,@Admin)", CneClient)
            Sqlcmd.Parameters.Add("CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            ' A blank name stops the save without a message, with focus on the name box, and
            ' nothing is written.
            If TxtNome.Text <> "" Then
                ' A True from ReturnPerfil stops the insert with a message. The connection was
                ' already closed above, so nothing is left open.
                If ReturnPerfil("PERFIS", TxtNome.Text) = True Then
                    MsgBox(Traducoes("O Perfil indicado já existe") + "!" + vbNewLine + Traducoes("Altere o mesmo para um não existente") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
                    TxtNome.Focus()
                    Exit Sub
                End If
                Sqlcmd.Parameters.Add("NomePerfil", SqlDbType.VarChar).Value = Trim(TxtNome.Text)
            Else
                TxtNome.Focus()
                Exit Sub
            End If
            Dim Activo As Integer
            ' The active state comes from which of the ChkAdmin/ChkNotAdmin pair is visible, not
            ' from a Checked value. Their click handlers swap visibility, so a visible ChkAdmin
            ' means Ativo = 1.
            If ChkAdmin.Visible = True Then
                Activo = 1
            Else
                Activo = 0
            End If
            Sqlcmd.Parameters.Add("Ativo", SqlDbType.Int).Value = Activo
            Dim SelectAll As Integer
            If ChkTodas.Checked = True Then
                SelectAll = 1
            Else
                SelectAll = 0
            End If
            Sqlcmd.Parameters.Add("SelectAll", SqlDbType.Int).Value = SelectAll
            Dim CriarEditarPerfis As Integer
            If ChkCriarEditarPerfis.Checked = True Then
                CriarEditarPerfis = 1
            Else
                CriarEditarPerfis = 0
            End If
            Sqlcmd.Parameters.Add("CriarEditarPerfis", SqlDbType.Int).Value = CriarEditarPerfis
            Dim CriarEditarUtils As Integer
            If ChkCriarEditarUsers.Checked = True Then
                CriarEditarUtils = 1
            Else
                CriarEditarUtils = 0
            End If
            Sqlcmd.Parameters.Add("CriarEditarUtilizadores", SqlDbType.Int).Value = CriarEditarUtils
            Dim AlterarPrecos As Integer
            If ChkAlterarPrecos.Checked = True Then
                AlterarPrecos = 1
            Else
                AlterarPrecos = 0
            End If
            Sqlcmd.Parameters.Add("AlterarPrecos", SqlDbType.Int).Value = AlterarPrecos
            Dim AlterarArtigos As Integer
            If ChkAlterarArtigos.Checked = True Then
                AlterarArtigos = 1
            Else
                AlterarArtigos = 0
            End If
            Sqlcmd.Parameters.Add("AlterarArtigos", SqlDbType.Int).Value = AlterarArtigos
            Dim AlterarTaxas As Integer
            If ChkAlterarTaxas.Checked = True Then
                AlterarTaxas = 1
            Else
                AlterarTaxas = 0
            End If
            Sqlcmd.Parameters.Add("AlterarTaxas", SqlDbType.Int).Value = AlterarTaxas
            Dim AlterarUnidades As Integer
            If ChkAlterarUnidades.Checked = True Then
                AlterarUnidades = 1
            Else
                AlterarUnidades = 0
            End If
            Sqlcmd.Parameters.Add("AlterarUnidades", SqlDbType.Int).Value = AlterarUnidades
            Dim AlterarFamilias As Integer
            If ChkAlterarFamilias.Checked = True Then
                AlterarFamilias = 1
            Else
                AlterarFamilias = 0
            End If
            Sqlcmd.Parameters.Add("AlterarFamilias", SqlDbType.Int).Value = AlterarFamilias
            Dim EnviarDados As Integer
            If ChkEnviarDados.Checked = True Then
                EnviarDados = 1
            Else
                EnviarDados = 0
            End If
            Sqlcmd.Parameters.Add("EnviarDados", SqlDbType.Int).Value = EnviarDados
            Dim ReceberDados As Integer
            If ChkReceberDados.Checked = True Then
                ReceberDados = 1
            Else
                ReceberDados = 0
            End If
            Sqlcmd.Parameters.Add("ReceberDados", SqlDbType.Int).Value = ReceberDados
            Dim ImportarDocumentos As Integer
            If ChkImportarDocs.Checked = True Then
                ImportarDocumentos = 1
            Else
                ImportarDocumentos = 0
            End If
            Sqlcmd.Parameters.Add("ImportarDocumentos", SqlDbType.Int).Value = ImportarDocumentos
            Dim ImportarTabelas As Integer
            If ChkImportarTabelas.Checked = True Then
                ImportarTabelas = 1
            Else
                ImportarTabelas = 0
            End If
            Sqlcmd.Parameters.Add("ImportarTabelas", SqlDbType.Int).Value = ImportarTabelas
            Dim AlterarBaseDados As Integer
            If ChkAlterarBD.Checked = True Then
                AlterarBaseDados = 1
            Else
                AlterarBaseDados = 0
            End If
            Sqlcmd.Parameters.Add("AlterarBaseDados", SqlDbType.Int).Value = AlterarBaseDados
            Dim VerPrecosCusto As Integer
            If ChkVerPrecosCusto.Checked = True Then
                VerPrecosCusto = 1
            Else
                VerPrecosCusto = 0
            End If
            Sqlcmd.Parameters.Add("VerPrecosCusto", SqlDbType.Int).Value = VerPrecosCusto
            ' Admin is 1 only when all thirteen rights are 1. ChkTodas is stored separately as
            ' SelectAll and does not count. With every right checked except VerPrecosCusto, Admin
            ' is 0.
            If CriarEditarPerfis = 1 And CriarEditarUtils = 1 And AlterarPrecos = 1 And AlterarArtigos = 1 And AlterarTaxas = 1 And AlterarUnidades = 1 And AlterarFamilias = 1 And EnviarDados = 1 And ReceberDados = 1 And ImportarDocumentos = 1 And ImportarTabelas = 1 And AlterarBaseDados = 1 And VerPrecosCusto = 1 Then
                Dim Admin As Integer = 1
                Sqlcmd.Parameters.Add("Admin", SqlDbType.Int).Value = Admin
            Else
                Dim Admin As Integer = 0
                Sqlcmd.Parameters.Add("Admin", SqlDbType.Int).Value = Admin
            End If

            CneClient.Open()
            Sqlcmd.ExecuteNonQuery()
            CneClient.Close()
            CneClient.Dispose()

            ' Collects the name of every control in PnlGlobal, this form included, so the panel
            ' can be emptied and a new FrmConfPerfis loaded with the saved data. arrFiles starts
            ' as one empty entry, and J stays 0 only when the panel has no controls. Each removed
            ' control is disposed except this form, whose handler is still running.
            Dim arrFiles As String() = {""}
            Dim J As Integer = 0
            For Each ctrl In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve arrFiles(J)
                arrFiles(J) = ctrl.name
                J += 1
            Next

            If J > 0 Then
                For a As Integer = LBound(arrFiles) To UBound(arrFiles)
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(arrFiles(a), True).Length > 0 Then
                        Dim ctlRem As Control = FrmPrincipalV2.PnlGlobal.Controls(arrFiles(a))
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(arrFiles(a))
                        If TypeOf ctlRem Is Form AndAlso ctlRem IsNot Me Then ctlRem.Dispose()
                    End If
                Next
            End If

            ' Both results of FormIsOpen lead to the same steps: a new non-top-level
            ' FrmConfPerfis, docked to fill PnlGlobal.
            If FormIsOpen(System.Windows.Forms.Application.OpenForms, GetType(FrmConfPerfis)) = True Then
                Dim FrmObj As New FrmConfPerfis With {
                .TopLevel = False,
                .AutoSize = True
            }
                FrmObj.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmObj)
                FrmObj.Show()
            Else
                Dim FrmObj As New FrmConfPerfis With {
                .TopLevel = False,
                .AutoSize = True
            }
                FrmObj.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmObj)
                FrmObj.Show()
            End If

            MsgBox(Traducoes("Perfil inserido com sucesso") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
        Else
            ' Editing an existing profile clears the cancel flag before the update is built.
            BCancelar = False
            CneClient.Close()
            Dim Sqlcmd As New SqlCommand("UPDATE " + TableSql + " SET CodEmpresa = @CodEmpresa, NomePerfil = @NomePerfil, Ativo = @Ativo, SelectAll = @SelectAll, CriarEditarPerfis = @CriarEditarPerfis, CriarEditarUtilizadores = @CriarEditarUtilizadores, AlterarPrecos = @AlterarPrecos, AlterarArtigos = @AlterarArtigos, AlterarTaxas = @AlterarTaxas, AlterarUnidades = @AlterarUnidades, AlterarFamilias = @AlterarFamilias, EnviarDados = @EnviarDados, ReceberDados = @ReceberDados, ImportarDocumentos = @ImportarDocumentos, ImportarTabelas = @ImportarTabelas, AlterarBaseDados = @AlterarBaseDados, VerPrecosCusto = @VerPrecosCusto, Admin = @Admin WHERE NOMEPERFIL = @NomeAtual AND CODEMPRESA = @CodEmpresa", CneClient)
            Sqlcmd.Parameters.Add("@NomeAtual", SqlDbType.VarChar).Value = TxtNome.Text
            Sqlcmd.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            ' Same blank-name rule as the insert path: the update is built but never run.
            If TxtNome.Text <> "" Then
                Sqlcmd.Parameters.Add("@NomePerfil", SqlDbType.VarChar).Value = Trim(TxtNome.Text)
            Else
                TxtNome.Focus()
                Exit Sub
            End If
            Dim Activo As Integer
            If ChkAdmin.Visible = True Then
                Activo = 1
            Else
                Activo = 0
            End If
            Sqlcmd.Parameters.Add("@Ativo", SqlDbType.Int).Value = Activo
            Dim SelectAll As Integer
            If ChkTodas.Checked = True Then
                SelectAll = 1
            Else
                SelectAll = 0
            End If
            Sqlcmd.Parameters.Add("@SelectAll", SqlDbType.Int).Value = SelectAll
            Dim CriarEditarPerfis As Integer
            If ChkCriarEditarPerfis.Checked = True Then
                CriarEditarPerfis = 1
            Else
                CriarEditarPerfis = 0
            End If
            Sqlcmd.Parameters.Add("@CriarEditarPerfis", SqlDbType.Int).Value = CriarEditarPerfis
            Dim CriarEditarUtilizadores As Integer
            If ChkCriarEditarUsers.Checked = True Then
                CriarEditarUtilizadores = 1
            Else
                CriarEditarUtilizadores = 0
            End If
            Sqlcmd.Parameters.Add("@CriarEditarUtilizadores", SqlDbType.Int).Value = CriarEditarUtilizadores
            Dim AlterarPrecos As Integer
            If ChkAlterarPrecos.Checked = True Then
                AlterarPrecos = 1
            Else
                AlterarPrecos = 0
            End If
            Sqlcmd.Parameters.Add("@AlterarPrecos", SqlDbType.Int).Value = AlterarPrecos
            Dim AlterarArtigos As Integer
            If ChkAlterarArtigos.Checked = True Then
                AlterarArtigos = 1
            Else
                AlterarArtigos = 0
            End If
            Sqlcmd.Parameters.Add("@AlterarArtigos", SqlDbType.Int).Value = AlterarArtigos
            Dim AlterarTaxas As Integer
            If ChkAlterarTaxas.Checked = True Then
                AlterarTaxas = 1
            Else
                AlterarTaxas = 0
            End If
            Sqlcmd.Parameters.Add("@AlterarTaxas", SqlDbType.Int).Value = AlterarTaxas
            Dim AlterarUnidades As Integer
            If ChkAlterarUnidades.Checked = True Then
                AlterarUnidades = 1
            Else
                AlterarUnidades = 0
            End If
            Sqlcmd.Parameters.Add("@AlterarUnidades", SqlDbType.Int).Value = AlterarUnidades
            Dim AlterarFamilias As Integer
            If ChkAlterarFamilias.Checked = True Then
                AlterarFamilias = 1
            Else
                AlterarFamilias = 0
            End If
            Sqlcmd.Parameters.Add("@AlterarFamilias", SqlDbType.Int).Value = AlterarFamilias
            Dim EnviarDados As Integer
            If ChkEnviarDados.Checked = True Then
                EnviarDados = 1
            Else
                EnviarDados = 0
            End If
            Sqlcmd.Parameters.Add("@EnviarDados", SqlDbType.Int).Value = EnviarDados
            Dim ReceberDados As Integer
            If ChkReceberDados.Checked = True Then
                ReceberDados = 1
            Else
                ReceberDados = 0
            End If
            Sqlcmd.Parameters.Add("@ReceberDados", SqlDbType.Int).Value = ReceberDados
            Dim ImportarDocumentos As Integer
            If ChkImportarDocs.Checked = True Then
                ImportarDocumentos = 1
            Else
                ImportarDocumentos = 0
            End If
            Sqlcmd.Parameters.Add("@ImportarDocumentos", SqlDbType.Int).Value = ImportarDocumentos
            Dim ImportarTabelas As Integer
            If ChkImportarTabelas.Checked = True Then
                ImportarTabelas = 1
            Else
                ImportarTabelas = 0
            End If
            Sqlcmd.Parameters.Add("@ImportarTabelas", SqlDbType.Int).Value = ImportarTabelas
            Dim AlterarBaseDados As Integer
            If ChkAlterarBD.Checked = True Then
                AlterarBaseDados = 1
            Else
                AlterarBaseDados = 0
            End If
            Sqlcmd.Parameters.Add("@AlterarBaseDados", SqlDbType.Int).Value = AlterarBaseDados
            Dim VerPrecosCusto As Integer
            If ChkVerPrecosCusto.Checked = True Then
                VerPrecosCusto = 1
            Else
                VerPrecosCusto = 0
            End If
            Sqlcmd.Parameters.Add("@VerPrecosCusto", SqlDbType.Int).Value = VerPrecosCusto
            ' Same rule as the insert path: Admin is 1 only when all thirteen rights are 1, and
            ' SelectAll plays no part.
            If CriarEditarPerfis = 1 And CriarEditarUtilizadores = 1 And AlterarPrecos = 1 And AlterarArtigos = 1 And AlterarTaxas = 1 And AlterarUnidades = 1 And AlterarFamilias = 1 And EnviarDados = 1 And ReceberDados = 1 And ImportarDocumentos = 1 And ImportarTabelas = 1 And AlterarBaseDados = 1 And VerPrecosCusto = 1 Then
                Dim Admin As Integer = 1
                Sqlcmd.Parameters.Add("@Admin", SqlDbType.Int).Value = Admin
            Else
                Dim Admin As Integer = 0
                Sqlcmd.Parameters.Add("@Admin", SqlDbType.Int).Value = Admin
            End If

            CneClient.Open()
            Sqlcmd.ExecuteNonQuery()
            CneClient.Close()
            CneClient.Dispose()

            Dim arrFiles As String() = {""}
            Dim J As Integer = 0
            For Each ctrl In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve arrFiles(J)
                arrFiles(J) = ctrl.name
                J += 1
            Next

            If J > 0 Then
                For a As Integer = LBound(arrFiles) To UBound(arrFiles)
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(arrFiles(a), True).Length > 0 Then
                        Dim ctlRem As Control = FrmPrincipalV2.PnlGlobal.Controls(arrFiles(a))
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(arrFiles(a))
                        If TypeOf ctlRem Is Form AndAlso ctlRem IsNot Me Then ctlRem.Dispose()
                    End If
                Next
            End If

            If FormIsOpen(System.Windows.Forms.Application.OpenForms, GetType(FrmConfPerfis)) = True Then
                Dim FrmObj As New FrmConfPerfis With {
                .TopLevel = False,
                .AutoSize = True
            }
                FrmObj.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmObj)
                FrmObj.Show()
            Else
                Dim FrmObj As New FrmConfPerfis With {
                .TopLevel = False,
                .AutoSize = True
            }
                FrmObj.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmObj)
                FrmObj.Show()
            End If

            MsgBox(Traducoes("Perfil alterado com sucesso") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
        End If

    End Sub

    ' Delete Perfil
    Private Sub DGVPerfis_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVPerfis.CellContentClick
        ' Column1, the delete icon, is the delete column (found by name; column 0 is NomePerfil).
        ' The name is read from the bound row, not from TxtNome.
        If e.ColumnIndex >= 0 AndAlso DGVPerfis.Columns(e.ColumnIndex).Name = "Column1" Then
            Dim Valor As String = DGVPerfis.CurrentRow.DataBoundItem("NomePerfil").ToString()
            ' VValor keeps the clicked name for BtnSim_Click, which passes it to UpdateUsersPerfil
            ' after the delete.
            VValor = Valor

            ' A True from GetAdminPerfil blocks deletion before the confirmation panel is shown.
            If GetAdminPerfil("PERFIS", Valor) = True Then
                MsgBox(Traducoes("Não pode eliminar este Perfil") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
                Exit Sub
            End If

            ' Nothing is deleted here. BtnSim_Click runs the delete, while BtnCancelar_Click and
            ' PBClose_Click only hide the panel.
            PnlMsg.Visible = True
            lblSuperior.Text = Traducoes("Eliminar Perfil") + "?"
            lblMsg.Text = Traducoes("Deseja eliminar o Perfil ") + "( " + Valor + " ) ?"
            BtnCancelar.Text = "       " + Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " + Traducoes("Eliminar").ToUpper
        End If
    End Sub

    ' Fecha Message Painel
    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        PnlMsg.Visible = False
    End Sub

    ' Cancel deleting Perfil
    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        PnlMsg.Visible = False
    End Sub

    ' Confirm deleting Perfil
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        ' Confirms deletion. If a row matching TxtNome.Text exists for the current company, it is
        ' deleted, the grid is reloaded and VValor is passed to UpdateUsersPerfil. With no
        ' matching row, only the header colours are reset and a message is shown.
        Dim CneClient As New SqlConnection(StrQueryLig)
        CneClient.Open()
        Dim Cmd1 As New SqlCommand("SELECT * FROM PERFIS WITH(NOLOCK) WHERE NOMEPERFIL = @NomePerfil AND CODEMPRESA = @CodEmpresa", CneClient)
        Cmd1.Parameters.Add("@NomePerfil", SqlDbType.VarChar).Value = TxtNome.Text
        Cmd1.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
        Dim Dr1 As SqlDataReader = Cmd1.ExecuteReader
        Dim TableSql As String = "PERFIS"
        If Dr1.HasRows = True Then
            CneClient.Close()
            Dim CneClient1 As New SqlConnection(StrQueryLig)
            Dim Sqlcmd As New SqlCommand("DELETE FROM " + TableSql + " WHERE NOMEPERFIL = @NomePerfil AND CODEMPRESA = @CodEmpresa", CneClient1)
            Sqlcmd.Parameters.Add("@NomePerfil", SqlDbType.VarChar).Value = TxtNome.Text
            Sqlcmd.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            CneClient1.Open()
            Sqlcmd.ExecuteNonQuery()
            CneClient1.Close()

            ' Update data on form
            Dim CSTRlog As String = StrQueryLig
            Dim CSQL As String = "SELECT NOMEPERFIL FROM " + TableSql + " WITH (NOLOCK)WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NOMEPERFIL As NVarchar)"
            Dim cnnLOGIN As SqlConnection
            cnnLOGIN = New SqlConnection(CSTRlog)
            cnnLOGIN.Open()
            Dim cmmLOGIN As New SqlCommand(CSQL, cnnLOGIN)
            cmmLOGIN.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            Dim adp As New SqlDataAdapter(cmmLOGIN)
            Dim cb As New SqlCommandBuilder(adp)
            Dim ds As New DataSet
            adp.Fill(ds, TableSql)
            Dim ObjTabela As DataTable
            ObjTabela = ds.Tables(TableSql)
            cnnLOGIN.Close()
            cnnLOGIN.Dispose()

            DGVPerfis.DataSource = ds.Tables(TableSql)
            DGVPerfis.ReadOnly = True
            'Esta propriedade serve apenas para selecionar a linha toda.
            DGVPerfis.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVPerfis.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVPerfis.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVPerfis.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            UpdateUsersPerfil("OPERADORES", VValor)

            ' Tabs Counter
            Count = DGVPerfis.Rows.Count
            LblContador.Text = Traducoes("Total") + " " + Traducoes("de") + " " & Count & " " + Traducoes("Perfis")

            ' After the reload, the name box follows the current grid row, and an empty grid
            ' leaves it blank.
            If DGVPerfis.RowCount > 0 Then
                TxtNome.Text = DGVPerfis.CurrentRow.Cells("NomePerfil").Value
            Else
                TxtNome.Text = ""
            End If

            For i As Integer = 0 To (DGVPerfis.Rows.Count - 1)
                Dim row As DataGridViewRow = DGVPerfis.Rows(i)
                ' Rebinding DataSource recreates the grid rows, so the 30-pixel height has to be
                ' set again after every load.
                row.Height = 30
            Next
            DGVPerfis.AllowUserToResizeRows = False
        Else
            Dr1.Close()
            CneClient.Close()
            ' With no matching row, the header colours are set back and the panel is closed, while
            ' the grid data stays as it was.
            LblPerfisEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorUsers)
            CorTextos_Branco(LblPerfisEsq)
            CorTextos_CinzaEscuro(LblIndicacao)

            PnlMsg.Visible = False
            DGVPerfis.AllowUserToResizeRows = False
            For i As Integer = 0 To (DGVPerfis.Rows.Count - 1)
                Dim row As DataGridViewRow = DGVPerfis.Rows(i)
                row.Height = 30
            Next
            MsgBox(Traducoes("Não existem registos para eliminar!"), vbInformation, Traducoes("INFORMAÇÃO"))
        End If
        PnlMsg.Visible = False
        ' Putting the placeholder back raises TextChanged, which reloads the grid through
        ' FilterDataP with no name filter.
        TxtProcurarPerfis.Text = Traducoes("Pesquisar")
    End Sub

    Private Sub DGVPerfis_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVPerfis.CellMouseEnter
        If e.ColumnIndex >= 0 AndAlso DGVPerfis.Columns(e.ColumnIndex).Name = "Column1" Then
            Cursor = Cursors.Hand
        Else
            Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' ChkAdmin and ChkNotAdmin work as a two-state toggle. Only one is visible at a time, and the
    ''' visible one is what the save reads.
    ''' </summary>
    Private Sub ChkAdmin_Click(sender As Object, e As EventArgs) Handles ChkAdmin.Click
        ChkNotAdmin.Visible = True
        ChkAdmin.Visible = False
        LblActivo.Text = Traducoes("Desativo")
    End Sub

    Private Sub ChkNotAdmin_Click(sender As Object, e As EventArgs) Handles ChkNotAdmin.Click
        ChkNotAdmin.Visible = False
        ChkAdmin.Visible = True
        LblActivo.Text = Traducoes("Ativo")
    End Sub

    ''' <summary>
    ''' Called from ValueChanged for any edited control, and ctl is not read. It shows the save and
    ''' cancel controls, and retitles the header only while the save controls are still hidden.
    ''' </summary>
    Private Sub VerificaAlteracoes(ctl As Control)
        If RSGravar.Visible = False Then
            LblPerfisEsq.Text = Traducoes("Editar") + " " + Traducoes("Perfil")
        End If
        CorFundo_Vermelho(LblPerfisEsq)
        CorFundo_Vermelho(PnlSuperiorUsers)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        CorFundo_Branco(TxtNome)
        RSNome.Visible = False
        RSNome2.Visible = True

        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True

        PictureBox1.Visible = True
        PBAllEmpresas.Visible = True
        CorTextos_Preto(LblCancela)
        ' BCancelar ends True only if the header still reads the translated "Perfis". When the
        ' retitle above has just run, it is False.
        If LblCancela.Visible = True And LblPerfisEsq.Text = Traducoes("Perfis") Then
            BCancelar = True
        Else
            BCancelar = False
        End If
    End Sub

    Private Sub ValueChanged(sender As Object, e As EventArgs) Handles TxtNome.ModifiedChanged, ChkAdmin.Click, ChkNotAdmin.Click, ChkTodas.CheckedChanged,
        ChkCriarEditarPerfis.CheckedChanged, ChkCriarEditarUsers.CheckedChanged, ChkAlterarPrecos.CheckedChanged, ChkAlterarArtigos.CheckedChanged,
        ChkAlterarTaxas.CheckedChanged, ChkAlterarUnidades.CheckedChanged, ChkAlterarFamilias.CheckedChanged, ChkEnviarDados.CheckedChanged,
        ChkReceberDados.CheckedChanged, ChkImportarDocs.CheckedChanged, ChkImportarTabelas.CheckedChanged, ChkAlterarBD.CheckedChanged,
        ChkVerPrecosCusto.CheckedChanged
        VerificaAlteracoes(CType(sender, Control))
    End Sub

    ''' <summary>
    ''' Loads the profile of the current grid row into the name box, the Ativo switch and the
    ''' permission boxes, then puts the screen back in its view look (save and cancel hidden). It
    ''' reads the row from CurrentRow, never from e, because the cancel handlers pass Nothing.
    ''' </summary>
    Private Sub DGVPerfis_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVPerfis.CellEnter
        Try
            If DGVPerfis.RowCount > 0 Then
                ' With unsaved edits, No keeps them and Yes drops them and loads the row.
                If BCancelar = True Then
                    If MsgBox(Traducoes("Pretende descartar as alterações realizadas") + "?", vbYesNo + vbInformation, Traducoes("INFORMAÇÃO")) = vbNo Then
                        Exit Sub
                    End If
                    BCancelar = False
                End If

                Dim CneClient As New SqlConnection(StrQueryLig)
                CneClient.Open()
                Dim Cmd1 As New SqlCommand("SELECT * FROM PERFIS WITH(NOLOCK) WHERE NOMEPERFIL = @NomePerfil AND CODEMPRESA = @CodEmpresa", CneClient)
                Cmd1.Parameters.Add("@NomePerfil", SqlDbType.VarChar).Value = "" & DGVPerfis.CurrentRow.Cells("NomePerfil").Value
                Cmd1.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
                Dim Dr1 As SqlDataReader = Cmd1.ExecuteReader
                ' A null BIT reads as not ticked.
                Dim Bit = Function(Campo As String) Not IsDBNull(Dr1(Campo)) AndAlso CBool(Dr1(Campo))
                If Dr1.Read() Then
                    TxtNome.Text = Dr1("NomePerfil")
                    ChkAdmin.Visible = Bit("Ativo")
                    ChkNotAdmin.Visible = Not ChkAdmin.Visible
                    LblActivo.Text = If(ChkAdmin.Visible, Traducoes("Ativo"), Traducoes("Desativo"))
                    ' ChkTodas first: unticking it clears every box, which the lines below then set.
                    ChkTodas.Checked = Bit("SelectAll")
                    ChkCriarEditarPerfis.Checked = Bit("CriarEditarPerfis")
                    ChkCriarEditarUsers.Checked = Bit("CriarEditarUtilizadores")
                    ChkAlterarPrecos.Checked = Bit("AlterarPrecos")
                    ChkAlterarArtigos.Checked = Bit("AlterarArtigos")
                    ChkAlterarTaxas.Checked = Bit("AlterarTaxas")
                    ChkAlterarUnidades.Checked = Bit("AlterarUnidades")
                    ChkAlterarFamilias.Checked = Bit("AlterarFamilias")
                    ChkEnviarDados.Checked = Bit("EnviarDados")
                    ChkReceberDados.Checked = Bit("ReceberDados")
                    ChkImportarDocs.Checked = Bit("ImportarDocumentos")
                    ChkImportarTabelas.Checked = Bit("ImportarTabelas")
                    ChkAlterarBD.Checked = Bit("AlterarBaseDados")
                    ChkVerPrecosCusto.Checked = Bit("VerPrecosCusto")
                End If
                CneClient.Close()

                ' Loading the boxes went through ValueChanged, so the view look is set last.
                LblPerfisEsq.Text = Traducoes("Perfis")
                RSGravar.Visible = False
                PBGrava.Visible = False
                LblGravar.Visible = False
                RSCancelar.Visible = False
                PBCancela.Visible = False
                LblCancela.Visible = False
                RSNome.Visible = True
                RSNome2.Visible = False
                TxtNome.BackColor = Color.WhiteSmoke
                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True
                CorTextos_Preto(LblNovo)
                CorFundo_Branco(LblNovo)
                PBDelete.Enabled = True
                BCancelar = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click
        BCancelar = True
        ' The event args are Nothing, so DGVPerfis_CellEnter must not read e on this path.
        DGVPerfis_CellEnter(DGVPerfis, Nothing)
    End Sub

    Private Sub PBCancela_Click(sender As Object, e As EventArgs) Handles PBCancela.Click
        BCancelar = True
        DGVPerfis_CellEnter(DGVPerfis, Nothing)
    End Sub

    Private Sub RSCancelar_Click(sender As Object, e As EventArgs) Handles RSCancelar.Click
        BCancelar = True
        DGVPerfis_CellEnter(DGVPerfis, Nothing)
    End Sub

    Private Sub PBGrava_Click(sender As Object, e As EventArgs) Handles PBGrava.Click
        ' LblGravar_Click uses neither argument, so passing Nothing is enough.
        LblGravar_Click(LblGravar, Nothing)
    End Sub

    Private Sub RSGravar_Click(sender As Object, e As EventArgs) Handles RSGravar.Click
        LblGravar_Click(LblGravar, Nothing)
    End Sub

    ' Filter Grid Ops
    Private Sub TxtProcurarPerfis_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarPerfis.TextChanged
        FilterDataP(TxtProcurarPerfis.Text)
    End Sub

    Public Sub FilterDataP(ValoraProcurar As String)
        Dim strConex As String = StrQueryLig
        Dim strSQL As String
        ' Empty text and the translated "Pesquisar" placeholder both count as no search. A search
        ' for exactly that word lists every profile of the company.
        If TxtProcurarPerfis.Text <> Traducoes("Pesquisar") And TxtProcurarPerfis.Text.Length > 0 Then
            ' The term is only wrapped in %, not escaped, so % and _ typed by the user act as LIKE
            ' wildcards.
            strSQL = "SELECT NOMEPERFIL FROM PERFIS WITH (NOLOCK) WHERE (NOMEPERFIL Like '%' + @Procurar + '%') And CODEMPRESA = @CodEmpresa ORDER BY Cast(NOMEPERFIL As NVarchar)"
            PBApagarPesquisa.Visible = True
        Else
            strSQL = "SELECT NOMEPERFIL FROM PERFIS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NOMEPERFIL As NVarchar)"
            PBApagarPesquisa.Visible = False
        End If

        Dim cnnLOGIN As SqlConnection
        cnnLOGIN = New SqlConnection(strConex)
        Dim cmmLOGIN As New SqlCommand(strSQL, cnnLOGIN)
        ' The parameter is added for both queries, and the unfiltered one ignores it. Nothing
        ' becomes an empty string.
        cmmLOGIN.Parameters.Add("@Procurar", SqlDbType.VarChar).Value = If(ValoraProcurar, "")
        cmmLOGIN.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
        Dim adp As New SqlDataAdapter(cmmLOGIN)
        Dim ds As New DataTable
        ' There is no explicit Open because Fill opens the closed connection for the query and
        ' closes it again.
        adp.Fill(ds)
        cnnLOGIN.Close()
        cnnLOGIN.Dispose()

        DGVPerfis.DataSource = ds
        DGVPerfis.ReadOnly = True
        'Esta propriedade serve apenas para selecionar a linha toda.
        DGVPerfis.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVPerfis.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVPerfis.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVPerfis.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' The rows are new after each rebind, so the height is reapplied here as well.
        For i As Integer = 0 To (DGVPerfis.Rows.Count - 1)
            Dim row As DataGridViewRow = DGVPerfis.Rows(i)
            row.Height = 30
        Next
    End Sub

    ''' <summary>
    ''' Clearing the placeholder on entry raises TextChanged, which reloads the full list.
    ''' </summary>
    Private Sub TxtProcurarPerfis_Enter(sender As Object, e As EventArgs) Handles TxtProcurarPerfis.Enter
        If TxtProcurarPerfis.Text = Traducoes("Pesquisar") Then
            TxtProcurarPerfis.Text = ""
        End If
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        ' Restoring the placeholder reloads the unfiltered list through TextChanged, and focus
        ' then moves to the grid.
        TxtProcurarPerfis.Text = Traducoes("Pesquisar")
        DGVPerfis.Focus()
    End Sub

    ''' <summary>
    ''' Unchecking any single right also clears ChkTodas and hides its mark. The PB image shows the
    ''' checked state.
    ''' </summary>
    Private Sub ChkAlterarUnidades_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAlterarUnidades.CheckedChanged
        If ChkAlterarUnidades.Checked = True Then
            PBChkAlterarUnidades.Visible = True
        Else
            PBChkAlterarUnidades.Visible = False
            PBChkSelectAll.Visible = False
            ' RemoveAll is set before ChkTodas is unchecked, so it is already True if ChkTodas
            ' raises its change event.
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub

    Private Sub PBChkAlterarUnidades_Click(sender As Object, e As EventArgs) Handles PBChkAlterarUnidades.Click
        ' The handler is also called directly, so its unchecking steps run even when the box was
        ' already clear and no change event fires.
        ChkAlterarUnidades.Checked = False
        ChkAlterarUnidades_CheckedChanged(ChkAlterarUnidades, Nothing)
    End Sub

    Private Sub ChkAlterarFamilias_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAlterarFamilias.CheckedChanged
        If ChkAlterarFamilias.Checked = True Then
            PBChkAlterarFamilias.Visible = True
        Else
            PBChkAlterarFamilias.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub

    Private Sub ChkAlterarTaxas_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAlterarTaxas.CheckedChanged
        If ChkAlterarTaxas.Checked = True Then
            PBChkAlterarTaxas.Visible = True
        Else
            PBChkAlterarTaxas.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub

    Private Sub PBChkAlterarFamilias_Click(sender As Object, e As EventArgs) Handles PBChkAlterarFamilias.Click
        ChkAlterarFamilias.Checked = False
        ChkAlterarFamilias_CheckedChanged(ChkAlterarFamilias, Nothing)
    End Sub

    Private Sub PBChkAlterarTaxas_Click(sender As Object, e As EventArgs) Handles PBChkAlterarTaxas.Click
        ChkAlterarTaxas.Checked = False
        ChkAlterarTaxas_CheckedChanged(ChkAlterarTaxas, Nothing)
    End Sub

    Private Sub ChkAlterarArtigos_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAlterarArtigos.CheckedChanged
        If ChkAlterarArtigos.Checked = True Then
            PBChkAlterarArtigos.Visible = True
        Else
            PBChkAlterarArtigos.Visible = False
            PBChkSelectAll.Visible = False
            RemoveAll = True
            ChkTodas.Checked = False
        End If
    End Sub

End Class
