''' <summary>The terminal operators' screen (FrmOperadoresV2, table UTILIZADORES), behind the Outros panel.</summary>
<Collection("Programa")>
Public Class OperadoresTests

    <Fact>
    Public Sub OperadoresListaGravaECarrega()
        Dim principal = Programa.Entrar()
        Dim emp = Programa.Ler(Function() CStr(CYRELIN.MdlGeral.NEmpresa()))
        Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = @p0 AND NUMERO IN (251, 252)", emp)
        Programa.Executar("INSERT INTO UTILIZADORES (CODEMPRESA, NUMERO, NOME, PASSWORD, ADMIN, ALT_PRECOS, SEM_PRECO, REM_ARTLIST, NO_PARC_TRAN, FECHA_CONTAS, ENVIAR, SELECTED) " &
                          "VALUES (@p0, 251, 'Operador Lista', '1234', 0, 1, 0, '3', 0, 1, 0, 0)", emp)
        Programa.Limpar()

        ' The Outros panel is hidden in the FREE version; it is shown here for the test only.
        Assert.False(Programa.Ler(Function() principal.BtnOutros.Visible))
        Try
            Programa.Fazer(Sub()
                               principal.BtnOutros.Visible = True
                               Programa.Clicar(principal.BtnOutros)
                               Programa.Clicar(principal.LblOperadores)
                           End Sub)
        Finally
            Programa.Fazer(Sub() principal.BtnOutros.Visible = False)
        End Try
        Dim f = Programa.Aberto(Of CYRELIN.FrmOperadoresV2)()
        Dim Linha251 = Function() f.DGVOperadores.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells("Numero").Value) = "251")
        Assert.Equal("Operador Lista", Programa.Ler(Function() CStr(Linha251()?.Cells("Nome").Value)))

        Programa.Fazer(Sub()
                           f.TxtCodigo.Text = "252"
                           f.TxtDescricao.Text = "Operador Novo"
                           f.TxtPassword.Text = "9999"
                           f.ChkAdministrador.Checked = True
                           f.CmbRArtigos.SelectedIndex = 1
                           Programa.Clicar(f.LblGravar)
                       End Sub)
        Assert.Contains("Operador inserido com sucesso!", Programa.Mensagens)
        Dim Novo = Programa.Consultar("SELECT NOME, PASSWORD, ADMIN, REM_ARTLIST FROM UTILIZADORES WHERE CODEMPRESA = @p0 AND NUMERO = 252", emp).Rows(0)
        Assert.Equal({"Operador Novo", "9999", "True", "2"}, {CStr(Novo(0)), CStr(Novo(1)), CStr(Novo(2)), CStr(Novo(3))})

        Programa.Fazer(Sub() f.DGVOperadores.CurrentCell = Linha251().Cells("Nome"))
        Assert.Equal({"251", "Operador Lista", "1234"}, Programa.Ler(Function() {f.TxtCodigo.Text, f.TxtDescricao.Text, f.TxtPassword.Text}))
        Assert.Equal({False, True, True, 2}, Programa.Ler(Function() New Object() {f.ChkAdministrador.Checked, f.ChkAlterarPrecoseArtigos.Checked, f.ChkFecharConta.Checked, f.CmbRArtigos.SelectedIndex}))
        Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = @p0 AND NUMERO IN (251, 252)", emp)
    End Sub
End Class
