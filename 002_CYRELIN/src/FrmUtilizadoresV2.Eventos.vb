Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' The program's users (OPERADORES: the names the login lists and checks), modelled on the
''' profiles screen FrmConfPerfis: the list on the left, the editor on the right, NOVO, GRAVAR,
''' CANCELAR, the row's delete icon with the PnlMsg confirmation and VOLTAR.
''' </summary>
Partial Public Class FrmUtilizadoresV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The languages CmbIdiomas offers, in its order, as OPERADORES.IDIOMA holds them: the codes
    ''' the login turns into My.Settings.Linguagem.
    ''' </summary>
    Private ReadOnly Idiomas As String() = {"pt_PT", "es_ES", "fr_FR", "en_GB", "de_DE"}

    ''' <summary>
    ''' The photo of the user in the editor, as OPERADORES.IMAGEM keeps it. No photo is an empty
    ''' one, as the seeded ADMIN's: the login reads IMAGEM as bytes and shows no photo for none.
    ''' </summary>
    Private Foto As Byte() = {}

    ''' <summary>
    ''' The code of the user loaded in the editor; "" after NOVO. ValorForm keeps the user whose
    ''' delete is being confirmed, as VValor does in FrmConfPerfis.
    ''' </summary>
    Private CodigoAtual As String = ""

    Private Sub FrmUtilizadoresV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FrmPrincipal.Close()
        Idioma = My.Settings.Linguagem

        LblNome.Text = Traducoes("Configurações").ToUpper
        LblCancelar.Text = Traducoes("Voltar").ToUpper
        LblGeral.Text = Traducoes("Perfis")
        LblConfig0.Text = Traducoes("Utilizadores")
        LblConfig1.Text = Traducoes("Preços")
        LblConfig2.Text = Traducoes("Favoritos")
        LblConfig3.Text = Traducoes("Tarefas")
        LblConfig4.Text = Traducoes("Backup e Restauro")
        LblConfig5.Text = Traducoes("Base de Dados")
        ' The current section and the title in red, as in the other settings screens.
        CorTextos_Vermelho(LblConfig0)
        CorTextos_Vermelho(LblNome)

        LblTexto.Text = Traducoes("Lista de Utilizadores")
        LblIndicacao.Text = Traducoes("Selecione o utilizador para poder editar")
        LblIndicaCampos.Text = Traducoes("Preencha os campos que se seguem para editar o utilizador")
        LblCNome.Text = Traducoes("Nome")
        LblCAdmin.Text = Traducoes("Administrador")
        LblCAtivo.Text = Traducoes("Ativo")
        LblNomeUser.Text = Traducoes("Nome")
        LblPassword.Text = Traducoes("Password")
        LblIdioma.Text = Traducoes("Idioma")
        LblPerfil.Text = Traducoes("Perfil")
        LblImagem.Text = Traducoes("Editar foto de perfil")
        LblEscolherFoto.Text = Traducoes("Escolher Foto").ToUpper
        LblNovo.Text = Traducoes("Novo").ToUpper
        LblGravar.Text = Traducoes("Gravar").ToUpper
        LblCancela.Text = Traducoes("Cancelar").ToUpper
        LblUserEsq.Text = Traducoes("Utilizadores")
        TxtProcurarUtilizadores.Text = Traducoes("Pesquisar")

        CmbIdiomas.Items.AddRange({Traducoes("Português"), Traducoes("Espanhol"), Traducoes("Francês"), Traducoes("Inglês"), Traducoes("Alemão")})
        ' Operators belong to no company and take a profile by its name (GetPermissoes), so every
        ' profile name is offered once.
        Dim CneClient As New SqlConnection(StrQueryLig)
        CneClient.Open()
        Dim Cmd1 As New SqlCommand("SELECT DISTINCT NOMEPERFIL FROM PERFIS WITH (NOLOCK) ORDER BY NOMEPERFIL", CneClient)
        Dim Dr1 As SqlDataReader = Cmd1.ExecuteReader
        While Dr1.Read
            CmbPerfis.Items.Add(Dr1("NomePerfil").ToString)
        End While
        CneClient.Close()

        DGVUtilizadores.ColumnHeadersVisible = False
        FilterData(TxtProcurarUtilizadores.Text)
        BCancelar = False

        ' As the units, tax and family screens do with their permissions: a profile without
        ' CriarEditarUtilizadores gets the whole screen disabled.
        If GetPermissoes(My.Settings.NomeLogin, "CriarEditarUtilizadores") = 0 Then
            Enabled = False
        Else
            Enabled = True
        End If
    End Sub

    ' Filter Grid Users
    Private Sub TxtProcurarUtilizadores_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarUtilizadores.TextChanged
        ' The designer's placeholder arrives before the Load, which fills the choices and the list.
        If Not IsHandleCreated Then Exit Sub
        FilterData(TxtProcurarUtilizadores.Text)
    End Sub

    ''' <summary>
    ''' Lists the users whose code holds the search text (every user for the "Pesquisar"
    ''' placeholder or an empty box), with the columns the grid binds.
    ''' </summary>
    Public Sub FilterData(ValoraProcurar As String)
        Dim strSQL As String = "SELECT Imagem, CodOp, TipoOp, ActivoOP, PassOP, Idioma, Perfil FROM OPERADORES WITH (NOLOCK)"
        If TxtProcurarUtilizadores.Text <> Traducoes("Pesquisar") And TxtProcurarUtilizadores.Text.Length > 0 Then
            strSQL = strSQL + " WHERE CODOP LIKE '%' + @Procurar + '%'"
            PBApagarPesquisa.Visible = True
        Else
            PBApagarPesquisa.Visible = False
        End If

        Dim cnnLOGIN As New SqlConnection(StrQueryLig)
        Dim cmmLOGIN As New SqlCommand(strSQL + " ORDER BY CODOP", cnnLOGIN)
        cmmLOGIN.Parameters.Add("@Procurar", SqlDbType.NVarChar).Value = If(ValoraProcurar, "")
        Dim adp As New SqlDataAdapter(cmmLOGIN)
        Dim ds As New DataTable
        adp.Fill(ds)
        cnnLOGIN.Dispose()

        DGVUtilizadores.DataSource = ds
        DGVUtilizadores.ReadOnly = True
        DGVUtilizadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVUtilizadores.AllowUserToResizeRows = False
        For i As Integer = 0 To (DGVUtilizadores.Rows.Count - 1)
            DGVUtilizadores.Rows(i).Height = 30
        Next
        Count = DGVUtilizadores.Rows.Count
        LblContador.Text = Traducoes("Total") + " " + Traducoes("de") + " " & Count & " " + Traducoes("Utilizadores")
    End Sub

    Private Sub TxtProcurarUtilizadores_Enter(sender As Object, e As EventArgs) Handles TxtProcurarUtilizadores.Enter
        If TxtProcurarUtilizadores.Text = Traducoes("Pesquisar") Then
            TxtProcurarUtilizadores.Text = ""
        End If
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        TxtProcurarUtilizadores.Text = Traducoes("Pesquisar")
        DGVUtilizadores.Focus()
    End Sub

    ''' <summary>
    ''' The photo (no photo for an empty IMAGEM), the Administrador (TipoOp) and Ativo (ActivoOP)
    ''' switches, and the white delete icon on the selected row.
    ''' </summary>
    Private Sub DGVUtilizadores_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVUtilizadores.CellFormatting
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Select Case DGVUtilizadores.Columns(e.ColumnIndex).Name
            Case "Imagem"
                Dim Bytes As Byte() = TryCast(e.Value, Byte())
                If Bytes Is Nothing OrElse Bytes.Length = 0 Then
                    e.Value = My.Resources.UserSemFotoBlack
                Else
                    e.Value = Image.FromStream(New MemoryStream(Bytes))
                End If
                e.FormattingApplied = True
            Case "TipoOp", "ActivoOP"
                e.Value = If(Val("" & e.Value) <> 0, My.Resources.switch_on_24x24, My.Resources.switch_off_24x24_Grey)
                e.FormattingApplied = True
            Case "Column1"
                If DGVUtilizadores.Rows(e.RowIndex).Selected Then e.Value = My.Resources.eliminar_12x12_white
        End Select
    End Sub

    ''' <summary>
    ''' Loads the user of the current row into the editor and puts the screen in its view look
    ''' (save and cancel hidden), as DGVPerfis_CellEnter does. It reads CurrentRow, never e, because
    ''' the cancel, save and delete handlers pass Nothing.
    ''' </summary>
    Private Sub DGVUtilizadores_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVUtilizadores.CellEnter
        Try
            If DGVUtilizadores.CurrentRow Is Nothing Then Exit Sub
            ' With unsaved edits, No keeps them and Yes drops them and loads the row.
            If BCancelar = True Then
                If MsgBox(Traducoes("Pretende descartar as alterações realizadas") + "?", vbYesNo + vbInformation, Traducoes("INFORMAÇÃO")) = vbNo Then
                    Exit Sub
                End If
                BCancelar = False
            End If

            Dim CneClient As New SqlConnection(StrQueryLig)
            CneClient.Open()
            Dim Cmd1 As New SqlCommand("SELECT * FROM OPERADORES WITH (NOLOCK) WHERE CODOP = @CodOp", CneClient)
            Cmd1.Parameters.Add("@CodOp", SqlDbType.NVarChar).Value = "" & DGVUtilizadores.CurrentRow.Cells("CodOp").Value
            Dim Dr1 As SqlDataReader = Cmd1.ExecuteReader
            If Dr1.Read() Then
                CodigoAtual = Dr1("CodOp").ToString
                TxtNome.Text = CodigoAtual
                TxtPassword.Text = Dr1("PassOP").ToString
                CmbIdiomas.SelectedIndex = Array.IndexOf(Idiomas, Dr1("Idioma").ToString.Trim)
                CmbPerfis.SelectedIndex = CmbPerfis.Items.IndexOf(Dr1("Perfil").ToString)
                ChkAdmin.Visible = Val("" & Dr1("ActivoOP")) <> 0
                ChkNotAdmin.Visible = Not ChkAdmin.Visible
                LblActivo.Text = If(ChkAdmin.Visible, Traducoes("Ativo"), Traducoes("Desativo"))
                Foto = If(TryCast(Dr1("Imagem"), Byte()), New Byte() {})
                PBFoto.Image = If(Foto.Length > 0, Image.FromStream(New MemoryStream(Foto)), My.Resources.UserSemFotoBlack)
            End If
            CneClient.Close()

            ' Loading the boxes went through ValueChanged, so the view look is set last.
            LblUserEsq.Text = Traducoes("Utilizadores")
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
            BCancelar = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Any change in the editor shows GRAVAR and CANCELAR and marks the edits as unsaved.
    ''' </summary>
    Private Sub VerificaAlteracoes()
        If RSGravar.Visible = False Then
            LblUserEsq.Text = Traducoes("Editar") + " " + Traducoes("Utilizador")
        End If
        CorFundo_Vermelho(LblUserEsq)
        CorFundo_Vermelho(PnlSuperiorUsers)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True
        CorFundo_Branco(TxtNome)
        RSNome.Visible = False
        RSNome2.Visible = True
        BCancelar = True
    End Sub

    Private Sub ValueChanged(sender As Object, e As EventArgs) Handles TxtNome.ModifiedChanged, TxtPassword.ModifiedChanged, ChkAdmin.Click, ChkNotAdmin.Click,
        CmbIdiomas.SelectionChangeCommitted, CmbPerfis.SelectionChangeCommitted
        VerificaAlteracoes()
    End Sub

    ''' <summary>
    ''' ChkAdmin and ChkNotAdmin are the Ativo switch, as in FrmConfPerfis: only one is visible,
    ''' and the visible one is what the save reads (ACTIVOOP; the login lists only active users).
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

    Private Sub PBMostrarIdiomas_Click(sender As Object, e As EventArgs) Handles PBMostrarIdiomas.Click
        CmbIdiomas.DroppedDown = True
    End Sub

    Private Sub PBMostrarPerfis_Click(sender As Object, e As EventArgs) Handles PBMostrarPerfis.Click
        CmbPerfis.DroppedDown = True
    End Sub

    ''' <summary>
    ''' New-user mode: empty editor, active, no photo, save shown. The save then inserts.
    ''' </summary>
    Private Sub LblNovo_Click(sender As Object, e As EventArgs) Handles LblNovo.Click, PBGravarBranco.Click
        ChkNotAdmin_Click(ChkNotAdmin, Nothing)
        CodigoAtual = ""
        TxtNome.Text = ""
        TxtPassword.Text = ""
        CmbIdiomas.SelectedIndex = -1
        CmbPerfis.SelectedIndex = -1
        Foto = New Byte() {}
        PBFoto.Image = My.Resources.UserSemFotoBlack

        VerificaAlteracoes()
        LblUserEsq.Text = Traducoes("Novo") + " " + Traducoes("Utilizador")
        PBGravarBranco.Visible = False
        PBGravarVermelho.Visible = True
        CorTextos_Branco(LblNovo)
        LblNovo.BackColor = Color.FromArgb(213, 37, 36)
        TxtNome.Select()
        TxtNome.Focus()

        DGVUtilizadores.ClearSelection()
        BCancelar = False
    End Sub

    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click, PBCancela.Click, RSCancelar.Click
        BCancelar = True
        DGVUtilizadores_CellEnter(DGVUtilizadores, Nothing)
    End Sub

    Private Sub LblEscolherFoto_Click(sender As Object, e As EventArgs) Handles LblEscolherFoto.Click, PB.Click, PBImg.Click
        OpenFileDialogFoto.FileName = ""
        OpenFileDialogFoto.Filter = Traducoes("Imagens") + "|*.png;*.jpg;*.jpeg;*.bmp;*.gif"
        OpenFileDialogFoto.ShowDialog()
    End Sub

    ''' <summary>
    ''' The chosen picture, made the 100 x 100 px Lbl100x100 asks for, goes into the editor and
    ''' into Foto as a PNG.
    ''' </summary>
    Private Sub OpenFileDialogFoto_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialogFoto.FileOk
        Try
            Dim Foto100 As Bitmap
            Using Original As Image = Image.FromFile(OpenFileDialogFoto.FileName)
                Foto100 = New Bitmap(Original, 100, 100)
            End Using
            Using Ms As New MemoryStream
                Foto100.Save(Ms, Imaging.ImageFormat.Png)
                Foto = Ms.ToArray
            End Using
            PBFoto.Image = Foto100
            VerificaAlteracoes()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the user. As a profile in FrmConfPerfis, the name tells which: a name not in
    ''' OPERADORES is inserted, the name of the user loaded is updated, and another user's name is
    ''' refused, so a new user can't overwrite one that exists.
    ''' </summary>
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click, PBGrava.Click, RSGravar.Click
        Dim Nome As String = Trim(TxtNome.Text)
        If Nome = "" Then
            TxtNome.Focus()
            Exit Sub
        End If
        Try
            Dim CneClient As New SqlConnection(StrQueryLig)
            CneClient.Open()
            Dim Cmd1 As New SqlCommand("SELECT COUNT(*) FROM OPERADORES WITH (NOLOCK) WHERE CODOP = @CodOp", CneClient)
            Cmd1.Parameters.Add("@CodOp", SqlDbType.NVarChar).Value = Nome
            Dim Existe As Boolean = CInt(Cmd1.ExecuteScalar) > 0
            If Existe And Not String.Equals(Nome, CodigoAtual, StringComparison.OrdinalIgnoreCase) Then
                CneClient.Close()
                MsgBox(Traducoes("O Utilizador indicado já existe") + "!" + vbNewLine + Traducoes("Altere o mesmo para um não existente") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
                TxtNome.Focus()
                Exit Sub
            End If

            Dim Sqlcmd As New SqlCommand("", CneClient)
            If Existe Then
                Sqlcmd.CommandText = "UPDATE OPERADORES SET PassOP = @PassOP, ActivoOP = @ActivoOP, Imagem = @Imagem, Idioma = @Idioma, Perfil = @Perfil WHERE CODOP = @CodOp"
            Else
                ' TipoOp 0: only the seeded ADMIN is the program's administrator (255).
                Sqlcmd.CommandText = "INSERT INTO OPERADORES (CodOp, TipoOp, PassOP, ActivoOP, Imagem, Idioma, Perfil) VALUES (@CodOp, 0, @PassOP, @ActivoOP, @Imagem, @Idioma, @Perfil)"
            End If
            Sqlcmd.Parameters.Add("@CodOp", SqlDbType.NVarChar).Value = Nome
            Sqlcmd.Parameters.Add("@PassOP", SqlDbType.NVarChar).Value = TxtPassword.Text
            Sqlcmd.Parameters.Add("@ActivoOP", SqlDbType.TinyInt).Value = If(ChkAdmin.Visible, 1, 0)
            Sqlcmd.Parameters.Add("@Imagem", SqlDbType.Image).Value = Foto
            Sqlcmd.Parameters.Add("@Idioma", SqlDbType.NVarChar).Value = If(CmbIdiomas.SelectedIndex >= 0, Idiomas(CmbIdiomas.SelectedIndex), "")
            Sqlcmd.Parameters.Add("@Perfil", SqlDbType.NVarChar).Value = "" & CmbPerfis.SelectedItem
            Sqlcmd.ExecuteNonQuery()
            CneClient.Close()
            ' A user saved without a photo gets the no-photo picture, as the login gives its users.
            UpdateNullImage()

            ' The list is read again and the saved user shown in the editor.
            BCancelar = False
            FilterData(TxtProcurarUtilizadores.Text)
            For Each Linha As DataGridViewRow In DGVUtilizadores.Rows
                If String.Equals("" & Linha.Cells("CodOp").Value, Nome, StringComparison.OrdinalIgnoreCase) Then DGVUtilizadores.CurrentCell = Linha.Cells("CodOp")
            Next
            DGVUtilizadores_CellEnter(DGVUtilizadores, Nothing)

            If Existe Then
                MsgBox(Traducoes("Utilizador alterado com sucesso") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
            Else
                MsgBox(Traducoes("Utilizador inserido com sucesso") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ' Delete User
    Private Sub DGVUtilizadores_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVUtilizadores.CellClick
        ' Column1, the delete icon, found by name; CellClick, as in FrmTaxasV2, takes a click anywhere in its cell.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso DGVUtilizadores.Columns(e.ColumnIndex).Name = "Column1" Then
            Dim Valor As String = "" & DGVUtilizadores.Rows(e.RowIndex).Cells("CodOp").Value
            ' The initial administrator, which FrmEliminarTUtilizadores keeps too, is refused
            ' before the confirmation panel is shown.
            If Valor = "ADMIN" Then
                MsgBox(Traducoes("Não pode eliminar este Utilizador") + "!", vbInformation, Traducoes("INFORMAÇÃO"))
                Exit Sub
            End If
            ValorForm = Valor

            ' Nothing is deleted here: BtnSim_Click deletes, BtnCancelar and PBClose hide the panel.
            PnlMsg.Visible = True
            PnlMsg.BringToFront()
            lblSuperior.Text = Traducoes("Eliminar Utilizador") + "?"
            lblMsg.Text = Traducoes("Deseja eliminar o Utilizador ") + "( " + Valor + " ) ?"
            BtnCancelar.Text = "       " + Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " + Traducoes("Eliminar").ToUpper
        End If
    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click, BtnCancelar.Click
        PnlMsg.Visible = False
    End Sub

    ' Confirm deleting User
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        Dim CneClient As New SqlConnection(StrQueryLig)
        Dim Sqlcmd As New SqlCommand("DELETE FROM OPERADORES WHERE CODOP = @CodOp", CneClient)
        Sqlcmd.Parameters.Add("@CodOp", SqlDbType.NVarChar).Value = ValorForm
        CneClient.Open()
        Sqlcmd.ExecuteNonQuery()
        CneClient.Close()

        PnlMsg.Visible = False
        BCancelar = False
        FilterData(TxtProcurarUtilizadores.Text)
        DGVUtilizadores_CellEnter(DGVUtilizadores, Nothing)
    End Sub

    ' Delete every user but ADMIN
    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click
        FrmEliminarTUtilizadores.ShowDialog()
    End Sub

    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click, PictureBox4.Click
        PBCancelar_Click(PBCancelar, Nothing)
    End Sub

    ''' <summary>
    ''' VOLTAR leaves the settings as FrmConfBackupRestore's does: this screen closes, the org chart
    ''' is docked in PnlGlobal and the main menu gets its unselected look, home active.
    ''' </summary>
    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        Close()
        Dim FrmFilho As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
        FrmFilho.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
        FrmFilho.Show()
        FrmPrincipalV2.PnlGlobal.Select()

        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        For Each Botao As Button In {FrmPrincipalV2.BtnArtigos, FrmPrincipalV2.BtnFamilias, FrmPrincipalV2.BtnLojas, FrmPrincipalV2.BtnUnidades, FrmPrincipalV2.BtnTaxas, FrmPrincipalV2.BtnUtilizadores}
            CorFundo_CinzaMenuLateral(Botao)
            CorTextos_Branco(Botao)
        Next
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        CorFundo_Vermelho(FrmPrincipalV2.PBHome)
        FrmPrincipalV2.PBConfig.Image = My.Resources.Config_dark
        CorFundo_Cinza(FrmPrincipalV2.PBConfig)
    End Sub

    ''' <summary>
    ''' The other settings sections (Perfis, Backup e Restauro) replace this screen in PnlGlobal,
    ''' as the settings screens' own entries do.
    ''' </summary>
    Private Sub AbrirConfiguracao(Ecra As Form)
        FrmPrincipal.Close()
        CEmpresas()
        For Each Nome As String In FrmPrincipalV2.PnlGlobal.Controls.Cast(Of Control).Select(Function(c) c.Name).ToList()
            If FrmPrincipalV2.PnlGlobal.Controls.Find(Nome, True).Length > 0 Then FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Nome)
        Next
        Ecra.TopLevel = False
        Ecra.AutoSize = True
        Ecra.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(Ecra)
        Ecra.Show()
    End Sub

    Private Sub LblGeral_Click(sender As Object, e As EventArgs) Handles LblGeral.Click
        AbrirConfiguracao(New FrmConfPerfis)
    End Sub

    Private Sub LblConfig4_Click(sender As Object, e As EventArgs) Handles LblConfig4.Click
        AbrirConfiguracao(New FrmConfBackupRestore)
    End Sub
End Class
