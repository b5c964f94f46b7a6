Imports System.Reflection

''' <summary>
''' Errors that leave an event handler: the program shows them and goes on, as the
''' framework's error dialog lets it on Windows (My/ApplicationEvents.vb); the login's list of users
''' draws the operators' pictures (MdlGeral.UpdateNullImage). Ingredientes and Nutrientes sit behind
''' the FREE gate: the tests show BtnOutros to reach them and hide it again, as OutrosTests does.
''' </summary>
<Collection("Programa")>
Public Class ErrosTests

    ''' <summary>
    ''' Clicks Alvo as the pointer does: a button-up message posted to it and dispatched by the
    ''' program's message loop, so that an error in its handler goes where a real click's goes
    ''' (Programa.Clicar calls the handler itself and hands its error to the test).
    ''' </summary>
    Private Shared Sub Premir(Alvo As Control, Optional Segundos As Integer = 60)
        Programa.Fazer(Sub()
                           Dim Formularios = GetType(Control).Assembly
                           Dim Mensagem = Formularios.GetType("System.Windows.Forms.Msg")
                           Dim Publicar = Formularios.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static,
                                                                                                      Nothing, {GetType(IntPtr), Mensagem, GetType(IntPtr), GetType(IntPtr)}, Nothing)
                           Publicar.Invoke(Nothing, {Alvo.Handle, [Enum].ToObject(Mensagem, &H202), IntPtr.Zero, New IntPtr((Alvo.Height \ 2) << 16 Or (Alvo.Width \ 2))})
                           Application.DoEvents()
                       End Sub, Segundos:=Segundos)
    End Sub

    ''' <summary>A control of the screen by its field name (the icons are Private WithEvents).</summary>
    Private Shared Function Controlo(Ecra As Form, Nome As String) As Control
        Return CType(Ecra.GetType().GetField("_" & Nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Ecra), Control)
    End Function

    ''' <summary>Shows BtnOutros (hidden in FREE), opens the Outros panel and the entry's screen.</summary>
    Private Shared Function Abrir(Of T As Form)(Principal As CYRELIN.FrmPrincipalV2, Entrada As Func(Of Control)) As T
        Programa.Fazer(Sub()
                           Principal.BtnOutros.Visible = True
                           Programa.Clicar(Principal.BtnOutros)
                           Programa.Clicar(Entrada())
                       End Sub)
        Return Programa.Aberto(Of T)()
    End Function

    ''' <summary>Closes the screen with its close icon and hides BtnOutros again.</summary>
    Private Shared Sub Fechar(Principal As CYRELIN.FrmPrincipalV2, Ecra As Form)
        Programa.Fazer(Sub()
                           If Ecra IsNot Nothing AndAlso Not Ecra.IsDisposed Then Programa.Clicar(Controlo(Ecra, "PBClose"))
                           Principal.BtnOutros.Visible = False
                       End Sub)
    End Sub

    Private Shared Function Empresa() As String
        Return Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
    End Function

    Private Shared Function NumeroLivre(Tabela As String) As Integer
        Dim Sorte As New Random()
        Dim Numero As Integer
        Do
            Numero = Sorte.Next(800000, 900000)
        Loop Until Programa.Consultar("SELECT 1 FROM " & Tabela & " WHERE NUMERO = @p0", Numero).Rows.Count = 0
        Return Numero
    End Function

    <Fact>
    Public Sub ListaDeUtilizadoresDesenhaAsFotosEOEscolhidoPreencheOLogin()
        Dim Principal = Programa.Aberto(Of CYRELIN.FrmPrincipalV2)()
        If Principal IsNot Nothing Then Programa.Fazer(Sub() Programa.Clicar(Principal.PBTerminarSessao))
        Dim Login = Programa.Aberto(Of CYRELIN.FrmLoginV2)()
        Dim Grelha = Login.DGVUtilizadores
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Login.PBListUtilizadores))
            ' The list is painted through the message loop: a picture it cannot draw would be reported
            ' there and the grid hidden.
            Programa.Fazer(Sub() Grelha.Refresh())
            Assert.Empty(Programa.Mensagens)
            Assert.True(Programa.Ler(Function() Grelha.Visible))
            ' ADMIN, seeded with no picture, has the login's "no photo" one, as every listed operator has one.
            Assert.True(Programa.Ler(Function() Grelha.Rows.Cast(Of DataGridViewRow).All(Function(r) TypeOf r.Cells(0).FormattedValue Is Image)))
            Assert.Contains("ADMIN", Programa.Ler(Function() Grelha.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("CodOp").Value)).ToArray()))

            ' ADMIN picked from the list fills the login and the list closes.
            Programa.Fazer(Sub()
                               Login.TxtUtilizador.Text = ""
                               Dim Linha = Grelha.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("CodOp").Value) = "ADMIN")
                               Grelha.CurrentCell = Linha.Cells("CodOp")
                               GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grelha,
                                   {New DataGridViewCellMouseEventArgs(1, Linha.Index, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
                           End Sub)
            Assert.Equal("ADMIN", Programa.Ler(Function() Login.TxtUtilizador.Text))
            Assert.False(Programa.Ler(Function() Grelha.Visible))
            Assert.Empty(Programa.Mensagens)
        Finally
            Programa.Entrar()
        End Try
    End Sub

    <Fact>
    Public Sub NumeroErradoEmNutrientesMostraOErroEOProgramaContinua()
        Dim Principal = Programa.Entrar()
        Dim Numero = NumeroLivre("NUTRIENTES")
        Dim Nutrientes As CYRELIN.FrmNutrientes = Nothing
        Try
            Nutrientes = Abrir(Of CYRELIN.FrmNutrientes)(Principal, Function() Principal.LblNutrientes)
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Controlo(Nutrientes, "PBAdicionar"))
                               Nutrientes.TxtCodigo.Text = "abc"
                               Nutrientes.TxtDescricao1.Text = "Energia"
                           End Sub)
            Premir(Controlo(Nutrientes, "PBGuardar"))
            Assert.StartsWith("Conversion failed when converting the nvarchar value 'abc' to data type int.", Assert.Single(Programa.Mensagens))

            ' The screen is still there and answers: with a number the nutrient is saved.
            Assert.Same(Nutrientes, Programa.Aberto(Of CYRELIN.FrmNutrientes)())
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Nutrientes.TxtCodigo.Text = CStr(Numero)
                               Programa.Clicar(Controlo(Nutrientes, "PBGuardar"))
                           End Sub)
            Assert.Equal({"Nutriente inserido com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal(1, Programa.Consultar("SELECT * FROM NUTRIENTES WHERE NUMERO = @p0 AND CODEMPRESA = @p1 AND DESIGNACAO = 'Energia'", Numero, Empresa()).Rows.Count)
        Finally
            Fechar(Principal, Nutrientes)
            Programa.Executar("DELETE FROM NUTRIENTES WHERE NUMERO = @p0", Numero)
        End Try
    End Sub

    ''' <summary>
    ''' Ingredientes' save leaves its connection open when its statement fails, as the articles' IVA
    ''' picker does; the next statements, on other connections, go through at once as on SQL Server.
    ''' </summary>
    <Fact>
    Public Sub ErroComALigacaoAbertaNaoPrendeAsSeguintes()
        Dim Principal = Programa.Entrar()
        Dim Numero = NumeroLivre("INGREDIENTES")
        Dim Ingredientes As CYRELIN.FrmIngredientes = Nothing
        Try
            Ingredientes = Abrir(Of CYRELIN.FrmIngredientes)(Principal, Function() Principal.PBIngredientes)
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Controlo(Ingredientes, "PBAdicionar"))
                               Ingredientes.TxtCodigo.Text = "abc"
                               Ingredientes.TxtDescricao.Text = "Farinha"
                           End Sub)
            Premir(Controlo(Ingredientes, "PBGuardar"))
            Assert.Contains("value 'abc' to data type int.", Assert.Single(Programa.Mensagens), StringComparison.OrdinalIgnoreCase)

            Programa.Limpar()
            Programa.Fazer(Sub()
                               Ingredientes.TxtCodigo.Text = CStr(Numero)
                               Programa.Clicar(Controlo(Ingredientes, "PBGuardar"))
                           End Sub, Segundos:=10)
            Assert.Equal({"Ingrediente inserido com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal(1, Programa.Consultar("SELECT * FROM INGREDIENTES WHERE NUMERO = @p0 AND CODEMPRESA = @p1 AND DESIGNACAO = 'Farinha'", Numero, Empresa()).Rows.Count)
        Finally
            Fechar(Principal, Ingredientes)
            Programa.Executar("DELETE FROM INGREDIENTES WHERE NUMERO = @p0", Numero)
        End Try
    End Sub
End Class
