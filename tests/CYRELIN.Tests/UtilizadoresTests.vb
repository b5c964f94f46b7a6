Imports System.IO
Imports System.Reflection

''' <summary>
''' The program's users (FrmUtilizadoresV2, table OPERADORES), reached in FREE from the gear's
''' settings screen by its Utilizadores entry; the login lists them and lets them in.
''' </summary>
<Collection("Programa")>
Public Class UtilizadoresTests

    ''' <summary>The gear, then the settings' Utilizadores entry, as the user goes.</summary>
    Private Shared Function AbrirUtilizadores(Principal As CYRELIN.FrmPrincipalV2) As CYRELIN.FrmUtilizadoresV2
        ' The gear opens FrmConfPerfis, and its LblConfig0 entry opens FrmUtilizadoresV2, so each
        ' Clicar waits on the screen the previous step opened.
        Programa.Fazer(Sub() Programa.Clicar(Principal.PBConfig))
        Dim Perfis = Programa.Aberto(Of CYRELIN.FrmConfPerfis)()
        Programa.Fazer(Sub() Programa.Clicar(Perfis.LblConfig0))
        Return Programa.Aberto(Of CYRELIN.FrmUtilizadoresV2)()
    End Function

    Private Shared Function Linha(Utilizadores As CYRELIN.FrmUtilizadoresV2, Codigo As String) As DataGridViewRow
        ' First throws InvalidOperationException when no row's CodOp equals Codigo, so a user
        ' missing from the grid fails the test at this lookup.
        Return Utilizadores.DGVUtilizadores.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("CodOp").Value) = Codigo)
    End Function

    Private Shared Function Listados(Grelha As DataGridView) As List(Of String)
        ' Builds the list inside Programa.Ler and returns the user codes in grid order, so callers
        ' can assert on membership or on the exact sequence.
        Return Programa.Ler(Function() Grelha.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("CodOp").Value)).ToList())
    End Function

    ''' <summary>
    ''' Clicks the delete icon's cell (Column1) of the user's row as the pointer does: down, up and click
    ''' near the cell's corner, away from the icon's art in its middle.
    ''' </summary>
    Private Shared Sub ClicarEliminar(Utilizadores As CYRELIN.FrmUtilizadoresV2, Codigo As String)
        Programa.Fazer(Sub()
                           Dim Grelha = Utilizadores.DGVUtilizadores
                           ' The index arguments select the Column1 cell of that user's row, and
                           ' cutOverflow False returns the cell's full rectangle even when the
                           ' grid clips it.
                           Dim Area = Grelha.GetCellDisplayRectangle(Grelha.Columns("Column1").Index, Linha(Utilizadores, Codigo).Index, False)
                           For Each Evento In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
                               ' DataGridView's OnMouseDown, OnMouseUp and OnMouseClick are
                               ' protected, so reflection calls each one in the order a real click
                               ' raises them, 2 pixels inside the cell's top-left corner.
                               GetType(DataGridView).GetMethod(Evento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grelha, {New MouseEventArgs(MouseButtons.Left, 1, Area.X + 2, Area.Y + 2, 0)})
                           Next
                       End Sub)
    End Sub

    ''' <summary>True when a screen of type T is in the main window's PnlGlobal (screens it dropped stay open forms).</summary>
    Private Shared Function NoPainel(Of T As Form)(Principal As CYRELIN.FrmPrincipalV2) As Boolean
        ' Disposed instances are skipped, so a screen that is closed but still listed in
        ' PnlGlobal's controls counts as absent.
        Return Programa.Ler(Function() Principal.PnlGlobal.Controls.OfType(Of T).Any(Function(f) Not f.IsDisposed))
    End Function

    Private Shared Function Operador(Codigo As String) As DataTable
        ' Codigo is bound to @p0, so the row is looked up by parameter and no SQL text is built
        ' from the code.
        Return Programa.Consultar("SELECT * FROM OPERADORES WHERE CODOP = @p0", Codigo)
    End Function

    Private Shared Sub NovoOperador(Codigo As String, Perfil As String)
        ' Each inserted user starts as type 0, password 'antiga', active, with pt_PT and an empty
        ' byte array for Imagem, and the tests that use this helper rely on these values.
        Programa.Executar("INSERT INTO OPERADORES (CodOp, TipoOp, PassOP, ActivoOP, Imagem, Idioma, Perfil) VALUES (@p0, 0, 'antiga', 1, @p1, 'pt_PT', @p2)",
                          Codigo, New Byte() {}, Perfil)
    End Sub

    ''' <summary>Logs out through the main window and back in through FrmLoginV2 as Utilizador.</summary>
    Private Shared Function EntrarComo(Utilizador As String, Password As String) As CYRELIN.FrmPrincipalV2
        Dim Principal = Programa.Aberto(Of CYRELIN.FrmPrincipalV2)()
        ' With no main window open, the logout click is skipped and the login goes through
        ' Programa.Entrar directly.
        If Principal IsNot Nothing Then Programa.Fazer(Sub() Programa.Clicar(Principal.PBTerminarSessao))
        Return Programa.Entrar(Utilizador, Password)
    End Function

    ''' <summary>Types the file's path into the open dialog the program shows and presses its open button.</summary>
    Private Shared Function EscolherFicheiro(Dialogo As FileDialog, Ficheiro As String) As Boolean
        ' Reads FileDialog's private fields by name through reflection; GetField returns Nothing
        ' for a name that does not exist, and the following GetValue call then throws.
        Dim Campo = Function(Nome As String) GetType(FileDialog).GetField(Nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialogo)
        CType(Campo("fileNameComboBox"), ComboBox).Text = Ficheiro
        CType(Campo("openSaveButton"), Button).PerformClick()
        ' Returning True tells Programa.Fazer that this dialog has been answered.
        Return True
    End Function

    <Fact>
    Public Sub UtilizadorNovoComFotoApareceNoLoginEEntraComASuaPassword()
        Dim Principal = Programa.Entrar()
        ' The code is a prefix letter plus the first 6 hex digits of a new GUID in upper case, for
        ' example "U" & "3FA9C0", so repeated runs don't collide on CodOp.
        Dim Nome = "U" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim Ficheiro = Path.Combine(Path.GetTempPath(), Nome & ".png")
        Using Imagem As New Bitmap(240, 160)
            Using g = Graphics.FromImage(Imagem)
                g.Clear(Color.SteelBlue)
            End Using
            Imagem.Save(Ficheiro, Imaging.ImageFormat.Png)
        End Using
        Try
            Dim Utilizadores = AbrirUtilizadores(Principal)
            ' ADMIN's profile may create and edit users, so the screen is enabled;
            ' SemCriarEditarUtilizadoresOEcraFicaInativo checks the opposite case.
            Assert.True(Programa.Ler(Function() Utilizadores.Enabled))
            ' Clears the recorded messages so that Programa.Mensagens holds only the messages from
            ' the steps that follow.
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Utilizadores.LblNovo)
                               Utilizadores.TxtNome.Text = Nome
                               Utilizadores.TxtPassword.Text = "pw" & Nome
                               ' Index 3 in the language list is saved as en_GB, as the assertion
                               ' on Idioma below expects.
                               Utilizadores.CmbIdiomas.SelectedIndex = 3
                               Utilizadores.CmbPerfis.SelectedItem = "ADMIN"
                           End Sub)
            ' The photo is chosen in the open dialog the program shows.
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblEscolherFoto), Function(f) EscolherFicheiro(Utilizadores.OpenFileDialogFoto, Ficheiro))
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblGravar))
            ' Exactly one message is expected, so any extra warning during the save fails the
            ' test.
            Assert.Equal({"Utilizador inserido com sucesso!"}, Programa.Mensagens.ToArray())
            Dim Novo = Operador(Nome).Rows(0)
            Assert.Equal({"pw" & Nome, "en_GB", "ADMIN", "1"}, {CStr(Novo("PassOP")), CStr(Novo("Idioma")), CStr(Novo("Perfil")), CStr(Novo("ActivoOP"))})
            ' The 240×160 bitmap written to the temp file comes back from the database as a
            ' 100×100 image, so the screen resizes the photo before storing it.
            Using Foto = Image.FromStream(New MemoryStream(CType(Novo("Imagem"), Byte())))
                Assert.Equal(New Size(100, 100), Foto.Size)
            End Using
            Assert.Contains(Nome, Listados(Utilizadores.DGVUtilizadores))

            ' VOLTAR leaves the settings for the org chart.
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblCancelar))
            ' LblCancelar (VOLTAR) removes the users screen from PnlGlobal and puts
            ' FrmOrganigramaV3 in its place.
            Assert.False(NoPainel(Of CYRELIN.FrmUtilizadoresV2)(Principal))
            Assert.True(NoPainel(Of CYRELIN.FrmOrganigramaV3)(Principal))

            ' The login lists the user and lets it in with its password, its photo and its language.
            Programa.Fazer(Sub() Programa.Clicar(Principal.PBTerminarSessao))
            ' After logout, the login's own DGVUtilizadores must already list the new code.
            Assert.Contains(Nome, Listados(Programa.Aberto(Of CYRELIN.FrmLoginV2)().DGVUtilizadores))
            Principal = Programa.Entrar(Nome, "pw" & Nome)
            Assert.Equal(Nome, Programa.Ler(Function() Principal.LblBemVindo.Text))
            Assert.Equal(New Size(100, 100), Programa.Ler(Function() Principal.PBFoto.Image.Size))
            ' The stored Idioma en_GB reaches the application setting Linguagem as en-GB after
            ' login.
            Assert.Equal("en-GB", Programa.Ler(Function() CYRELIN.My.MySettings.Default.Linguagem))
        Finally
            ' Logging back in as ADMIN before deleting the test user leaves the program in the
            ' state the other tests start from, even when an assertion fails.
            EntrarComo("ADMIN", "admin")
            Programa.Executar("DELETE FROM OPERADORES WHERE CODOP = @p0", Nome)
            File.Delete(Ficheiro)
        End Try
    End Sub

    <Fact>
    Public Sub UtilizadorEditadoEEliminadoENovoNaoTomaONomeDeOutroNemSeEliminaOADMIN()
        Dim Principal = Programa.Entrar()
        Dim Nome = "E" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        NovoOperador(Nome, "")
        Try
            Dim Utilizadores = AbrirUtilizadores(Principal)
            ' Setting CurrentCell selects the row, which loads that user into the edit fields that
            ' the next assertion reads.
            Programa.Fazer(Sub() Utilizadores.DGVUtilizadores.CurrentCell = Linha(Utilizadores, Nome).Cells("CodOp"))
            ' The pt_PT stored by NovoOperador is shown as "Português".
            Assert.Equal({Nome, "antiga", "Português"}, Programa.Ler(Function() {Utilizadores.TxtNome.Text, Utilizadores.TxtPassword.Text, CStr(Utilizadores.CmbIdiomas.SelectedItem)}))
            ' Selecting a user without changing anything leaves LblGravar hidden.
            Assert.False(Programa.Ler(Function() Utilizadores.LblGravar.Visible))

            Programa.Limpar()
            Programa.Fazer(Sub()
                               Utilizadores.TxtPassword.Text = "nova"
                               ' Index 1 is saved as es_ES, as the assertion on Idioma below
                               ' expects.
                               Utilizadores.CmbIdiomas.SelectedIndex = 1
                               Utilizadores.CmbPerfis.SelectedItem = "ADMIN"
                               ' The user was inserted with ActivoOP 1, and after this click and
                               ' the save the row is expected to hold 0.
                               Programa.Clicar(Utilizadores.ChkAdmin)
                               Programa.Clicar(Utilizadores.LblGravar)
                           End Sub)
            Assert.Equal({"Utilizador alterado com sucesso!"}, Programa.Mensagens.ToArray())
            Dim Editado = Operador(Nome).Rows(0)
            Assert.Equal({"nova", "es_ES", "ADMIN", "0"}, {CStr(Editado("PassOP")), CStr(Editado("Idioma")), CStr(Editado("Perfil")), CStr(Editado("ActivoOP"))})
            ' Saved without a photo, the user has the no-photo picture, which the login's list can draw.
            Image.FromStream(New MemoryStream(CType(Editado("Imagem"), Byte()))).Dispose()

            ' A new user can't take an existing user's name: ADMIN keeps its password.
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Utilizadores.LblNovo)
                               Utilizadores.TxtNome.Text = "ADMIN"
                               Utilizadores.TxtPassword.Text = "outra"
                               Programa.Clicar(Utilizadores.LblGravar)
                           End Sub)
            ' StartsWith is used because only the beginning of the message is checked.
            Assert.StartsWith("O Utilizador indicado já existe!", Programa.UltimaMensagem())
            ' The refused insert must leave ADMIN's existing password "admin" unchanged.
            Assert.Equal("admin", CStr(Operador("ADMIN").Rows(0)("PassOP")))

            ' The search box lists the users whose name holds the text; its clear icon lists them all.
            Programa.Fazer(Sub() Utilizadores.TxtProcurarUtilizadores.Text = Nome.Substring(2))
            Assert.Equal({Nome}, Listados(Utilizadores.DGVUtilizadores).ToArray())
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.PBApagarPesquisa))
            Assert.Contains("ADMIN", Listados(Utilizadores.DGVUtilizadores))

            ' ADMIN is refused before the confirmation; the user is deleted after it.
            Programa.Limpar()
            ' ADMIN is refused with a message box, and PnlMsg, the in-screen confirmation, never
            ' appears for it.
            ClicarEliminar(Utilizadores, "ADMIN")
            Assert.Equal({"Não pode eliminar este Utilizador!"}, Programa.Mensagens.ToArray())
            Assert.False(Programa.Ler(Function() Utilizadores.PnlMsg.Visible))
            ClicarEliminar(Utilizadores, Nome)
            ' For other users the confirmation shows the code between "( " and " )", and BtnSim
            ' confirms the deletion.
            Assert.Equal("Deseja eliminar o Utilizador ( " & Nome & " ) ?", Programa.Ler(Function() Utilizadores.lblMsg.Text))
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.BtnSim))
            Assert.Equal(0, Operador(Nome).Rows.Count)
            ' Deleting the test user must leave the ADMIN row in place.
            Assert.Equal(1, Operador("ADMIN").Rows.Count)
            Assert.DoesNotContain(Nome, Listados(Utilizadores.DGVUtilizadores))
            Assert.False(Programa.Ler(Function() Utilizadores.PnlMsg.Visible))
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblCancelar))
        Finally
            ' The Finally block removes the test user even when it never reached the deletion
            ' step.
            Programa.Executar("DELETE FROM OPERADORES WHERE CODOP = @p0", Nome)
        End Try
    End Sub

    <Fact>
    Public Sub NomeEscritoDepoisDeOutroNomeMostraGravarEGrava()
        Dim Principal = Programa.Entrar()
        Dim Nome = "N" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        NovoOperador(Nome & "A", "")
        Try
            Dim Utilizadores = AbrirUtilizadores(Principal)
            ' A new user's name is typed and saved, then another user's name is typed in the same box.
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblNovo))
            ' Programa.Escrever types into the box; the text is left unchanged after the save so
            ' the next steps start from it.
            Programa.Escrever(Utilizadores.TxtNome, Nome & "R")
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblGravar))
            Programa.Fazer(Sub() Utilizadores.DGVUtilizadores.CurrentCell = Linha(Utilizadores, Nome & "A").Cells("CodOp"))
            Assert.False(Programa.Ler(Function() Utilizadores.LblGravar.Visible))
            ' After the other user is selected, typing "X" extends that user's name to Nome & "AX"
            ' and makes LblGravar visible again.
            Programa.Escrever(Utilizadores.TxtNome, "X")
            Assert.True(Programa.Ler(Function() Utilizadores.LblGravar.Visible))
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblGravar))
            Assert.Equal({"Utilizador inserido com sucesso!"}, Programa.Mensagens.ToArray())
            ' The edited name is saved as a new user, so both Nome & "A" and Nome & "AX" exist
            ' afterwards.
            Assert.Equal(1, Operador(Nome & "AX").Rows.Count)
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblCancelar))
        Finally
            ' LIKE Nome & "%" removes every code this test created: A, R and AX.
            Programa.Executar("DELETE FROM OPERADORES WHERE CODOP LIKE @p0", Nome & "%")
        End Try
    End Sub

    <Fact>
    Public Sub EliminarTodosDeixaSoOADMIN()
        Dim Principal = Programa.Entrar()
        ' Snapshots every user except ADMIN, so the Finally block can restore the users that
        ' PBDelete removes.
        Dim Outros = Programa.Consultar("SELECT * FROM OPERADORES WHERE CODOP <> 'ADMIN'")
        Dim Nome = "T" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' One user has the ADMIN profile and one has none; both are expected to be deleted, so
        ' only the code ADMIN is kept.
        NovoOperador(Nome & "1", "ADMIN")
        NovoOperador(Nome & "2", "")
        Try
            Dim Utilizadores = AbrirUtilizadores(Principal)
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.PBDelete),
                           Function(f)
                               ' Forms other than the delete-all confirmation are left unanswered,
                               ' which is signalled by returning False.
                               If TypeOf f IsNot CYRELIN.FrmEliminarTUtilizadores Then Return False
                               CType(f, CYRELIN.FrmEliminarTUtilizadores).BtnSim.PerformClick()
                               Return True
                           End Function)
            ' After the deletion, the table holds exactly one code, ADMIN.
            Assert.Equal({"ADMIN"}, Programa.Consultar("SELECT CODOP FROM OPERADORES").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
            ' The screen comes back listing ADMIN alone.
            Utilizadores = Programa.Ler(Function() Principal.PnlGlobal.Controls.OfType(Of CYRELIN.FrmUtilizadoresV2).Single())
            Assert.Equal({"ADMIN"}, Listados(Utilizadores.DGVUtilizadores).ToArray())
            Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblCancelar))
        Finally
            Programa.Executar("DELETE FROM OPERADORES WHERE CODOP LIKE @p0", Nome & "%")
            For Each Antes As DataRow In Outros.Rows
                If Operador(CStr(Antes("CodOp"))).Rows.Count = 0 Then
                    ' Antes.ItemArray is bound to @p0 to @p11 by position, so this holds only
                    ' while SELECT * returns these 12 columns in this order; users already present
                    ' are skipped.
                    Programa.Executar("INSERT INTO OPERADORES (CodOp, TipoOp, PassOP, ActivoOP, BloqDoc, BloqTabela, BloqMapa, BloqMenu, BloqBarra, Imagem, Idioma, Perfil) " &
                                      "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11)", Antes.ItemArray)
                End If
            Next
        End Try
    End Sub

    <Fact>
    Public Sub SemCriarEditarUtilizadoresOEcraFicaInativo()
        Programa.Entrar()
        Dim Perfil = "SU" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        ' The profile belongs to the current company and allows profile editing but not
        ' CriarEditarUtilizadores.
        Programa.Executar("INSERT INTO PERFIS (CodEmpresa, NomePerfil, Ativo, CriarEditarPerfis, CriarEditarUtilizadores) VALUES (@p0, @p1, 1, 1, 0)",
                          LojasEmpresasTests.EmpresaAtual(), Perfil)
        NovoOperador("U" & Perfil, Perfil)
        Try
            ' The new user logs in with the default password 'antiga' set by NovoOperador.
            Dim Principal = EntrarComo("U" & Perfil, "antiga")
            Dim Utilizadores = AbrirUtilizadores(Principal)
            ' Without CriarEditarUtilizadores the screen still opens, but with Enabled False.
            Assert.False(Programa.Ler(Function() Utilizadores.Enabled))
        Finally
            ' The session returns to ADMIN first, so the test user is no longer logged in when its
            ' row and its profile are deleted.
            EntrarComo("ADMIN", "admin")
            Programa.Executar("DELETE FROM OPERADORES WHERE CODOP = @p0", "U" & Perfil)
            Programa.Executar("DELETE FROM PERFIS WHERE NOMEPERFIL = @p0", Perfil)
        End Try
    End Sub
End Class
