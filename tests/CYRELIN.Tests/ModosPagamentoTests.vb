Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text

''' <summary>
''' Outros › Modos de Pagamento: FrmModosPagamentoV2 lists, creates and edits the current
''' company's payment modes (MODOSPAGAMENTO), empties them through FrmEliminarTModosPagamento and
''' receives them from the terminal stand-in through FrmReceberModosPagamento(2). The Outros panel is
''' hidden in FREE: each test shows BtnOutros (a test-only step) to reach the entry and hides it again.
''' </summary>
<Collection("Programa")>
Public Class ModosPagamentoTests

    ''' <summary>
    ''' Every query, insert and delete in these tests is scoped with this company code, so rows that
    ''' belong to other companies are left alone.
    ''' </summary>
    Private Shared Function Empresa() As String
        Return Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
    End Function

    ''' <summary>
    ''' The screen of type T in the main window's PnlGlobal (screens the program takes off the panel
    ''' without closing them stay among the open forms, so they are not looked for there).
    ''' </summary>
    Private Shared Function NoPainel(Of T As Form)(Principal As CYRELIN.FrmPrincipalV2) As T
        ' Disposed instances are skipped so a screen closed with VOLTAR is not returned. When no
        ' live screen of type T is on the panel this gives Nothing, which the tests use to check
        ' that a screen has left.
        Return Programa.Ler(Function() Principal.PnlGlobal.Controls.OfType(Of T)().FirstOrDefault(Function(f) Not f.IsDisposed))
    End Function

    ''' <summary>Shows BtnOutros, opens the Outros panel and its Modos de Pagamento entry.</summary>
    Private Shared Function Abrir(Principal As CYRELIN.FrmPrincipalV2) As CYRELIN.FrmModosPagamentoV2
        ' BtnOutros must start hidden. If an earlier test left it visible because Fechar did not
        ' run, the next Abrir fails here.
        Assert.False(Programa.Ler(Function() Principal.BtnOutros.Visible))
        ' Making the button visible and both clicks happen in one Fazer call, so the Outros panel
        ' is open before LblModoPagamento is clicked.
        Programa.Fazer(Sub()
                           Principal.BtnOutros.Visible = True
                           Programa.Clicar(Principal.BtnOutros)
                           Programa.Clicar(Principal.LblModoPagamento)
                       End Sub)
        Dim Ecra = NoPainel(Of CYRELIN.FrmModosPagamentoV2)(Principal)
        Assert.NotNull(Ecra)
        Return Ecra
    End Function

    ''' <summary>Leaves with VOLTAR when the screen is still open, and hides BtnOutros again.</summary>
    Private Shared Sub Fechar(Principal As CYRELIN.FrmPrincipalV2)
        ' The screen is looked up before the Fazer call. When a test has already closed it, this
        ' is Nothing and only BtnOutros is hidden.
        Dim Ecra = NoPainel(Of CYRELIN.FrmModosPagamentoV2)(Principal)
        Programa.Fazer(Sub()
                           If Ecra IsNot Nothing Then Programa.Clicar(Ecra.LblCancelar)
                           Principal.BtnOutros.Visible = False
                       End Sub)
    End Sub

    Private Shared Function Numeros(Ecra As CYRELIN.FrmModosPagamentoV2) As String()
        ' Returns the numbers in grid display order, read from the "Numero" column. An empty grid
        ' gives an empty array.
        Return Programa.Ler(Function() Ecra.DGVModosPaga.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Numero").Value)).ToArray())
    End Function

    Private Shared Function Modos(Emp As String) As String()
        ' Each row becomes "number description type", ordered numerically by casting MPAY_NUMBER
        ' to INT, so "12" sorts after "2" and not between "1" and "2". For example, row 6, Vale, 2
        ' gives "6 Vale 2".
        Return Programa.Consultar("SELECT MPAY_NUMBER, DESCRICAO, TYPE FROM MODOSPAGAMENTO WHERE CODEMPRESA = @p0 ORDER BY CAST(MPAY_NUMBER AS INT)", Emp).
            Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0) & " " & r(1) & " " & r(2))).ToArray()
    End Function

    ''' <summary>The current company's only server: the terminal stand-in, on Porta.</summary>
    Private Shared Sub Servidor(Emp As String, Optional Porta As Integer = 7878)
        ' Deleting first leaves exactly one server row for the company, so the receive screens
        ' have only this address to use.
        Programa.Executar("DELETE FROM SERVIDORES WHERE CODEMPRESA = @p0", Emp)
        ' The parameters are @p0 company, @p1 the port as text and @p2 a code made by joining IP
        ' and port. For example, port 7879 gives "127.0.0.17879".
        Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, TipoServidorPOS, ServidorPOS, ID) " &
                          "VALUES (0, 'Balança', '127.0.0.1', @p1, @p0, @p2, 0, '', '1')", Emp, CStr(Porta), "127.0.0.1" & Porta)
    End Sub

    <Fact>
    Public Sub CriaDoisModosEEditaUm()
        Dim Principal = Programa.Entrar()
        Dim Emp = Empresa()
        ' The table is emptied and only mode 4 is seeded, so the numbers NOVO offers can be
        ' checked as 5 and then 6.
        Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA = @p0", Emp)
        Programa.Executar("INSERT INTO MODOSPAGAMENTO (CODEMPRESA, MPAY_NUMBER, DESCRICAO, TYPE) VALUES (@p0, '4', 'Numerário', 0)", Emp)
        Try
            ' Clearing here means Programa.Mensagens holds only the messages from what follows,
            ' which the count of inserts below relies on.
            Programa.Limpar()
            Dim Ecra = Abrir(Principal)
            Assert.Equal({"4"}, Numeros(Ecra))

            ' NOVO offers the next number; GRAVAR inserts with the chosen Tipo (Entrada/Saída, then Oculto).
            For Each Novo In {New With {.Nome = "Multibanco", .Tipo = 0}, New With {.Nome = "Vale", .Tipo = 2}}
                ' LblNovo must be clicked before editing. The check right after confirms that
                ' GRAVAR becomes visible only at that point.
                Programa.Fazer(Sub() Programa.Clicar(Ecra.LblNovo))
                Assert.True(Programa.Ler(Function() Ecra.LblGravar.Visible))
                Programa.Fazer(Sub()
                                   Ecra.TxtDescricao.Text = Novo.Nome
                                   ' The combo index is saved unchanged as TYPE, as the expected
                                   ' rows "5 Multibanco 0" and "6 Vale 2" show.
                                   Ecra.CmbTipos.SelectedIndex = Novo.Tipo
                                   Programa.Clicar(Ecra.LblGravar)
                               End Sub)
            Next
            Assert.Equal({"4 Numerário 0", "5 Multibanco 0", "6 Vale 2"}, Modos(Emp))
            ' The messages are counted by text because only the two GRAVAR clicks should each
            ' produce one insert message.
            Assert.Equal(2, Programa.Mensagens.Where(Function(m) m = "Modo de pagamento inserido com sucesso!").Count())
            Assert.Equal({"4", "5", "6"}, Numeros(Ecra))
            ' After saving, GRAVAR stays hidden until a new edit shows it.
            Assert.False(Programa.Ler(Function() Ecra.LblGravar.Visible))

            ' A row loads into the editor; a chosen Tipo and a typed name show GRAVAR, which updates it.
            Programa.Fazer(Sub() Ecra.DGVModosPaga.CurrentCell = Ecra.DGVModosPaga.Rows(2).Cells("Descricao"))
            ' Row index 2 is mode 6 because the grid lists 4, 5, 6, and its TYPE 2 loads into the
            ' combo as "Oculto".
            Assert.Equal({"6", "Vale", "Oculto"}, Programa.Ler(Function() {Ecra.TxtCodigo.Text, Ecra.TxtDescricao.Text, Ecra.CmbTipos.Text}))
            Assert.False(Programa.Ler(Function() Ecra.LblGravar.Visible))
            Programa.Fazer(Sub()
                               Ecra.CmbTipos.SelectedIndex = 1
                               ' Setting SelectedIndex in code does not raise
                               ' SelectionChangeCommitted. The protected
                               ' OnSelectionChangeCommitted is therefore invoked by reflection, so
                               ' the screen's handler runs as it would for a user's choice.
                               GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ecra.CmbTipos, New Object() {EventArgs.Empty})
                           End Sub)
            Assert.True(Programa.Ler(Function() Ecra.LblGravar.Visible))
            ' Cleared again so the next check can expect exactly one message, the update
            ' confirmation.
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Ecra.TxtDescricao.Text = "Vale de oferta"
                               ' Setting Text in code leaves Modified False, so it is set by hand
                               ' to make the screen treat the name as typed.
                               Ecra.TxtDescricao.Modified = True
                               Programa.Clicar(Ecra.LblGravar)
                           End Sub)
            Assert.Equal({"Modo de pagamento alterado com sucesso!"}, Programa.Mensagens.ToArray())
            ' Mode 6 gets the new name and combo index 1 as TYPE. The other two rows are
            ' untouched.
            Assert.Equal({"4 Numerário 0", "5 Multibanco 0", "6 Vale de oferta 1"}, Modos(Emp))
            ' After the update, row 6 is still the grid's current row.
            Assert.Equal("6", Programa.Ler(Function() CStr(Ecra.DGVModosPaga.CurrentRow.Cells("Numero").Value)))

            ' VOLTAR returns to the organisation chart.
            Programa.Fazer(Sub() Programa.Clicar(Ecra.LblCancelar))
            ' VOLTAR disposes the screen rather than only removing it, and the organisation chart
            ' takes its place on PnlGlobal.
            Assert.True(Programa.Ler(Function() Ecra.IsDisposed))
            Assert.Null(NoPainel(Of CYRELIN.FrmModosPagamentoV2)(Principal))
            Assert.NotNull(NoPainel(Of CYRELIN.FrmOrganigramaV3)(Principal))
        Finally
            ' After a successful run Fechar finds no live screen and only hides BtnOutros. After a
            ' failure it clicks VOLTAR first.
            Fechar(Principal)
            Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA = @p0", Emp)
        End Try
    End Sub

    <Fact>
    Public Sub EliminarTodosPedeEEsvaziaSoOsDaEmpresa()
        Dim Principal = Programa.Entrar()
        Dim Emp = Empresa()
        ' A random company code, "X" plus six hex digits. Its single row must survive the current
        ' company's delete-all.
        Dim Outra = "X" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA = @p0", Emp)
        For Each Codigo In {"1", "2"}
            Programa.Executar("INSERT INTO MODOSPAGAMENTO (CODEMPRESA, MPAY_NUMBER, DESCRICAO, TYPE) VALUES (@p0, @p1, 'Modo', 0)", Emp, Codigo)
        Next
        Programa.Executar("INSERT INTO MODOSPAGAMENTO (CODEMPRESA, MPAY_NUMBER, DESCRICAO, TYPE) VALUES (@p0, '1', 'Outra', 0)", Outra)
        Try
            Dim Ecra = Abrir(Principal)
            ' The prompt's CANCELAR keeps them; its ELIMINAR deletes the company's and shows the screen again, empty.
            For Each Botao In {"BtnCancelar", "BtnSim"}
                Dim Perguntou As Boolean = False
                ' The callback handles the FrmEliminarTModosPagamento prompt that PBDelete opens:
                ' it records that the prompt appeared and clicks the chosen button. For any other
                ' form it returns False.
                Programa.Fazer(Sub() Programa.Clicar(Ecra.PBDelete),
                               Function(f)
                                   If TypeOf f IsNot CYRELIN.FrmEliminarTModosPagamento Then Return False
                                   Perguntou = True
                                   ' The prompt's buttons are reached through private fields named
                                   ' with a leading underscore, e.g. "_BtnSim", read by
                                   ' reflection.
                                   CType(f.GetType().GetField("_" & Botao, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button).PerformClick()
                                   Return True
                               End Function)
                Assert.True(Perguntou)
                ' After CANCELAR both rows must remain. After BtnSim the loop ends and the checks
                ' below apply.
                If Botao = "BtnCancelar" Then Assert.Equal(2, Modos(Emp).Length)
            Next
            Assert.Empty(Modos(Emp))
            Assert.Single(Modos(Outra))
            ' The screen is looked up again because deleting shows it anew, so the earlier
            ' reference is not relied on.
            Ecra = NoPainel(Of CYRELIN.FrmModosPagamentoV2)(Principal)
            Assert.NotNull(Ecra)
            Assert.Empty(Numeros(Ecra))
        Finally
            Fechar(Principal)
            ' Both company codes are cleaned so the random one leaves no row behind.
            Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA IN (@p0, @p1)", Emp, Outra)
        End Try
    End Sub

    <Fact>
    Public Sub IconeDaLinhaPedeEEliminaSoEsseModo()
        Dim Principal = Programa.Entrar()
        Dim Emp = Empresa()
        Dim Outra = "X" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA = @p0", Emp)
        For Each Modo In {New With {.Emp = Emp, .Num = "1", .Nome = "Numerário"}, New With {.Emp = Emp, .Num = "2", .Nome = "Vale"}, New With {.Emp = Outra, .Num = "1", .Nome = "Outra"}}
            Programa.Executar("INSERT INTO MODOSPAGAMENTO (CODEMPRESA, MPAY_NUMBER, DESCRICAO, TYPE) VALUES (@p0, @p1, @p2, 0)", Modo.Emp, Modo.Num, Modo.Nome)
        Next
        Try
            Dim Ecra = Abrir(Principal)
            ' A click on the first row's delete icon: the cell becomes current, then CellClick.
            Programa.Fazer(Sub()
                               Dim Grelha = Ecra.DGVModosPaga
                               ' Making the Column1 cell of row 0 current first matches a real
                               ' click, where the cell becomes current before CellClick fires.
                               Grelha.CurrentCell = Grelha.Rows(0).Cells("Column1")
                               ' OnCellClick is protected, so reflection raises CellClick with
                               ' Column1's index and row 0.
                               GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grelha, New Object() {New DataGridViewCellEventArgs(Grelha.Columns("Column1").Index, 0)})
                           End Sub)
            ' The question appears in the screen's own PnlMsg rather than a separate form.
            Assert.True(Programa.Ler(Function() Ecra.PnlMsg.Visible))
            ' The question names row 0 by number and description: "1 - Numerário".
            Assert.Equal("Deseja Eliminar o Modo de pagamento ( 1 - Numerário ) ?", Programa.Ler(Function() Ecra.lblMsg.Text))
            Programa.Fazer(Sub() Programa.Clicar(Ecra.BtnSim))
            Assert.Equal({"2 Vale 0"}, Modos(Emp))
            Assert.Single(Modos(Outra))
            Assert.Equal({"2"}, Numeros(Ecra))
            ' With one of the two modes deleted, the counter reads 1.
            Assert.Equal("Total de 1 Modos de pagamento", Programa.Ler(Function() Ecra.LblContador.Text))
            Assert.False(Programa.Ler(Function() Ecra.PnlMsg.Visible))
        Finally
            Fechar(Principal)
            Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA IN (@p0, @p1)", Emp, Outra)
        End Try
    End Sub

    <Fact>
    Public Sub PesquisaPorNumeroOuNomeELimpa()
        Dim Principal = Programa.Entrar()
        Dim Emp = Empresa()
        Dim Outra = "X" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA = @p0", Emp)
        ' Numbers 1, 2 and 12, plus another company's "Multibanco", keep each search case
        ' distinct.
        For Each Modo In {New With {.Emp = Emp, .Num = "1", .Nome = "Numerário"}, New With {.Emp = Emp, .Num = "2", .Nome = "Multibanco"}, New With {.Emp = Emp, .Num = "12", .Nome = "Vale"}, New With {.Emp = Outra, .Num = "3", .Nome = "Multibanco"}}
            Programa.Executar("INSERT INTO MODOSPAGAMENTO (CODEMPRESA, MPAY_NUMBER, DESCRICAO, TYPE) VALUES (@p0, @p1, @p2, 0)", Modo.Emp, Modo.Num, Modo.Nome)
        Next
        Try
            Dim Ecra = Abrir(Principal)
            ' The box lists the company's modes whose number or name holds the text; its clear icon lists them all.
            Programa.Fazer(Sub() Ecra.TxtProcurarTaxas.Text = "2")
            Assert.Equal({"2", "12"}, Numeros(Ecra))
            ' "banco" matches only mode 2, "Multibanco". The other company's Multibanco, number 3,
            ' is not listed.
            Programa.Fazer(Sub() Ecra.TxtProcurarTaxas.Text = "banco")
            Assert.Equal({"2"}, Numeros(Ecra))
            ' The clear icon lists all three modes again and puts back the "Pesquisar" text.
            Programa.Fazer(Sub() Programa.Clicar(Ecra.PBApagarPesquisa))
            Assert.Equal({"1", "2", "12"}, Numeros(Ecra))
            Assert.Equal("Pesquisar", Programa.Ler(Function() Ecra.TxtProcurarTaxas.Text))
        Finally
            Fechar(Principal)
            Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA IN (@p0, @p1)", Emp, Outra)
        End Try
    End Sub

    <Fact>
    Public Sub RecebeModosDoTerminalPorPaginas()
        Dim Principal = Programa.Entrar()
        Dim Emp = Empresa()
        ' The default port 7878 is the one the POST below is sent to.
        Servidor(Emp)
        ' The terminal holds 105 payment modes (two pages): 7 changed there, 105 not yet here.
        Dim Corpo As New StringBuilder
        For i = 1 To 105
            If Corpo.Length > 0 Then Corpo.Append(",")
            ' The type is i Mod 3, so i = 7 gives type 1 and i = 105 gives type 0. These match "7
            ' Terminal 7 1" and "105 Terminal 105 0" checked later.
            Corpo.Append("{""mpay_number"": " & i & ", ""descricao"": ""Terminal " & i & """, ""type"": " & (i Mod 3) & "}")
        Next
        Dim Pedido = CType(WebRequest.Create("http://127.0.0.1:7878/year/modospagamento"), HttpWebRequest)
        Pedido.Method = "POST"
        ' No proxy, so the request goes straight to 127.0.0.1.
        Pedido.Proxy = Nothing
        Dim Bytes = Encoding.UTF8.GetBytes("[" & Corpo.ToString() & "]")
        Using s = Pedido.GetRequestStream()
            s.Write(Bytes, 0, Bytes.Length)
        End Using
        ' Closing the response releases the connection. GetResponse throws on an error status, so
        ' a refused upload fails the test before the database setup.
        Pedido.GetResponse().Close()
        Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA = @p0", Emp)
        ' Local mode 7 "Antigo" must end up as the terminal's "Terminal 7" with type 1. The count
        ' of 105 shows it is replaced, not duplicated.
        Programa.Executar("INSERT INTO MODOSPAGAMENTO (CODEMPRESA, MPAY_NUMBER, DESCRICAO, TYPE) VALUES (@p0, '7', 'Antigo', 0)", Emp)
        Try
            Programa.Limpar()
            Dim Ecra = Abrir(Principal)
            Programa.Fazer(Sub() Programa.Clicar(Ecra.LblReceber))
            Dim Passo1 = NoPainel(Of CYRELIN.FrmReceberModosPagamento)(Principal)
            Assert.NotNull(Passo1)
            Programa.Fazer(Sub() Programa.Clicar(Passo1.LblReceber), Segundos:=120)
            ' Receiving completes after the click returns, so messages are polled for up to 60
            ' seconds. On timeout the assertion reports every message collected so far. Running
            ' DoEvents through Fazer between polls lets pending window work proceed.
            Dim Limite = Date.Now.AddSeconds(60)
            Do Until Programa.Mensagens.Contains("Modos de pagamento recebidos com sucesso!")
                Assert.True(Date.Now < Limite, "Mensagens: " & String.Join(" | ", Programa.Mensagens))
                Programa.Fazer(Sub() Application.DoEvents())
                Threading.Thread.Sleep(200)
            Loop
            Dim Recebidos = Modos(Emp)
            Assert.Equal(105, Recebidos.Length)
            Assert.Contains("7 Terminal 7 1", Recebidos)
            Assert.Contains("105 Terminal 105 0", Recebidos)
            ' The second step shows how many modes were sent, in TxtEnviados.
            Dim Passo2 = NoPainel(Of CYRELIN.FrmReceberModosPagamento2)(Principal)
            Assert.Equal("105", Programa.Ler(Function() Passo2.TxtEnviados.Text))

            ' CONCLUIR shows the list with them.
            Programa.Fazer(Sub() Programa.Clicar(Passo2.LblConcluir))
            ' CONCLUIR puts the list screen back on the panel with all 105 rows.
            Assert.Equal(105, Numeros(NoPainel(Of CYRELIN.FrmModosPagamentoV2)(Principal)).Length)
        Finally
            Fechar(Principal)
            Programa.Executar("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA = @p0", Emp)
        End Try
    End Sub

    <Fact>
    Public Sub TerminalParadoVoltaALista()
        Dim Principal = Programa.Entrar()
        Dim Emp = Empresa()
        ' The server row points at port 7879, where no terminal listens in this test, so
        ' connecting fails.
        Servidor(Emp, 7879)
        Try
            Programa.Limpar()
            Dim Ecra = Abrir(Principal)
            Programa.Fazer(Sub() Programa.Clicar(Ecra.LblReceber))
            Dim Passo1 = NoPainel(Of CYRELIN.FrmReceberModosPagamento)(Principal)
            Programa.Fazer(Sub() Programa.Clicar(Passo1.LblReceber), Segundos:=120)
            ' Exactly one message is shown: the connection error.
            Assert.Equal({"Não é possível estabelecer ligação com servidor remoto!"}, Programa.Mensagens.ToArray())
            Assert.NotEqual("", Programa.Ler(Function() CYRELIN.ClsReceberModosPagamento.Controlo))
            ' The list screen comes back and the second step never appears.
            Assert.NotNull(NoPainel(Of CYRELIN.FrmModosPagamentoV2)(Principal))
            Assert.Null(NoPainel(Of CYRELIN.FrmReceberModosPagamento2)(Principal))
        Finally
            Fechar(Principal)
            ' The server row is restored on the default port 7878 for the other tests.
            Servidor(Emp)
        End Try
    End Sub
End Class
