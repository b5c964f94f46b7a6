''' <summary>The program's start (FrmSplash, its database and tables) and the login of FrmLoginV2.</summary>
<Collection("Programa")>
Public Class ArranqueTests

    <Fact>
    Public Sub ArrancaNoSplashCriaABaseDeDadosEChegaAoLogin()
        Assert.Null(Programa.ErroArranque)
        Assert.True(Programa.Esperar(Function() Programa.Aberto(Of CYRELIN.FrmLoginV2)() IsNot Nothing OrElse
                                                Programa.Aberto(Of CYRELIN.FrmPrincipalV2)() IsNot Nothing, 5))
        Assert.Null(Programa.Aberto(Of CYRELIN.FrmSplash)())
        ' The splash's first start made the 33 tables and their seed rows.
        Assert.Equal(1, Programa.Consultar("SELECT * FROM OPERADORES WHERE CODOP='ADMIN' AND PASSOP='admin' AND PERFIL='ADMIN'").Rows.Count)
        Assert.Equal(1, Programa.Consultar("SELECT * FROM EMPRESAS WHERE CODEMPRESA='99' AND NOMEEMPRESA='DEMO'").Rows.Count)
        Assert.Equal(1, Programa.Consultar("SELECT * FROM PERFIS WHERE NOMEPERFIL='ADMIN'").Rows.Count)
    End Sub

    <Fact>
    Public Sub LoginRecusaPasswordErradaEEntraComAdmin()
        Dim principal = Programa.Aberto(Of CYRELIN.FrmPrincipalV2)()
        If principal IsNot Nothing Then
            Programa.Fazer(Sub() Programa.Clicar(principal.PBTerminarSessao))
        End If
        Dim login = Programa.Aberto(Of CYRELIN.FrmLoginV2)()
        Assert.NotNull(login)
        Programa.Limpar()
        Programa.Fazer(Sub()
                           login.TxtUtilizador.Text = "ADMIN"
                           login.TxtPassword.Text = "errada"
                           login.BtnLogin.PerformClick()
                       End Sub)
        Assert.Equal("Utilizador e/ou password errados!", Programa.UltimaMensagem())
        Assert.Null(Programa.Aberto(Of CYRELIN.FrmPrincipalV2)())

        Dim aberto = Programa.Entrar()
        Assert.NotNull(aberto)
        Assert.NotNull(Programa.Aberto(Of CYRELIN.FrmOrganigramaV3)())
    End Sub
End Class
