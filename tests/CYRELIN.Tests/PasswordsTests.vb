''' <summary>
''' A password changed alone, in the password boxes of Utilizadores and Operadores (PasswordChar set):
''' the box's ModifiedChanged shows GRAVAR each time a loaded user's password is typed in, not only
''' the first time the box is typed in.
''' </summary>
<Collection("Programa")>
Public Class PasswordsTests

    <Fact>
    Public Sub PasswordMudadaSoElaMostraGravarEEntraComEla()
        Dim Principal = Programa.Entrar()
        Dim Nome = "P" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Programa.Executar("INSERT INTO OPERADORES (CodOp, TipoOp, PassOP, ActivoOP, Imagem, Idioma, Perfil) VALUES (@p0, 0, 'antiga', 1, @p1, 'pt_PT', '')", Nome, New Byte() {})
        Try
            ' The gear, then the settings' Utilizadores entry, and the user's row.
            Programa.Fazer(Sub() Programa.Clicar(Principal.PBConfig))
            Dim Perfis = Programa.Aberto(Of CYRELIN.FrmConfPerfis)()
            Programa.Fazer(Sub() Programa.Clicar(Perfis.LblConfig0))
            Dim Utilizadores = Programa.Aberto(Of CYRELIN.FrmUtilizadoresV2)()
            Programa.Fazer(Sub() Utilizadores.DGVUtilizadores.CurrentCell = Utilizadores.DGVUtilizadores.Rows.Cast(Of DataGridViewRow).
                               First(Function(r) CStr(r.Cells("CodOp").Value) = Nome).Cells("CodOp"))

            ' The password alone is typed in and saved twice: the box, loaded again by the first
            ' save, shows GRAVAR again.
            For Each Tecla In {"nova", "2"}
                Assert.False(Programa.Ler(Function() Utilizadores.LblGravar.Visible))
                Programa.Escrever(Utilizadores.TxtPassword, Tecla)
                Assert.True(Programa.Ler(Function() Utilizadores.LblGravar.Visible), "GRAVAR depois de " & Tecla)
                Programa.Limpar()
                Programa.Fazer(Sub() Programa.Clicar(Utilizadores.LblGravar))
                Assert.Equal({"Utilizador alterado com sucesso!"}, Programa.Mensagens.ToArray())
            Next
            Assert.Equal("antiganova2", CStr(Programa.Consultar("SELECT PassOP FROM OPERADORES WHERE CODOP = @p0", Nome).Rows(0)(0)))

            ' The user logs in with it.
            Programa.Fazer(Sub() Programa.Clicar(Principal.PBTerminarSessao))
            Dim Entrou = Programa.Entrar(Nome, "antiganova2")
            Assert.Equal(Nome, Programa.Ler(Function() Entrou.LblBemVindo.Text))
        Finally
            ' Back in as ADMIN, as the other tests expect.
            Dim Aberta = Programa.Aberto(Of CYRELIN.FrmPrincipalV2)()
            If Aberta IsNot Nothing Then Programa.Fazer(Sub() Programa.Clicar(Aberta.PBTerminarSessao))
            Programa.Entrar()
            Programa.Executar("DELETE FROM OPERADORES WHERE CODOP = @p0", Nome)
        End Try
    End Sub
End Class
