Imports System.Reflection

''' <summary>
''' The settings hub opened by the main window's gear: profiles (FrmConfPerfis), backup and
''' restore (FrmConfBackupRestore, with ClsBackup) and VOLTAR. Preços (FrmConfigPrecos) is disabled
''' in FREE; Utilizadores is in UtilizadoresTests.
''' </summary>
<Collection("Programa")>
Public Class ConfiguracoesTests

    ''' <summary>
    ''' Clicks the main window's gear and returns the profiles screen that Programa.Aberto finds
    ''' open, or Nothing when no FrmConfPerfis opened; each test starts here before going further
    ''' into the settings.
    ''' </summary>
    Private Shared Function AbrirPerfis(Principal As CYRELIN.FrmPrincipalV2) As CYRELIN.FrmConfPerfis
        Programa.Fazer(Sub() Programa.Clicar(Principal.PBConfig))
        Return Programa.Aberto(Of CYRELIN.FrmConfPerfis)()
    End Function

    ''' <summary>Chooses the profile Nome in the grid, which loads it into the editor.</summary>
    Private Shared Sub Escolher(Perfis As CYRELIN.FrmConfPerfis, Nome As String)
        ' First throws when no grid row has that name, so a profile missing from the grid fails
        ' the test here, not later on a wrong row; the current cell is set on the NomePerfil
        ' column of the matching row.
        Programa.Fazer(Sub() Perfis.DGVPerfis.CurrentCell = Perfis.DGVPerfis.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("NomePerfil").Value) = Nome).Cells("NomePerfil"))
    End Sub

    ''' <summary>Clicks the cell of the column Coluna in the current row, as the pointer does; the delete icon is Column1.</summary>
    Private Shared Sub ClicarCelula(Perfis As CYRELIN.FrmConfPerfis, Optional Coluna As String = "Column1")
        ' OnCellContentClick is protected on DataGridView, so it is reached by reflection with
        ' NonPublic and Instance; it raises CellContentClick for the column's index and the
        ' current row's index, so a row must already be current (Escolher) or CurrentRow is
        ' Nothing and this throws.
        Programa.Fazer(Sub() GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Perfis.DGVPerfis,
                                 New Object() {New DataGridViewCellEventArgs(Perfis.DGVPerfis.Columns(Coluna).Index, Perfis.DGVPerfis.CurrentRow.Index)}))
    End Sub

    ''' <summary>
    ''' The profile rows of that name for the company the program runs as; reading NEmpresa through
    ''' Programa.Ler keeps same-named profiles of other companies out of the count.
    ''' </summary>
    Private Shared Function Perfil(Nome As String) As DataTable
        Return Programa.Consultar("SELECT * FROM PERFIS WHERE NOMEPERFIL = @p0 AND CODEMPRESA = @p1", Nome, Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa()))
    End Function

    ''' <summary>
    ''' Creates a profile, edits it, deletes it, and checks that ADMIN is refused; the grid, the
    ''' editor and the PERFIS table are each checked after every step.
    ''' </summary>
    <Fact>
    Public Sub PerfilCriadoEditadoEEliminadoEADMINNaoSeElimina()
        Dim Principal = Programa.Entrar()
        ' A name of "P" and six upper-case hex digits from a new GUID, such as P3FA9C1, so it
        ' cannot clash with existing profiles and the Finally can delete it by name.
        Dim Nome = "P" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Try
            Dim Perfis = AbrirPerfis(Principal)
            ' Clears the recorded messages so UltimaMensagem reads the message of this save only.
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Perfis.LblNovo)
                               Perfis.TxtNome.Text = Nome
                               Perfis.ChkAlterarPrecos.Checked = True
                               Perfis.ChkEnviarDados.Checked = True
                               Programa.Clicar(Perfis.LblGravar)
                           End Sub)
            Assert.Equal("Perfil inserido com sucesso!", Programa.UltimaMensagem())
            ' Single fails if the save wrote no row or more than one for this company.
            Dim Linha = Perfil(Nome).Rows.Cast(Of DataRow).Single()
            ' A new profile is stored active; AlterarArtigos was not ticked, so it is stored
            ' false.
            Assert.Equal({True, True, True, False}, {CBool(Linha("Ativo")), CBool(Linha("AlterarPrecos")), CBool(Linha("EnviarDados")), CBool(Linha("AlterarArtigos"))})

            ' The screen opens again; choosing the profile loads it, and a change is saved over it.
            Perfis = Programa.Aberto(Of CYRELIN.FrmConfPerfis)()
            Escolher(Perfis, Nome)
            Assert.Equal(Nome, Programa.Ler(Function() Perfis.TxtNome.Text))
            Assert.True(Programa.Ler(Function() Perfis.ChkAlterarPrecos.Checked))
            ' A stored profile loads with Gravar hidden; the changes below come before it is
            ' clicked.
            Assert.False(Programa.Ler(Function() Perfis.LblGravar.Visible))
            Programa.Fazer(Sub()
                               Perfis.ChkAlterarArtigos.Checked = True
                               ' Clicking the picture beside AlterarPrecos turns off the box that
                               ' was ticked, which the row read below shows as False.
                               Programa.Clicar(Perfis.PBChkAlterarPrecos)
                               Programa.Clicar(Perfis.LblGravar)
                           End Sub)
            Assert.Equal("Perfil alterado com sucesso!", Programa.UltimaMensagem())
            Linha = Perfil(Nome).Rows.Cast(Of DataRow).Single()
            ' Worked through: AlterarPrecos went from True to False by the picture, AlterarArtigos
            ' from False to True, and EnviarDados stayed True.
            Assert.Equal({False, True, True}, {CBool(Linha("AlterarPrecos")), CBool(Linha("AlterarArtigos")), CBool(Linha("EnviarDados"))})

            ' ADMIN is refused before the confirmation; the new profile is deleted after it. A click on
            ' the profile's name deletes nothing.
            Perfis = Programa.Aberto(Of CYRELIN.FrmConfPerfis)()
            Escolher(Perfis, "ADMIN")
            Programa.Limpar()
            ' ADMIN is current, so a click on its name column would show the refusal if it
            ' deleted; only Column1 leads to deletion, and no message is expected.
            ClicarCelula(Perfis, "NomePerfil")
            Assert.Empty(Programa.Mensagens)
            ClicarCelula(Perfis)
            Assert.Equal("Não pode eliminar este Perfil!", Programa.UltimaMensagem())
            ' The refusal comes as a message before the confirmation panel PnlMsg, which stays
            ' hidden, and the ADMIN row is still there.
            Assert.False(Programa.Ler(Function() Perfis.PnlMsg.Visible))
            Assert.Equal(1, Perfil("ADMIN").Rows.Count)

            Escolher(Perfis, Nome)
            ClicarCelula(Perfis)
            ' For any other profile the question is shown in PnlMsg with the name in parentheses,
            ' and BtnSim confirms it.
            Assert.Equal("Deseja eliminar o Perfil ( " & Nome & " ) ?", Programa.Ler(Function() Perfis.lblMsg.Text))
            Programa.Fazer(Sub() Programa.Clicar(Perfis.BtnSim))
            Assert.Equal(0, Perfil(Nome).Rows.Count)
            Assert.DoesNotContain(Nome, Programa.Ler(Function() Perfis.DGVPerfis.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("NomePerfil").Value)).ToList()))
        Finally
            ' Deletes by name in every company, so a failure at any step leaves no test profile;
            ' nothing happens if the profile is already gone.
            Programa.Executar("DELETE FROM PERFIS WHERE NOMEPERFIL = @p0", Nome)
        End Try
    End Sub

    ''' <summary>
    ''' Two profiles share one name in two companies; saving the one of the current company must not
    ''' change the other's row.
    ''' </summary>
    <Fact>
    Public Sub PerfilAlteradoDeixaODoMesmoNomeNoutraEmpresa()
        Dim Principal = Programa.Entrar()
        Dim Nome = "P" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim Empresa = Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
        ' The other company is "98" unless the current one is "98", then "97", so the two rows
        ' always differ in CodEmpresa; with company 01 the other is 98.
        Dim Outra = If(Empresa = "98", "97", "98")
        ' Both rows start with AlterarArtigos 0, so only the save can set either of them to true.
        Programa.Executar("INSERT INTO PERFIS (CodEmpresa, NomePerfil, Ativo, AlterarArtigos) VALUES (@p0, @p1, 1, 0)", Empresa, Nome)
        Programa.Executar("INSERT INTO PERFIS (CodEmpresa, NomePerfil, Ativo, AlterarArtigos) VALUES (@p0, @p1, 1, 0)", Outra, Nome)
        Try
            Dim Perfis = AbrirPerfis(Principal)
            Escolher(Perfis, Nome)
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Perfis.ChkAlterarArtigos.Checked = True
                               Programa.Clicar(Perfis.LblGravar)
                           End Sub)
            Assert.Equal("Perfil alterado com sucesso!", Programa.UltimaMensagem())
            Assert.True(CBool(Perfil(Nome).Rows.Cast(Of DataRow).Single()("AlterarArtigos")))
            ' The other company's profile of the same name keeps its company and its rights.
            Dim DaOutra = Programa.Consultar("SELECT * FROM PERFIS WHERE NOMEPERFIL = @p0 AND CODEMPRESA = @p1", Nome, Outra)
            Assert.False(CBool(DaOutra.Rows.Cast(Of DataRow).Single()("AlterarArtigos")))
        Finally
            ' No company in the WHERE clause, so both inserted rows are removed.
            Programa.Executar("DELETE FROM PERFIS WHERE NOMEPERFIL = @p0", Nome)
        End Try
    End Sub

    <Fact>
    Public Sub VoltarDeixaAsConfiguracoes()
        Dim Principal = Programa.Entrar()
        Dim Perfis = AbrirPerfis(Principal)
        ' VOLTAR on the profiles screen puts the main window back with only the organigram in
        ' PnlGlobal.
        Programa.Fazer(Sub() Programa.Clicar(Perfis.LblCancelar))
        ' The screens dropped from PnlGlobal stay open forms, so PnlGlobal is read.
        Assert.Equal({GetType(CYRELIN.FrmOrganigramaV3)}, Programa.Ler(Function() Principal.PnlGlobal.Controls.Cast(Of Control).Select(Function(c) c.GetType()).ToArray()))
    End Sub

    ''' <summary>
    ''' Preços (disabled in FREE, so LblConfig1 is enabled for the test only): VOLTAR asks before
    ''' discarding only when an option was changed, not for the stored options Load ticks.
    ''' </summary>
    <Fact>
    Public Sub PrecosPerguntaAoVoltarSoComAlteracoes()
        Dim Principal = Programa.Entrar()
        Dim Definicoes = CYRELIN.My.MySettings.Default
        ' The stored Preco2 is kept and restored in Finally, because this test saves the settings.
        Dim Anterior = Programa.Ler(Function() Definicoes.Preco2)
        Try
            ' With Preco2 stored as true, Load ticks ChkPreco2; that tick must not count as a
            ' change.
            Programa.Fazer(Sub() Definicoes.Preco2 = True)
            ' The screen closes on leaving, so it is opened again through the same steps;
            ' LblConfig1 is enabled only here because FREE disables it.
            Dim AbrirPrecos = Function()
                                  Dim Perfis = AbrirPerfis(Principal)
                                  Programa.Fazer(Sub()
                                                     Perfis.LblConfig1.Enabled = True
                                                     Programa.Clicar(Perfis.LblConfig1)
                                                 End Sub)
                                  Return Programa.Aberto(Of CYRELIN.FrmConfigPrecos)()
                              End Function
            Dim Precos = AbrirPrecos()
            Assert.True(Programa.Ler(Function() Precos.ChkPreco2.Checked))
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Precos.LblCancelar))
            Assert.Empty(Programa.Mensagens)
            ' Leaving with no change asks nothing and closes the screen, so Aberto finds no
            ' FrmConfigPrecos.
            Assert.Null(Programa.Aberto(Of CYRELIN.FrmConfigPrecos)())

            ' A ticked price 3 is a change: No keeps the screen, Yes leaves it.
            Precos = AbrirPrecos()
            Programa.Limpar()
            ' Queues No as the answer to the next question the program asks, which here is the
            ' discard question.
            Programa.Respostas.Enqueue(DialogResult.No)
            Programa.Fazer(Sub()
                               Precos.ChkPreco3.Checked = True
                               Programa.Clicar(Precos.LblCancelar)
                           End Sub)
            Assert.Equal({"Pretende descartar as alterações realizadas?"}, Programa.Mensagens.ToArray())
            Assert.Same(Precos, Programa.Aberto(Of CYRELIN.FrmConfigPrecos)())
            ' A second VOLTAR, with no answer left in Respostas, ends with the screen closed.
            Programa.Fazer(Sub() Programa.Clicar(Precos.LblCancelar))
            Assert.Null(Programa.Aberto(Of CYRELIN.FrmConfigPrecos)())
        Finally
            Programa.Fazer(Sub()
                               Definicoes.Preco2 = Anterior
                               ' Save writes the restored Preco2 back, so later runs start from
                               ' the value the user had.
                               Definicoes.Save()
                           End Sub)
        End Try
    End Sub

    ''' <summary>
    ''' Makes a backup, checks its record in BACKUPS, then deletes a profile and restores the backup
    ''' to bring the profile back.
    ''' </summary>
    <Fact>
    Public Sub NovoBackupRegistadoERestauroRepoeOQueFoiApagado()
        Dim Principal = Programa.Entrar()
        Dim Nome = "BK" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim Empresa = Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
        ' The profile exists before the backup, so the backup holds it and the restore can put it
        ' back after the delete.
        Programa.Executar("INSERT INTO PERFIS (CodEmpresa, NomePerfil, Ativo) VALUES (@p0, @p1, 1)", Empresa, Nome)
        Try
            Dim Perfis = AbrirPerfis(Principal)
            ' LblConfig4 on the profiles screen opens backup and restore.
            Programa.Fazer(Sub() Programa.Clicar(Perfis.LblConfig4))
            Dim Backup = Programa.Aberto(Of CYRELIN.FrmConfBackupRestore)()
            ' Preços stays disabled in FREE.
            Assert.False(Programa.Ler(Function() Backup.LblConfig1.Enabled))

            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Backup.BtnNovoBK))
            ' New backup first asks in PnlMsg2; BtnSim2 confirms and the backup runs.
            Assert.True(Programa.Ler(Function() Backup.PnlMsg2.Visible))
            Programa.Fazer(Sub() Programa.Clicar(Backup.BtnSim2))
            Assert.Equal({"BACKUP EFETUADO COM SUCESSO"}, Programa.Mensagens.ToArray())
            ' The backup is named CYRELIN_ followed by the year, month and day as eight digits,
            ' then .BAK, so backups made on the same day share one name.
            Dim NomeBK = "CYRELIN_" & Date.Now.ToString("yyyyMMdd") & ".BAK"
            ' Exactly one BACKUPS row matches the company, that name, today written as dd/MM/yyyy,
            ' and the welcome label's text in upper case as the user.
            Assert.Equal(1, Programa.Consultar("SELECT * FROM BACKUPS WHERE CODEMPRESA = @p0 AND NOMEBK = @p1 AND DATABK = @p2 AND USERBK = @p3",
                                               Empresa, NomeBK, Date.Now.ToString("dd/MM/yyyy"), Programa.Ler(Function() Principal.LblBemVindo.Text.ToUpper)).Rows.Count)
            Assert.Equal(NomeBK, Programa.Ler(Function() Backup.LblNomeDesi.Text))

            ' A row deleted after the backup comes back with the restore.
            Programa.Executar("DELETE FROM PERFIS WHERE NOMEPERFIL = @p0", Nome)
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Backup.BtnRBk))
            Assert.Equal({"RESTAURO EFETUADO COM SUCESSO"}, Programa.Mensagens.ToArray())
            ' The profile deleted after the backup is in this company's PERFIS again.
            Assert.Equal(1, Perfil(Nome).Rows.Count)
        Finally
            ' Removes the profile even when the restore failed to bring it back or a step before
            ' it threw.
            Programa.Executar("DELETE FROM PERFIS WHERE NOMEPERFIL = @p0", Nome)
        End Try
    End Sub
End Class
