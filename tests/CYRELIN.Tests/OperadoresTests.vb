Imports System.IO
Imports System.Net
Imports System.Reflection

''' <summary>
''' The terminal operators' screen (FrmOperadoresV2, table UTILIZADORES), behind the Outros panel:
''' reached the way OutrosTests does (BtnOutros shown for the test only) and used as a user does,
''' typing into the boxes and clicking only what is shown. Each test keeps the company's operators
''' (and servers) as it found them.
''' </summary>
<Collection("Programa")>
Public Class OperadoresTests

    ''' <summary>
    ''' Read anew on every call. Each query in these tests filters on this company, so rows of any
    ''' other company, such as the 'ZZOP' rows below, stay out of the snapshots and counts.
    ''' </summary>
    Private Shared Function Empresa() As String
        Return Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
    End Function

    ''' <summary>The company's rows of a table, to put back with Repor.</summary>
    Private Shared Function Guardar(Tabela As String) As DataTable
        ' SELECT * keeps every column, so Repor can insert the rows back under the same column
        ' names. Tabela goes into the SQL text, while the company goes as @p0.
        Return Programa.Consultar("SELECT * FROM " & Tabela & " WHERE CODEMPRESA = @p0", Empresa())
    End Function

    ''' <summary>
    ''' Deletes the company's current rows first and then inserts each saved row. Without the
    ''' delete, operators a test added would stay, and the re-inserted rows could meet rows that are
    ''' still there. An empty snapshot leaves the company with no rows.
    ''' </summary>
    Private Shared Sub Repor(Tabela As String, Linhas As DataTable)
        Programa.Executar("DELETE FROM " & Tabela & " WHERE CODEMPRESA = @p0", Empresa())
        ' The column names come from the snapshot itself, so the INSERT's column list follows the
        ' same order as each row's ItemArray.
        Dim Colunas = Linhas.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray()
        For Each Linha As DataRow In Linhas.Rows
            ' Parameters are numbered by position. For columns (CODEMPRESA, NUMERO, NOME) this
            ' gives "VALUES (@p0, @p1, @p2)", and ItemArray supplies the values in that order.
            Programa.Executar("INSERT INTO " & Tabela & " (" & String.Join(", ", Colunas) & ") VALUES (" &
                              String.Join(", ", Colunas.Select(Function(c, i) "@p" & i)) & ")", Linha.ItemArray)
        Next
    End Sub

    ''' <summary>Empties the company's operators and adds the given ones (numero, nome, alt_precos and fecha_contas set).</summary>
    Private Shared Sub Operadores(ParamArray Linhas() As Object)
        ' Emptying first means the screen lists only the operators given here.
        Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = @p0", Empresa())
        ' The arguments come in pairs: a number, then a name. Operadores(251, "A", 252, "B") runs
        ' with i = 0 and i = 2 and adds two rows. With no arguments the loop does not run and the
        ' company has no operators. An odd count makes Linhas(i + 1) go past the end.
        For i = 0 To Linhas.Length - 1 Step 2
            ' Every seeded operator has password '1234', ADMIN 0, and ALT_PRECOS and FECHA_CONTAS
            ' 1. The edit test reads these back as "1234", an unticked admin box and two ticked
            ' boxes.
            Programa.Executar("INSERT INTO UTILIZADORES (CODEMPRESA, NUMERO, NOME, PASSWORD, ADMIN, ALT_PRECOS, SEM_PRECO, REM_ARTLIST, NO_PARC_TRAN, FECHA_CONTAS, ENVIAR, SELECTED) " &
                              "VALUES (@p0, @p1, @p2, '1234', 0, 1, 0, '3', 0, 1, 0, 0)", Empresa(), Linhas(i), Linhas(i + 1))
        Next
    End Sub

    ''' <summary>Outros › Operadores, with BtnOutros shown for the test only and hidden again.</summary>
    Private Shared Function Abrir() As CYRELIN.FrmOperadoresV2
        ' The main window is needed to reach BtnOutros. Limpar then clears the recorded messages
        ' left over from entering.
        Dim principal = Programa.Entrar()
        Programa.Limpar()
        ' This is a precondition. A test that left the button shown fails here instead of passing
        ' by accident.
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
        Return Programa.Aberto(Of CYRELIN.FrmOperadoresV2)()
    End Function

    ''' <summary>Clicks a control the user can see (a hidden one cannot be clicked).</summary>
    Private Shared Sub Clicar(Controlo As Control, Optional Dialogo As Func(Of Form, Boolean) = Nothing)
        ' The visibility check comes first. A test that clicks something the screen keeps hidden,
        ' such as LblGravar before any change, fails with the control's name.
        Assert.True(Programa.Ler(Function() Controlo.Visible), Controlo.Name & " não está à vista")
        ' Dialogo is handed on so a test can answer the form the click opens, as Responder does in
        ' the delete-all test.
        Programa.Fazer(Sub() Programa.Clicar(Controlo), Dialogo, 150)
    End Sub

    ''' <summary>Clicks the delete icon (Column1) of the grid's row Linha, as the pointer does: the cell becomes current, then CellClick.</summary>
    Private Shared Sub ClicarEliminar(f As CYRELIN.FrmOperadoresV2, Linha As Integer)
        Programa.Fazer(Sub()
                           ' The cell is made current before the click, as the pointer does, so
                           ' the handler sees row Linha as the selected operator.
                           f.DGVOperadores.CurrentCell = f.DGVOperadores.Rows(Linha).Cells("Column1")
                           ' OnCellClick is protected, so it is reached by reflection. The
                           ' arguments name Column1's index and the row.
                           GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DGVOperadores, New Object() {New DataGridViewCellEventArgs(f.Column1.Index, Linha)})
                       End Sub)
    End Sub

    Private Shared Function Mostrou(Texto As String) As Boolean
        ' The list is locked while it is searched. Contains looks for a whole recorded message,
        ' not part of one.
        SyncLock Programa.Mensagens
            Return Programa.Mensagens.Contains(Texto)
        End SyncLock
    End Function

    Private Shared Function Lista(f As CYRELIN.FrmOperadoresV2) As String()
        ' Rows are read in the grid's own order as "number name", for example "251 Operador
        ' Lista".
        Return Programa.Ler(Function() f.DGVOperadores.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Numero").Value & " " & r.Cells("Nome").Value)).ToArray())
    End Function

    Private Shared Function NaTabela() As String()
        ' Sorting on CAST(NUMERO AS INT) orders the numbers as numbers, not as text. Each row's
        ' fields are joined with spaces, so an empty password leaves a double space, as in "253
        ' Operador Outro  False", and ADMIN reads as True or False.
        Return Programa.Consultar("SELECT NUMERO, NOME, PASSWORD, ADMIN FROM UTILIZADORES WHERE CODEMPRESA = @p0 ORDER BY CAST(NUMERO AS INT)", Empresa()).Rows.Cast(Of DataRow).
            Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub NovoOfereceONumeroSeguinteEGravaDoisOperadores()
        Dim Antes = Guardar("UTILIZADORES")
        Try
            ' With one existing operator numbered 251, NOVO is expected to offer 252.
            Operadores(251, "Operador Lista")
            Dim f = Abrir()
            ' GRAVAR stays hidden until something on the screen changes.
            Assert.False(Programa.Ler(Function() f.LblGravar.Visible))

            Clicar(f.LblNovo)
            ' NOVO clears the boxes. Its check boxes start unticked, even though the seeded
            ' operator has both set.
            Assert.Equal({"252", "", ""}, Programa.Ler(Function() {f.TxtCodigo.Text, f.TxtDescricao.Text, f.TxtPassword.Text}))
            Assert.Equal({False, False}, Programa.Ler(Function() {f.ChkAlterarPrecoseArtigos.Checked, f.ChkFecharConta.Checked}))
            Programa.Escrever(f.TxtDescricao, "Operador Novo")
            Programa.Escrever(f.TxtPassword, "9999")
            ' Ticking admin is what makes operator 252 read "9999 True" in the table below.
            Clicar(f.ChkAdministrador)
            Clicar(f.LblGravar)
            Assert.True(Mostrou("Operador inserido com sucesso!"))
            Assert.Equal({"252", "Operador Novo"}, Programa.Ler(Function() {f.TxtCodigo.Text, f.TxtDescricao.Text}))

            Clicar(f.LblNovo)
            ' The next number follows the operator just saved: 252 + 1 = 253.
            Assert.Equal("253", Programa.Ler(Function() f.TxtCodigo.Text))
            Programa.Escrever(f.TxtDescricao, "Operador Outro")
            Clicar(f.LblGravar)

            ' No password was typed for 253, so it is stored empty and shows as the double space
            ' before False.
            Assert.Equal({"251 Operador Lista 1234 False", "252 Operador Novo 9999 True", "253 Operador Outro  False"}, NaTabela())
            Assert.Equal({"251 Operador Lista", "252 Operador Novo", "253 Operador Outro"}, Lista(f))
            Assert.Equal("Total de 3 Operadores", Programa.Ler(Function() f.LblContador.Text))
        Finally
            Repor("UTILIZADORES", Antes)
        End Try
    End Sub

    <Fact>
    Public Sub EscreverNumOperadorMostraGravarEAltera()
        Dim Antes = Guardar("UTILIZADORES")
        Try
            Operadores(251, "Operador Lista", 252, "Operador Dois")
            ' Another company's operator with the same number is not touched by the edit.
            Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'")
            ' The other company's row sets only three columns and shares number 252 with the
            ' operator being edited.
            Programa.Executar("INSERT INTO UTILIZADORES (CODEMPRESA, NUMERO, NOME) VALUES ('ZZOP', 252, 'De Outra')")
            Dim f = Abrir()
            ' Making row 1 current (operator 252) fills the boxes from that row.
            Programa.Fazer(Sub() f.DGVOperadores.CurrentCell = f.DGVOperadores.Rows(1).Cells("Nome"))
            Assert.Equal({"252", "Operador Dois", "1234"}, Programa.Ler(Function() {f.TxtCodigo.Text, f.TxtDescricao.Text, f.TxtPassword.Text}))
            Assert.Equal({False, True, True, 2}, Programa.Ler(Function() New Object() {f.ChkAdministrador.Checked, f.ChkAlterarPrecoseArtigos.Checked, f.ChkFecharConta.Checked, f.CmbRArtigos.SelectedIndex}))
            ' Choosing a row alone does not show GRAVAR.
            Assert.False(Programa.Ler(Function() f.LblGravar.Visible))

            ' An edit dropped with CANCELAR leaves the box to show GRAVAR when typed in again.
            Programa.Escrever(f.TxtDescricao, "X")
            Clicar(f.LblCancela)
            Programa.Escrever(f.TxtDescricao, " Editado")
            ' The cancelled "X" is gone. The new text follows the original name, which shows that
            ' CANCELAR restored the box.
            Assert.Equal("Operador Dois Editado", Programa.Ler(Function() f.TxtDescricao.Text))
            Assert.Same(f.TxtDescricao, Programa.Ler(Function() f.ActiveControl))
            ' PBGrava passes Clicar's visibility check, so typing after the cancel made the save
            ' control visible again.
            Clicar(f.PBGrava)
            Assert.True(Mostrou("Operador alterado com sucesso!"))
            Assert.Equal({"251 Operador Lista 1234 False", "252 Operador Dois Editado 1234 False"}, NaTabela())
            Assert.Equal({"251 Operador Lista", "252 Operador Dois Editado"}, Lista(f))
            Assert.Equal("Total de 2 Operadores", Programa.Ler(Function() f.LblContador.Text))
            ' The other company's 252 keeps its own name after the edit.
            Assert.Equal("De Outra", CStr(Programa.Consultar("SELECT NOME FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP' AND NUMERO = 252").Rows(0)(0)))
        Finally
            ' The 'ZZOP' row is removed before the company's rows are restored.
            Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'")
            Repor("UTILIZADORES", Antes)
        End Try
    End Sub

    <Fact>
    Public Sub OPrimeiroOperadorDaEmpresaGravaSemErro()
        Dim Antes = Guardar("UTILIZADORES")
        Try
            ' With no pairs, this leaves the company with no operators: the case of the very first
            ' operator.
            Operadores()
            Dim f = Abrir()
            Assert.Equal("Total de 0 Operadores", Programa.Ler(Function() f.LblContador.Text))
            Clicar(f.LblNovo)
            ' With no rows to follow, NOVO offers 1.
            Assert.Equal("1", Programa.Ler(Function() f.TxtCodigo.Text))
            Programa.Escrever(f.TxtDescricao, "Primeiro")
            Clicar(f.LblGravar)
            ' Exactly one message is recorded: the success, with no error before it.
            Assert.Equal({"Operador inserido com sucesso!"}, Programa.Mensagens)
            Assert.Equal({"1 Primeiro  False"}, NaTabela())
            Assert.Equal({"1 Primeiro"}, Lista(f))
        Finally
            Repor("UTILIZADORES", Antes)
        End Try
    End Sub

    <Fact>
    Public Sub EliminarTodosPerguntaAntesEEsvaziaSoAEmpresa()
        Dim Antes = Guardar("UTILIZADORES")
        Try
            Operadores(251, "Operador Lista", 252, "Operador Dois")
            Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'")
            Programa.Executar("INSERT INTO UTILIZADORES (CODEMPRESA, NUMERO, NOME) VALUES ('ZZOP', 251, 'De Outra')")
            Dim f = Abrir()
            Dim Pergunta As String = Nothing
            ' This builds the answer to the delete dialog for the chosen button. It returns False
            ' for any other form, so only FrmEliminarTOperadores counts as answered, and it keeps
            ' the question text in Pergunta.
            Dim Responder = Function(Botao As String) Function(d As Form)
                                                           If TypeOf d IsNot CYRELIN.FrmEliminarTOperadores Then Return False
                                                           Dim e = CType(d, CYRELIN.FrmEliminarTOperadores)
                                                           Pergunta = e.lblMsg.Text
                                                           Programa.Clicar(If(Botao = "Sim", e.BtnSim, e.BtnCancelar))
                                                           Return True
                                                       End Function

            ' After CANCELAR, both operators are still in the table.
            Clicar(f.PBDelete, Responder("Cancelar"))
            Assert.Equal("Pretende realmente eliminar todos os Operadores?", Pergunta)
            Assert.Equal(2, NaTabela().Length)

            ' After SIM, the company's operators are gone, while the 'ZZOP' row remains.
            Clicar(f.PBDelete, Responder("Sim"))
            Assert.Empty(NaTabela())
            Assert.Equal(1, Programa.Consultar("SELECT * FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'").Rows.Count)
            ' After deleting all, the screen is reopened as a new instance, so f is no longer the
            ' one shown.
            Dim Novo = Programa.Aberto(Of CYRELIN.FrmOperadoresV2)()
            Assert.NotSame(f, Novo)
            Assert.Equal("Total de 0 Operadores", Programa.Ler(Function() Novo.LblContador.Text))
        Finally
            Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'")
            Repor("UTILIZADORES", Antes)
        End Try
    End Sub

    <Fact>
    Public Sub OIconeDaLinhaPerguntaEEliminaSoEsseOperador()
        Dim Antes = Guardar("UTILIZADORES")
        Try
            Operadores(251, "Operador Lista", 252, "Operador Dois")
            Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'")
            Programa.Executar("INSERT INTO UTILIZADORES (CODEMPRESA, NUMERO, NOME) VALUES ('ZZOP', 252, 'De Outra')")
            Dim f = Abrir()
            ' The Delete key, as the keyboard sends it, takes no row out of the list.
            Programa.Fazer(Sub() GetType(DataGridView).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DGVOperadores,
                               New Object() {Message.Create(f.DGVOperadores.Handle, &H100, New IntPtr(Keys.Delete), IntPtr.Zero)}))
            Assert.Equal({"251 Operador Lista", "252 Operador Dois"}, Lista(f))

            ClicarEliminar(f, 1)
            ' The question names the operator's number and name. It is shown in PnlMsg on the
            ' screen itself, not in a separate form.
            Assert.Equal("Deseja Eliminar o Operador ( 252 - Operador Dois ) ?", Programa.Ler(Function() f.lblMsg.Text))
            Clicar(f.BtnCancelar)
            Assert.False(Programa.Ler(Function() f.PnlMsg.Visible))
            Assert.Equal(2, NaTabela().Length)

            ' The second attempt on row 1 is answered with SIM.
            ClicarEliminar(f, 1)
            Clicar(f.BtnSim)
            Assert.False(Programa.Ler(Function() f.PnlMsg.Visible))
            Assert.Equal({"251 Operador Lista 1234 False"}, NaTabela())
            Assert.Equal({"251 Operador Lista"}, Lista(f))
            Assert.Equal("Total de 1 Operadores", Programa.Ler(Function() f.LblContador.Text))
            ' The other company's operator 252 survives the delete of this company's 252.
            Assert.Equal(1, Programa.Consultar("SELECT * FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'").Rows.Count)
        Finally
            Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'")
            Repor("UTILIZADORES", Antes)
        End Try
    End Sub

    <Fact>
    Public Sub PesquisarFiltraPorNumeroOuNomeEOIconeMostraTodos()
        Dim Antes = Guardar("UTILIZADORES")
        Try
            Operadores(251, "Ana", 252, "Rui", 253, "Caixa 252")
            Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'")
            Programa.Executar("INSERT INTO UTILIZADORES (CODEMPRESA, NUMERO, NOME) VALUES ('ZZOP', 252, 'De Outra')")
            Dim f = Abrir()
            ' Opening the screen records no message.
            Assert.Empty(Programa.Mensagens)
            Programa.Escrever(f.TxtProcurarOperadores, "252")
            ' "252" matches operator 252 by number and "Caixa 252" by name, but not 251 "Ana". The
            ' other company's 252 stays out.
            Assert.Equal({"252 Rui", "253 Caixa 252"}, Lista(f))

            Clicar(f.PBApagarPesquisa)
            ' The clear icon puts back the "Pesquisar" placeholder and the full list.
            Assert.Equal("Pesquisar", Programa.Ler(Function() f.TxtProcurarOperadores.Text))
            Assert.Equal({"251 Ana", "252 Rui", "253 Caixa 252"}, Lista(f))
        Finally
            Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = 'ZZOP'")
            Repor("UTILIZADORES", Antes)
        End Try
    End Sub

    <Fact>
    Public Sub UmOperadorCriadoNoEcraVaiParaOTerminal()
        ' Both tables are saved, because the test replaces this company's servers too.
        Dim Antes = Guardar("UTILIZADORES"), Servidores = Guardar("SERVIDORES")
        Try
            Programa.Executar("DELETE FROM SERVIDORES WHERE CODEMPRESA = @p0", Empresa())
            Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, TipoServidorPOS, ServidorPOS, ID) " &
                              "VALUES (0, 'Balança', '127.0.0.1', '7878', @p0, '127.0.0.17878', 0, '', '1')", Empresa())
            ' With no operators, the one created on the screen is the only one sent.
            Operadores()
            Dim f = Abrir()
            Clicar(f.LblNovo)
            Programa.Escrever(f.TxtDescricao, "Operador Do Ecra")
            Programa.Escrever(f.TxtPassword, "4321")
            Clicar(f.LblGravar)

            ' The send runs through FrmEnviarOperadores (PRÓXIMO) and then FrmEnviarOperadores2
            ' (ENVIAR).
            Clicar(f.LblEnviar)
            Clicar(Programa.Aberto(Of CYRELIN.FrmEnviarOperadores)().LblProximo)
            Clicar(Programa.Aberto(Of CYRELIN.FrmEnviarOperadores2)().LblEnviar)
            ' The test waits up to 120 s for the success message, pumping window messages every
            ' 200 ms. If time runs out, the loop simply ends and the request below decides the
            ' outcome.
            Dim Limite = Date.Now.AddSeconds(120)
            Do Until Mostrou("Operadores enviados com sucesso!") OrElse Date.Now > Limite
                Programa.Fazer(Sub() Application.DoEvents())
                Threading.Thread.Sleep(200)
            Loop

            ' The terminal's list is read directly over HTTP. Proxy = Nothing keeps the loopback
            ' request from going through a system proxy.
            Dim Pedido = CType(WebRequest.Create("http://127.0.0.1:7878/year/operadores?limit=100000"), HttpWebRequest)
            Pedido.Proxy = Nothing
            Dim NoTerminal As String
            Using Resposta = Pedido.GetResponse(), Leitor As New StreamReader(Resposta.GetResponseStream())
                NoTerminal = Leitor.ReadToEnd()
            End Using
            ' The name and password are checked as text in the terminal's JSON reply, spacing
            ' included. The password is matched in the form the terminal holds it, not as it was
            ' typed.
            Assert.Contains("""nome"": ""Operador Do Ecra""", NoTerminal)
            Assert.Contains("""password"": ""NDMyMQ==""", NoTerminal)
        Finally
            ' Servers are put back along with the operators, so the company's configuration is as
            ' it was found.
            Repor("SERVIDORES", Servidores)
            Repor("UTILIZADORES", Antes)
        End Try
    End Sub
End Class
