''' <summary>
''' The rules the screens share (MdlGeral and the login): permission by profile, counts and new
''' codes per current company, what the login sets; and the keyboard rules of the edit fields:
''' Enter/Down/Up move between fields, code fields take digits only.
''' </summary>
<Collection("Programa")>
Public Class RegrasGeraisTests

    ''' <summary>Logs out through the main window and back in through FrmLoginV2 as Utilizador.</summary>
    Private Shared Function EntrarComo(Utilizador As String, Password As String) As CYRELIN.FrmPrincipalV2
        ' When a main window is already open, its PBTerminarSessao is clicked first to end that
        ' session, so Programa.Entrar always starts from a fresh login and the returned window
        ' belongs to Utilizador.
        Dim Principal = Programa.Aberto(Of CYRELIN.FrmPrincipalV2)()
        If Principal IsNot Nothing Then Programa.Fazer(Sub() Programa.Clicar(Principal.PBTerminarSessao))
        Return Programa.Entrar(Utilizador, Password)
    End Function

    ''' <summary>
    ''' The operator is active (ActivoOP 1) with password 'pw' and an empty image, which is why
    ''' every caller logs in with EntrarComo(..., "pw").
    ''' </summary>
    Private Shared Sub NovoOperador(Codigo As String, Perfil As String, Idioma As String)
        Programa.Executar("INSERT INTO OPERADORES (CodOp, TipoOp, PassOP, ActivoOP, Imagem, Idioma, Perfil) VALUES (@p0, 0, 'pw', 1, @p1, @p2, @p3)",
                          Codigo, New Byte() {}, Idioma, Perfil)
    End Sub

    ''' <summary>Presses Chave in the focused field Campo (its OnKeyDown); returns the name of the field that has the focus after.</summary>
    Private Shared Function Premir(Campo As Control, Chave As Keys) As String
        Programa.Fazer(Sub()
                           Campo.Focus()
                           ' OnKeyDown is protected on Control, so it is looked up with NonPublic
                           ' and Instance binding and invoked as if the key had reached the field;
                           ' Focus runs first so the form's ActiveControl starts at Campo.
                           GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Campo, New Object() {New KeyEventArgs(Chave)})
                       End Sub)
        ' The answer comes from the form's ActiveControl after the key is handled, so it names the
        ' field the key moved to, or Campo itself if it stayed.
        Return Programa.Ler(Function() Campo.FindForm().ActiveControl.Name)
    End Function

    ''' <summary>Types a character into a control (its OnKeyPress); True when the control dropped it.</summary>
    Private Shared Function Escrever(Campo As Control, Caracter As Char) As Boolean
        ' The event arguments are built outside the invoked call so Handled, set by the control's
        ' key handlers, can still be read once the call returns.
        Dim Argumentos As New KeyPressEventArgs(Caracter)
        Programa.Fazer(Sub() GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Campo, New Object() {Argumentos}))
        Return Argumentos.Handled
    End Function

    <Fact>
    Public Sub EcraDeEnvioSoParaPerfilComEnviarDadosEContaSoAEmpresaAtual()
        Dim Principal = Programa.Entrar()
        ' Six upper-case hex characters from a new Guid keep the profile, operator and family
        ' names of this run apart from existing rows, and let the cleanup find the families with
        ' LIKE Marca%.
        Dim Marca = Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim Empresa = LojasEmpresasTests.EmpresaAtual()
        Dim Outra = LojasEmpresasTests.CodigoLivre()
        Dim Sem = "SEM" & Marca, Com = "COM" & Marca
        For Each Perfil In {Sem, Com}
            ' Perfil = Com is a Boolean, so only the COM profile gets EnviarDados; both get
            ' AlterarFamilias, so both users can reach the families screen.
            Programa.Executar("INSERT INTO PERFIS (CodEmpresa, NomePerfil, Ativo, AlterarFamilias, EnviarDados) VALUES (@p0, @p1, 1, 1, @p2)", Empresa, Perfil, Perfil = Com)
            NovoOperador("U" & Perfil, Perfil, "pt_PT")
        Next
        ' A family to send in the current company and two in another one.
        Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, NomeFamilia, Enviar, FamiliaSelect) VALUES (@p0, @p1, @p0, 1, 0)", Marca, Empresa)
        ' These two families use the free code Outra instead of the current company, so counting
        ' them would change the label checked below.
        For Each Codigo In {Marca & "1", Marca & "2"}
            Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, NomeFamilia, Enviar, FamiliaSelect) VALUES (@p0, @p1, @p0, 1, 0)", Codigo, Outra)
        Next
        Try
            Dim Enviar As CYRELIN.FrmEnviarFamilias = Nothing
            For Each Perfil In {Sem, Com}
                ' Each profile is tried in turn; after the loop Enviar holds the screen opened by
                ' the COM user, which the label check then reads.
                Principal = EntrarComo("U" & Perfil, "pw")
                Programa.Fazer(Sub() Programa.Clicar(Principal.BtnFamilias))
                Dim Familias = LojasEmpresasTests.Ecra(Of CYRELIN.FrmFamiliasV3)(Principal)
                Programa.Fazer(Sub() Programa.Clicar(Familias.LblEnviar))
                Enviar = LojasEmpresasTests.Ecra(Of CYRELIN.FrmEnviarFamilias)(Principal)
                ' Both users can open the send screen, but it is enabled only for the profile with
                ' EnviarDados set.
                Assert.Equal(Perfil = Com, Programa.Ler(Function() Enviar.Enabled))
            Next
            ' The count label counts only the current company's families.
            Dim Editadas = Programa.Consultar("SELECT COUNT(*) FROM FAMILIAS WHERE CODEMPRESA = @p0 AND (ENVIAR = 1 OR FAMILIASELECT = 1)", Empresa).Rows(0)(0)
            ' The expected label is built from the database, so it holds whatever other families
            ' the company already has; with 3 edited out of 40 it reads "3 Editadas/Seleccionadas
            ' de 40 Famílias".
            Dim Todas = Programa.Consultar("SELECT COUNT(*) FROM FAMILIAS WHERE CODEMPRESA = @p0", Empresa).Rows(0)(0)
            Assert.Equal(Editadas & " Editadas/Seleccionadas de " & Todas & " Famílias", Programa.Ler(Function() Enviar.LblContador.Text))
        Finally
            ' Logging back in as ADMIN first means the following tests start from the usual
            ' session, whatever assertion failed; then the rows made here are removed.
            EntrarComo("ADMIN", "admin")
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA LIKE @p0", Marca & "%")
            Programa.Executar("DELETE FROM OPERADORES WHERE CODOP IN (@p0, @p1)", "U" & Sem, "U" & Com)
            Programa.Executar("DELETE FROM PERFIS WHERE NOMEPERFIL IN (@p0, @p1)", Sem, Com)
        End Try
    End Sub

    <Fact>
    Public Sub LoginDefineOIdiomaDoUtilizadorEAsCasasDecimaisDaEmpresa()
        Programa.Entrar()
        Dim Operador = "ES" & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
        Dim Empresa = LojasEmpresasTests.EmpresaAtual()
        ' The company's NCD is saved so the Finally block can put it back.
        Dim Casas = CStr(Programa.Consultar("SELECT NCD FROM EMPRESAS WHERE CODEMPRESA = @p0", Empresa).Rows(0)(0))
        NovoOperador(Operador, "ADMIN", "es_ES")
        ' A value of '3' is set so the login's effect on NCD can be told apart from the saved one.
        Programa.Executar("UPDATE EMPRESAS SET NCD = '3' WHERE CODEMPRESA = @p0", Empresa)
        Try
            EntrarComo(Operador, "pw")
            ' The operator's language is stored as es_ES, and the login leaves it in the Linguagem
            ' setting with a hyphen, as es-ES.
            Assert.Equal("es-ES", Programa.Ler(Function() CYRELIN.My.MySettings.Default.Linguagem))
            ' After login, ClsIdioma.NumberDecimalSeparator holds the company's NCD text, here
            ' "3".
            Assert.Equal("3", Programa.Ler(Function() CYRELIN.ClsIdioma.NumberDecimalSeparator))
        Finally
            Programa.Executar("UPDATE EMPRESAS SET NCD = @p1 WHERE CODEMPRESA = @p0", Empresa, Casas)
            EntrarComo("ADMIN", "admin")
            Programa.Executar("DELETE FROM OPERADORES WHERE CODOP = @p0", Operador)
        End Try
        ' After logging in again as ADMIN, both values follow the new login: the language is back
        ' to pt-PT and the decimals to the restored NCD, so neither is kept from the previous
        ' user.
        Assert.Equal("pt-PT", Programa.Ler(Function() CYRELIN.My.MySettings.Default.Linguagem))
        Assert.Equal(Casas, Programa.Ler(Function() CYRELIN.ClsIdioma.NumberDecimalSeparator))
    End Sub

    <Fact>
    Public Sub NovoCodigoEOMaiorNumeroDaEmpresaAtualMaisUm()
        Dim Principal = Programa.Entrar()
        ' The mark goes into Cash_Desc, so the Finally block deletes all three rows by it,
        ' whichever company they belong to.
        Dim Marca = "MAX" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Codes are text: "90000" sorts after "100000", and another company's higher code doesn't count.
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', '90000', @p1)", LojasEmpresasTests.EmpresaAtual(), Marca)
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', '100000', @p1)", LojasEmpresasTests.EmpresaAtual(), Marca)
        ' This higher code is in another company; if it counted, the new code would be 500001.
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', '500000', @p1)", LojasEmpresasTests.CodigoLivre(), Marca)
        Try
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnDepartamentos))
            Dim Seccoes = LojasEmpresasTests.Ecra(Of CYRELIN.FrmDepartamentosV2)(Principal)
            Programa.Fazer(Sub() Programa.Clicar(Seccoes.LblNovo))
            ' The highest numeric code of the current company is 100000, so the new one is 100001;
            ' compared as text, "90000" would win and give 90001.
            Assert.Equal("100001", Programa.Ler(Function() Seccoes.TxtID.Text))
        Finally
            Programa.Executar("DELETE FROM CAIXAIP WHERE CASH_DESC = @p0", Marca)
        End Try
    End Sub

    <Fact>
    Public Sub EnterEBaixoPassamAoCampoSeguinteECimaAoAnterior()
        Dim Principal = Programa.Entrar()
        Programa.Fazer(Sub() Programa.Clicar(Principal.BtnLojas))
        Dim Lojas = LojasEmpresasTests.Ecra(Of CYRELIN.FrmLojasV2)(Principal)
        ' Enter in the code field moves the focus to the store name.
        Assert.Equal("TxtNomeLoja", Premir(Lojas.TxtCodigo, Keys.Enter))
        Assert.Equal("TxtLocalizacao", Premir(Lojas.TxtNomeLoja, Keys.Down)) ' the year box is hidden
        Assert.Equal("TxtNomeLoja", Premir(Lojas.TxtLocalizacao, Keys.Up))
    End Sub

    <Fact>
    Public Sub CamposDeCodigoSoAceitamAlgarismos()
        Dim Principal = Programa.Entrar()
        Programa.Fazer(Sub() Programa.Clicar(Principal.BtnLojas))
        Dim Lojas = LojasEmpresasTests.Ecra(Of CYRELIN.FrmLojasV2)(Principal)
        ' Handled True means the field dropped the character: a letter and a space are dropped,
        ' while a digit is let through.
        Assert.True(Escrever(Lojas.TxtCodigo, "a"c))
        Assert.True(Escrever(Lojas.TxtCodigo, " "c))
        Assert.False(Escrever(Lojas.TxtCodigo, "5"c))
    End Sub
End Class
