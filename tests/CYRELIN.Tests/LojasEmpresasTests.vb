''' <summary>
''' Companies (FrmEmpresasV2), stores (FrmLojasV2), sections (FrmDepartamentosV2), the org chart and
''' the current company chosen in the main window's company combo. The store and section tests work
''' in a company of their own, made current through that combo, so the FREE limit of one store per
''' company and the other tests' rows don't meet.
''' </summary>
<Collection("Programa")>
Public Class LojasEmpresasTests

    ''' <summary>
    ''' One generator is shared by every call. Because the class is in the "Programa" collection,
    ''' xUnit does not run its tests in parallel with each other, so no two calls reach the
    ''' generator at once.
    ''' </summary>
    Private Shared ReadOnly Sorte As New Random()

    ''' <summary>A company code no row uses yet, numeric as the screens sort them.</summary>
    Friend Shared Function CodigoLivre() As String
        ' Retries until the database has no company with the drawn code. Next(9000, 10000)
        ' excludes its upper bound, so the codes run from "9000" to "9999" as strings, the form
        ' CODEMPRESA is compared in.
        Do
            Dim Codigo = CStr(Sorte.Next(9000, 10000))
            ' The free code is not reserved here: it stays free only until the caller inserts it,
            ' usually right after.
            If Programa.Consultar("SELECT 1 FROM EMPRESAS WHERE CODEMPRESA = @p0", Codigo).Rows.Count = 0 Then Return Codigo
        Loop
    End Function

    ''' <summary>
    ''' Reads the first row flagged EMPRESAATUAL = 1. With no flagged company, Rows(0) throws
    ''' instead of returning Nothing.
    ''' </summary>
    Friend Shared Function EmpresaAtual() As String
        Return CStr(Programa.Consultar("SELECT CODEMPRESA FROM EMPRESAS WHERE EMPRESAATUAL = 1").Rows(0)(0))
    End Function

    ''' <summary>
    ''' The combo lists company names, not codes, so Restaurar needs this lookup to choose a company
    ''' by code. An unknown code throws on Rows(0).
    ''' </summary>
    Private Shared Function Nome(Codigo As String) As String
        Return CStr(Programa.Consultar("SELECT NOMEEMPRESA FROM EMPRESAS WHERE CODEMPRESA = @p0", Codigo).Rows(0)(0))
    End Function

    ''' <summary>Chooses the company called NomeEmpresa in the main window's combo, as the user does.</summary>
    Private Shared Sub Escolher(Principal As CYRELIN.FrmPrincipalV2, NomeEmpresa As String)
        ' Runs on the program's UI thread through Fazer, so the combo's own selection handling
        ' switches the company. EscolherEmpresaNoComboMarcaSoEssaComoAtual checks that this leaves
        ' just that company flagged. The name must already be among the combo's items.
        Programa.Fazer(Sub() Principal.CmbEmpresas.SelectedItem = NomeEmpresa)
    End Sub

    ''' <summary>
    ''' Adds the company Codigo and makes it current: a menu entry lists the companies again in the
    ''' combo, where it is chosen. Returns the code of the company that was current.
    ''' </summary>
    Private Shared Function UsarNovaEmpresa(Principal As CYRELIN.FrmPrincipalV2, Codigo As String) As String
        ' Captured before the insert and before the switch, so Restaurar can make this company
        ' current again afterwards.
        Dim Anterior = EmpresaAtual()
        ' Inserted with EmpresaAtual 0: the combo choice, not the insert, makes it current. The
        ' name "EMPRESA " & Codigo is the text Escolher then looks for in the combo.
        Programa.Executar("INSERT INTO EMPRESAS (CodEmpresa, NomeEmpresa, NCD, AnoAtual, TamCodArtigo, TamCodFamilia, EmpresaAtual) VALUES (@p0, @p1, '2', '2026', '5', '2', 0)",
                          Codigo, "EMPRESA " & Codigo)
        ' The stores entry of the menu lists the companies again in the combo. Without it the
        ' just-inserted name would not be an item yet, and choosing it would not switch companies.
        Programa.Fazer(Sub() Programa.Clicar(Principal.BtnLojas))
        Escolher(Principal, "EMPRESA " & Codigo)
        Return Anterior
    End Function

    ''' <summary>Makes Anterior current again and drops the company Codigo with its stores and sections.</summary>
    Private Shared Sub Restaurar(Principal As CYRELIN.FrmPrincipalV2, Anterior As String, Codigo As String)
        ' Switches back before any delete, so the current flag is already on Anterior when the
        ' company row goes. The name comes from the database, as the combo shows it.
        Escolher(Principal, Nome(Anterior))
        ' Only the company row, its stores (IP) and its sections (CAIXAIP) go. Tests that add
        ' SERVIDORES or BM5CAIXAIP rows delete those in their own Finally blocks.
        For Each Tabela In {"EMPRESAS", "IP", "CAIXAIP"}
            ' Table names come from the fixed list above; the company code goes in as the @p0
            ' parameter.
            Programa.Executar("DELETE FROM " & Tabela & " WHERE CODEMPRESA = @p0", Codigo)
        Next
        ' Called on the UI thread through Fazer, like the program's other code, and only after the
        ' rows are gone, so it sees EMPRESAS without Codigo.
        Programa.Fazer(Sub() CYRELIN.MdlGeral.CEmpresas())
    End Sub

    ''' <summary>The screen of type T the main window shows in its panel (screens it has left may stay open, unseen).</summary>
    Friend Shared Function Ecra(Of T As Form)(Principal As CYRELIN.FrmPrincipalV2) As T
        ' Looks only among the panel's direct controls. SingleOrDefault gives Nothing when no form
        ' of type T is there and throws if two are. Callers fetch the screen again after actions
        ' that reopen it, since the instance they held may no longer be the one shown.
        Return Programa.Ler(Function() Principal.PnlGlobal.Controls.OfType(Of T)().SingleOrDefault())
    End Function

    ''' <summary>A control of a screen by its name, e.g. a card's "PBDelEmp3".</summary>
    Private Shared Function Controlo(Ecra As Form, NomeControlo As String) As Control
        ' With searchAllChildren True, Find also looks inside panels and nested containers. (0)
        ' throws when no control has that name, for example "PBDelEmp0" when Cartao found no card.
        Return Programa.Ler(Function() Ecra.Controls.Find(NomeControlo, True)(0))
    End Function

    ''' <summary>The card (1 to 18) whose code label shows Codigo, 0 when none does.</summary>
    Private Shared Function Cartao(Ecra As Form, Codigo As String) As Integer
        ' The screens have a fixed 18 cards, each with a numbered code label "LblCodEmpresa1" to
        ' "LblCodEmpresa18". A company beyond the eighteenth is on no card.
        For i = 1 To 18
            Dim Etiqueta = Controlo(Ecra, "LblCodEmpresa" & i)
            ' Each label is read in its own Ler call on the UI thread. The first card whose text
            ' equals Codigo wins.
            If Programa.Ler(Function() Etiqueta.Text) = Codigo Then Return i
        Next
        ' Callers treat 0 as "no card", for instance to assert that a deleted company's card is
        ' gone.
        Return 0
    End Function

    Private Shared Function Combo(Principal As CYRELIN.FrmPrincipalV2) As List(Of String)
        ' Copies the items into a new list, so later changes to the combo do not show in the
        ' returned value.
        Return Programa.Ler(Function() Principal.CmbEmpresas.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToList())
    End Function

    <Fact>
    Public Sub EmpresaCriadaGravadaListadaEEliminadaPeloCartao()
        Dim Principal = Programa.Entrar()
        ' The code box is disabled: NOVO gives the highest code plus one.
        Dim Codigo = CStr(Programa.Consultar("SELECT CODEMPRESA FROM EMPRESAS").Rows.Cast(Of DataRow).Max(Function(r) CInt(r(0))) + 1)
        Dim NomeNovo = "NOVA EMPRESA " & Codigo
        Try
            ' Empties the recorded messages, so UltimaMensagem can only return a message raised
            ' from here on.
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.PBEmpresa))
            Dim Empresas = Ecra(Of CYRELIN.FrmEmpresasV2)(Principal)
            ' The cards fill on opening, one per company in code order.
            Dim Codigos = Programa.Consultar("SELECT CODEMPRESA FROM EMPRESAS ORDER BY CAST(CODEMPRESA AS INT)").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToList()
            Assert.True(Programa.Ler(Function() Empresas.PnlEmpresas.Visible))
            ' Math.Min stops at the 18 cards there are. With fewer companies, only that many
            ' labels are compared.
            For i = 1 To Math.Min(Codigos.Count, 18)
                Dim Etiqueta = Controlo(Empresas, "LblCodEmpresa" & i)
                Assert.Equal(Codigos(i - 1), Programa.Ler(Function() Etiqueta.Text))
            Next

            Assert.False(Programa.Ler(Function() Empresas.TxtCodigo.Enabled))
            ' NOVO fills the disabled code box, which is why the expected code was computed
            ' beforehand instead of typed.
            Programa.Fazer(Sub() Programa.Clicar(Empresas.LblNovo))
            Assert.Equal(Codigo, Programa.Ler(Function() Empresas.TxtCodigo.Text))
            Programa.Fazer(Sub()
                               Empresas.TxtDescricao.Text = NomeNovo
                               ' These two combo texts end up as TAMCODARTIGO '6' and
                               ' TAMCODFAMILIA '3', which the count query after the save checks.
                               Empresas.CmbArtigos.Text = "6"
                               Empresas.CmbFamilias.Text = "3"
                               Programa.Clicar(Empresas.PBGrava)
                           End Sub)
            Assert.Equal("Empresa inserida com sucesso!", Programa.UltimaMensagem())
            ' EMPRESAATUAL = 0 in the query shows the save does not make the new company current.
            Assert.Equal(1, Programa.Consultar("SELECT * FROM EMPRESAS WHERE CODEMPRESA = @p0 AND NOMEEMPRESA = @p1 AND TAMCODARTIGO = '6' AND TAMCODFAMILIA = '3' AND EMPRESAATUAL = 0",
                                               Codigo, NomeNovo).Rows.Count)

            ' The screen opens again with the new company on a card, in the list and in the main window's combo.
            Empresas = Ecra(Of CYRELIN.FrmEmpresasV2)(Principal)
            ' The card is found by its code label rather than assumed from the code order. A 0
            ' here fails the next assertion before any control lookup.
            Dim Novo = Cartao(Empresas, Codigo)
            Assert.NotEqual(0, Novo)
            ' Card 1's name label has no number while the others have one. Novo = 1 gives
            ' "LblNomeEmpresa", Novo = 4 gives "LblNomeEmpresa4".
            Dim EtiquetaNome = Controlo(Empresas, "LblNomeEmpresa" & If(Novo = 1, "", CStr(Novo)))
            Assert.Equal(NomeNovo, Programa.Ler(Function() EtiquetaNome.Text))
            Assert.Contains(Codigo, Programa.Ler(Function() Empresas.DGVEmpresas.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("CodEmpresa").Value)).ToList()))
            Assert.Contains(NomeNovo, Combo(Principal))

            ' The company in use is refused; the new one's delete icon deletes it.
            Dim Atual = EmpresaAtual()
            ' The current company must sit on one of the 18 cards. Otherwise Cartao returns 0 and
            ' Controlo throws on "PBDelEmp0".
            Dim IconeAtual = Controlo(Empresas, "PBDelEmp" & Cartao(Empresas, Atual))
            Programa.Fazer(Sub() Programa.Clicar(IconeAtual))
            Assert.Equal("Não pode eliminar a empresa em uso", Programa.UltimaMensagem())
            Assert.Equal(1, Programa.Consultar("SELECT * FROM EMPRESAS WHERE CODEMPRESA = @p0", Atual).Rows.Count)

            Dim IconeNovo = Controlo(Empresas, "PBDelEmp" & Novo)
            ' GetActiveTcpConnections covers the whole machine. The before and after counts are
            ' only comparable while no other process opens or closes connections to port 1433 in
            ' between.
            Dim Ligacoes = LigacoesAbertas()
            Programa.Fazer(Sub() Programa.Clicar(IconeNovo))
            ' Nothing was queued in Respostas, and the question still leads to the delete, as the
            ' row count that follows shows.
            Assert.Equal("Deseja Eliminar a Empresa ( " & Codigo & " - " & NomeNovo & " ) ?", Programa.UltimaMensagem())
            ' The delete leaves no connection to the database open.
            Assert.Equal(Ligacoes, LigacoesAbertas())
            Assert.Equal(0, Programa.Consultar("SELECT * FROM EMPRESAS WHERE CODEMPRESA = @p0", Codigo).Rows.Count)
            Assert.DoesNotContain(NomeNovo, Combo(Principal))
            ' The screen is fetched again, because the delete reopens it.
            Assert.Equal(0, Cartao(Ecra(Of CYRELIN.FrmEmpresasV2)(Principal), Codigo))
        Finally
            ' Runs whether or not the save happened; deleting a code with no row does nothing.
            Programa.Executar("DELETE FROM EMPRESAS WHERE CODEMPRESA = @p0", Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub EmpresaAlteradaDepoisDaListaDeTamanhosPerguntaAntesDeDescartar()
        Dim Principal = Programa.Entrar()
        ' Codigo is a second company that is never made current, only selected in the list.
        Dim Atual = EmpresaAtual(), NomeAtual = Nome(Atual), Codigo = CodigoLivre()
        Programa.Executar("INSERT INTO EMPRESAS (CodEmpresa, NomeEmpresa, NCD, AnoAtual, TamCodArtigo, TamCodFamilia, EmpresaAtual) VALUES (@p0, @p1, '2', '2026', '5', '2', 0)",
                          Codigo, "EMPRESA " & Codigo)
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.PBEmpresa))
            Dim Empresas = Ecra(Of CYRELIN.FrmEmpresasV2)(Principal)
            ' PBLista switches the screen to its list view. The screen is fetched again
            ' afterwards, as the panel may then hold another instance.
            Programa.Fazer(Sub() Programa.Clicar(Empresas.PBLista))
            Empresas = Ecra(Of CYRELIN.FrmEmpresasV2)(Principal)
            ' Returns the NomeEmpresa cell of the row whose CodEmpresa equals c. First throws if
            ' the list has no such row.
            Dim Linha = Function(c As String) Programa.Ler(Function() Empresas.DGVEmpresas.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("CodEmpresa").Value) = c).Cells("NomeEmpresa"))
            ' Both cells are taken before any click, so the two clicks that follow hit fixed rows.
            Dim CelulaAtual = Linha(Atual), CelulaNova = Linha(Codigo)
            ' The current company's row, its articles' size list opened and closed, then its name typed in.
            Programa.Fazer(Sub() ClicarCelula(Empresas.DGVEmpresas, CelulaAtual))
            Programa.Fazer(Sub()
                               Programa.Clicar(Empresas.PBMostrarArt)
                               ' Opening and closing the articles' size list before typing is the
                               ' sequence named in the test. The edit typed afterwards must still
                               ' count as a change.
                               Empresas.CmbArtigos.DroppedDown = False
                           End Sub)
            ' Escrever types at the end of the text, so the box holds NomeAtual & "x" afterwards.
            Programa.Escrever(Empresas.TxtDescricao, "x")
            ' Another row asks before the change is dropped; answered No, the change stays.
            Programa.Respostas.Enqueue(DialogResult.No)
            Programa.Fazer(Sub() ClicarCelula(Empresas.DGVEmpresas, CelulaNova))
            Assert.Equal("Pretende descartar as alterações realizadas?", Programa.UltimaMensagem())
            Assert.Equal(NomeAtual & "x", Programa.Ler(Function() Empresas.TxtDescricao.Text))
        Finally
            ' The current company's name was never saved with the "x", so only the inserted
            ' company needs deleting.
            Programa.Executar("DELETE FROM EMPRESAS WHERE CODEMPRESA = @p0", Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub EscolherEmpresaNoComboMarcaSoEssaComoAtual()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        Dim Organigrama As CYRELIN.FrmOrganigramaV3 = Nothing
        Try
            ' Comparing whole arrays checks both that the new company is flagged and that no other
            ' company still is.
            Assert.Equal({Codigo}, Programa.Consultar("SELECT CODEMPRESA FROM EMPRESAS WHERE EMPRESAATUAL = 1").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
            ' Choosing the company in the combo leaves the org chart in the main window's panel.
            Organigrama = Ecra(Of CYRELIN.FrmOrganigramaV3)(Principal)
            Assert.NotNull(Organigrama)
        Finally
            ' In Finally, so the previous company is current again even when an assertion above
            ' failed.
            Restaurar(Principal, Anterior, Codigo)
        End Try
        ' The chart the combo replaced is released, so its tooltip timer stops ticking.
        Assert.True(Programa.Ler(Function() Organigrama.IsDisposed))
        Assert.Equal({Anterior}, Programa.Consultar("SELECT CODEMPRESA FROM EMPRESAS WHERE EMPRESAATUAL = 1").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub LojaCriadaGravadaListadaEEliminadaPeloCartao()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        Dim Loja = "Loja " & Codigo
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnLojas))
            Dim Lojas = Ecra(Of CYRELIN.FrmLojasV2)(Principal)
            ' A company made by UsarNovaEmpresa starts with no stores.
            Assert.Equal(0, Programa.Ler(Function() Lojas.DGVLojas.Rows.Count))
            ' The whole NOVO, fill and save sequence runs in one UI-thread call. The code "3"
            ' becomes POSTO 3 in IP.
            Programa.Fazer(Sub()
                               Programa.Clicar(Lojas.LblNovo)
                               Lojas.TxtCodigo.Text = "3"
                               Lojas.TxtNomeLoja.Text = Loja
                               Lojas.TxtLocalizacao.Text = "Lisboa"
                               Programa.Clicar(Lojas.PBGrava)
                           End Sub)
            Assert.Equal("Loja inserida com sucesso!", Programa.UltimaMensagem())
            Assert.Equal(1, Programa.Consultar("SELECT * FROM IP WHERE CODEMPRESA = @p0 AND POSTO = 3 AND NOMEPOSTO = @p1 AND LOCALIZACAO = 'Lisboa'", Codigo, Loja).Rows.Count)

            ' The screen opens again and its list fills with the store, as its card does.
            Lojas = Ecra(Of CYRELIN.FrmLojasV2)(Principal)
            ' The reopened screen's list holds only this company's one store.
            Assert.Equal({Loja}, Programa.Ler(Function() Lojas.DGVLojas.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("NomePosto").Value)).ToArray()))
            ' PBGrelha shows the cards. Card 1's code label is numbered, but its name label has no
            ' number, as on the companies screen.
            Programa.Fazer(Sub() Programa.Clicar(Lojas.PBGrelha))
            Assert.Equal("3", Programa.Ler(Function() Lojas.LblCodEmpresa1.Text))
            Assert.Equal(Loja, Programa.Ler(Function() Lojas.LblNomeEmpresa.Text))

            ' PBDelEmp1 is card 1's delete icon. With one store, that card is the new store's.
            Programa.Fazer(Sub() Programa.Clicar(Lojas.PBDelEmp1))
            Assert.Equal("Deseja Eliminar a Loja ( 3 - " & Loja & " ) ?", Programa.UltimaMensagem())
            Assert.Equal(0, Programa.Consultar("SELECT * FROM IP WHERE CODEMPRESA = @p0", Codigo).Rows.Count)
            ' The stores screen opens again, with no store left.
            Lojas = Ecra(Of CYRELIN.FrmLojasV2)(Principal)
            Assert.NotNull(Lojas)
            Assert.Equal(0, Programa.Ler(Function() Lojas.DGVLojas.Rows.Count))
        Finally
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    ''' <summary>The connections to the database (port 1433) open now.</summary>
    Private Shared Function LigacoesAbertas() As Integer
        ' Counts every established TCP connection on the machine whose remote port is 1433, the
        ' default SQL Server port, not just this process's connections.
        Return Net.NetworkInformation.IPGlobalProperties.GetIPGlobalProperties().GetActiveTcpConnections().
            Count(Function(c) c.RemoteEndPoint.Port = 1433 AndAlso c.State = Net.NetworkInformation.TcpState.Established)
    End Function

    <Fact>
    Public Sub TodasAsLojasEliminadasSoNaEmpresaAtual()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        ' A key no other row has. For company 9123, Id is "T9123". It is used as Cash_ID in
        ' CAIXAIP and BM5CAIXAIP and as ID in SERVIDORES.
        Dim Id = "T" & Codigo
        ' The new company has a store; it and the company that was current each have a section, a server and a terminal.
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, AnoAtual, Localizacao, Armazem, IP, Responsavel, Telefone, Email) VALUES (7, @p0, 'Loja', '2026', 'Porto', '', '10.0.0.7', '', '', '')", Codigo)
        ' Both companies get rows with the same Id, so only CodEmpresa tells them apart when the
        ' program deletes.
        For Each Empresa In {Codigo, Anterior}
            Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc, Servidor, TipoServidor) VALUES (@p0, '7', @p1, 'Caixa', '10.0.0.77878', 0)", Empresa, Id)
            Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, ID) VALUES (0, 'Balancas', '10.0.0.7', '7878', @p0, '10.0.0.77878', @p1)", Empresa, Id)
            Programa.Executar("INSERT INTO BM5CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc, Servidor, TipoServidor, OnOff) VALUES (@p0, '7', @p1, 'Balanca', '10.0.0.77878', 0, 1)", Empresa, Id)
        Next
        ' Parallel arrays: the table at index i is keyed by the column at the same index.
        Dim Tabelas = {"CAIXAIP", "SERVIDORES", "BM5CAIXAIP"}, Chaves = {"CASH_ID", "ID", "CASH_ID"}
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnLojas))
            Dim Lojas = Ecra(Of CYRELIN.FrmLojasV2)(Principal)
            ' The second argument handles forms the click opens. It presses BtnSim only on
            ' FrmEliminarTLojas, returning True then and False for any other form.
            Programa.Fazer(Sub() Programa.Clicar(Lojas.PBDelete), Function(d As Form)
                                                                      If TypeOf d IsNot CYRELIN.FrmEliminarTLojas Then Return False
                                                                      Programa.Clicar(CType(d, CYRELIN.FrmEliminarTLojas).BtnSim)
                                                                      Return True
                                                                  End Function)
            ' The current company's store goes with its section, server and terminal; the other company keeps its own.
            Assert.Equal(0, Programa.Consultar("SELECT * FROM IP WHERE CODEMPRESA = @p0", Codigo).Rows.Count)
            ' Each entry is the table, then the count for the new company, then the count for the
            ' previous one. "CAIXAIP 0 1" means the new company's row went and the previous
            ' company's stayed.
            Assert.Equal({"CAIXAIP 0 1", "SERVIDORES 0 1", "BM5CAIXAIP 0 1"},
                         Tabelas.Select(Function(t, i) t & " " & Programa.Consultar("SELECT * FROM " & t & " WHERE CODEMPRESA = @p0 AND " & Chaves(i) & " = @p1", Codigo, Id).Rows.Count &
                                                          " " & Programa.Consultar("SELECT * FROM " & t & " WHERE CODEMPRESA = @p0 AND " & Chaves(i) & " = @p1", Anterior, Id).Rows.Count).ToArray())
        Finally
            ' Deletes by Id across both companies. Restaurar then removes the new company's IP and
            ' CAIXAIP rows.
            For i = 0 To 2
                Programa.Executar("DELETE FROM " & Tabelas(i) & " WHERE " & Chaves(i) & " = @p0", Id)
            Next
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub LojaEliminadaPeloCartaoLevaSoAsSuasSeccoes()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        ' The company has two stores, each with a section.
        For Each Posto In {"3", "5"}
            Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, AnoAtual, Localizacao, Armazem, IP, Responsavel, Telefone, Email) VALUES (@p0, @p1, @p2, '2026', 'Porto', '', '', '', '', '')", Posto, Codigo, "Loja " & Posto)
            Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc, TipoServidor) VALUES (@p0, @p1, @p2, 'Caixa', 0)", Codigo, Posto, "S" & Posto)
        Next
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnLojas))
            Dim Lojas = Ecra(Of CYRELIN.FrmLojasV2)(Principal)
            ' The cards must be showing for the PBDelEmp icons to be found and clicked.
            Programa.Fazer(Sub() Programa.Clicar(Lojas.PBGrelha))
            ' The card is located by the store's code "3", not by its position.
            Dim Icone = Controlo(Lojas, "PBDelEmp" & Cartao(Lojas, "3"))
            Programa.Fazer(Sub() Programa.Clicar(Icone))
            Assert.Equal("Deseja Eliminar a Loja ( 3 - Loja 3 ) ?", Programa.UltimaMensagem())
            ' Store 3 goes with its section; store 5 keeps its own.
            Assert.Equal({"5"}, Programa.Consultar("SELECT POSTO FROM IP WHERE CODEMPRESA = @p0", Codigo).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
            Assert.Equal({"5"}, Programa.Consultar("SELECT POSTO FROM CAIXAIP WHERE CODEMPRESA = @p0", Codigo).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
        Finally
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub LojaEditadaOutraVezMostraCancelarEGrava()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        ' Only the key columns and two texts are filled; the other boxes start empty.
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (1, @p0, 'Loja', 'Porto')", Codigo)
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnLojas))
            Dim Lojas = Ecra(Of CYRELIN.FrmLojasV2)(Principal)
            ' Each box typed in shows CANCELAR, which drops the edit; typed in again, it shows it again.
            For Each Vez In {1, 2}
                For Each Caixa In {Lojas.TxtNomeLoja, Lojas.TxtLocalizacao, Lojas.TxtArmazem, Lojas.TxtIp, Lojas.TxtResponsavel, Lojas.TxtEmail}
                    ' Must be hidden before each typing, so the cancel before it has hidden it.
                    Assert.False(Programa.Ler(Function() Lojas.LblCancela.Visible))
                    Programa.Escrever(Caixa, "x")
                    ' The box name and pass in the message show which box failed to show CANCELAR.
                    Assert.True(Programa.Ler(Function() Lojas.LblCancela.Visible), Caixa.Name & " " & Vez)
                    Programa.Fazer(Sub() Programa.Clicar(Lojas.LblCancela))
                Next
            Next
            ' None of the twelve cancelled edits reached the database.
            Assert.Equal("Porto", CStr(Programa.Consultar("SELECT LOCALIZACAO FROM IP WHERE CODEMPRESA = @p0", Codigo).Rows(0)(0)))
            ' Typed in once more, it is saved.
            Programa.Escrever(Lojas.TxtLocalizacao, "x")
            ' LblGravar saves an edit of an existing store, and the message reports a change, not
            ' an insert.
            Programa.Fazer(Sub() Programa.Clicar(Lojas.LblGravar))
            Assert.Equal("Loja alterada com sucesso!", Programa.UltimaMensagem())
            ' The text typed was appended: "Porto" plus "x".
            Assert.Equal("Portox", CStr(Programa.Consultar("SELECT LOCALIZACAO FROM IP WHERE CODEMPRESA = @p0", Codigo).Rows(0)(0)))
        Finally
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub LojaEditadaPerguntaAntesDeMostrarOutraEGuardaAEdicaoComNao()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (1, @p0, 'Loja', 'Porto')", Codigo)
        ' A second store, so the list has another row to move to.
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (2, @p0, 'Outra', 'Faro')", Codigo)
        Try
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnLojas))
            Dim Lojas = Ecra(Of CYRELIN.FrmLojasV2)(Principal)
            Programa.Escrever(Lojas.TxtLocalizacao, "x")
            ' Choosing the other store asks first; "Não" keeps the edit on screen.
            Programa.Limpar()
            Programa.Respostas.Enqueue(DialogResult.No)
            ' Setting CurrentCell directly is enough to trigger the question.
            Programa.Fazer(Sub() Lojas.DGVLojas.CurrentCell = Lojas.DGVLojas.Rows(1).Cells("NomePosto"))
            Assert.Equal({"Pretende descartar as alterações realizadas?"}, Programa.Mensagens.ToArray())
            Assert.Equal("Portox", Programa.Ler(Function() Lojas.TxtLocalizacao.Text))
        Finally
            ' Clears any unused answer, so a leftover No cannot answer a later test's question.
            Programa.Respostas.Clear()
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub SeccaoGravadaCarregadaNoEditorEMostradaNoOrganigrama()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        Dim Loja = "Loja " & Codigo
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (1, @p0, @p1, 'Porto')", Codigo, Loja)
        ' Other companies' sections share the list: the previous company's has the number the first
        ' one saved here gets, and the first listed (company 0) has another.
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', '1', @p1)", Anterior, "Outra " & Codigo)
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES ('0', '1', '7', @p0)", "Outra " & Codigo)
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnDepartamentos))
            Dim Seccoes = Ecra(Of CYRELIN.FrmDepartamentosV2)(Principal)
            ' Two sections saved one after the other. Their numbers below show the numbering is
            ' per company, not over the whole table.
            For Each Descricao In {"Talho", "Peixaria"}
                Programa.Fazer(Sub()
                                   Programa.Clicar(Seccoes.LblNovo)
                                   Seccoes.TxtDescDep.Text = Descricao
                                   Programa.Clicar(Seccoes.PBGrava)
                               End Sub)
                Assert.Equal("Secção inserida com sucesso!", Programa.UltimaMensagem())
                ' The editor and the chosen row are the section saved.
                Assert.Equal(Descricao, Programa.Ler(Function() Seccoes.TxtDescDep.Text))
                ' After the save, the grid's current row is the section just saved.
                Assert.Equal(Descricao, Programa.Ler(Function() CStr(Seccoes.DGVDepartamentos.CurrentRow.Cells("Cash_Desc").Value)))
            Next
            ' Numbered 1 and 2 within this company, even though the previous company already has
            ' "1" and company 0 has "7".
            Assert.Equal({"1 Talho", "2 Peixaria"}, Programa.Consultar("SELECT CASH_ID, CASH_DESC FROM CAIXAIP WHERE CODEMPRESA = @p0 ORDER BY CASH_ID", Codigo).Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)).ToArray())

            ' Choosing Talho's row loads it into the editor.
            Programa.Fazer(Sub()
                               ' Matched on company and ID together, since the grid also lists
                               ' other companies' sections, one of them with Cash_ID "1".
                               Dim Linha = Seccoes.DGVDepartamentos.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("CodEmpresa").Value) = Codigo AndAlso CStr(r.Cells("Cash_ID").Value) = "1")
                               Seccoes.DGVDepartamentos.CurrentCell = Linha.Cells("Cash_Desc")
                           End Sub)
            Assert.Equal("Talho", Programa.Ler(Function() Seccoes.TxtDescDep.Text))
            ' TxtID holds the loaded section's Cash_ID, which makes the next save a change instead
            ' of an insert.
            Assert.Equal("1", Programa.Ler(Function() Seccoes.TxtID.Text))
            ' Saved again, it is changed and stays in the editor.
            Programa.Fazer(Sub()
                               Seccoes.TxtDescDep.Text = "Talho Norte"
                               Programa.Clicar(Seccoes.PBGrava)
                           End Sub)
            Assert.Equal("Secção alterada com sucesso!", Programa.UltimaMensagem())
            Assert.Equal("Talho Norte", Programa.Ler(Function() Seccoes.TxtDescDep.Text))

            ' Back on the org chart: the store and its two sections.
            Programa.Fazer(Sub() Programa.Clicar(Seccoes.LblCancelar))
            Dim Organigrama = Ecra(Of CYRELIN.FrmOrganigramaV3)(Principal)
            ' The chart shows the store's name in capitals, for example "Loja 9123" as "LOJA
            ' 9123".
            Assert.Equal(Loja.ToUpper, Programa.Ler(Function() Organigrama.LblNLoja1.Text))
            ' The chart lists only this company's two sections, not the "Outra" rows of the other
            ' companies.
            Assert.Equal({"Talho Norte", "Peixaria"}, Programa.Ler(Function() Organigrama.DGVDepartamentos.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Cash_Desc").Value)).ToArray()))
        Finally
            ' Removes the other companies' rows by their description, which only they have.
            Programa.Executar("DELETE FROM CAIXAIP WHERE CASH_DESC = @p0", "Outra " & Codigo)
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    ''' <summary>Clicks a cell of a grid the way the pointer does: down, up and click at its middle.</summary>
    Private Shared Sub ClicarCelula(Grelha As DataGridView, Celula As DataGridViewCell)
        ' With cutOverflow False, the rectangle is the whole cell, in the grid's own coordinates.
        ' A cell that is not displayed gives an empty rectangle, so the cell must be in view.
        Dim Area = Grelha.GetCellDisplayRectangle(Celula.ColumnIndex, Celula.RowIndex, False)
        ' The middle of the cell, by integer division. X = 40 and Width = 100 give 90.
        Dim Rato As New MouseEventArgs(MouseButtons.Left, 1, Area.X + Area.Width \ 2, Area.Y + Area.Height \ 2, 0)
        ' The protected handlers are called by reflection, in a real click's order, so the grid
        ' does its own hit testing and raises its cell events. Callers run this through Fazer, on
        ' the UI thread.
        For Each Evento In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(Evento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grelha, {Rato})
        Next
    End Sub

    <Fact>
    Public Sub SeccaoClicadaNoOrganigramaListaOsSeusServidores()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        ' Rows are inserted before the company is made current, so the chart opened by the combo
        ' choice already loads them.
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (1, @p0, 'Loja', 'Porto')", Codigo)
        For Each Seccao In {"1 Talho", "2 Peixaria"}
            Dim Id = Seccao.Split(" "c)(0)
            Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', @p1, @p2)", Codigo, Id, Seccao.Split(" "c)(1))
            ' Each server's ID is its section's Cash_ID. Its Codigo '127.0.0.17878' is the IP
            ' followed by the port.
            Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, ID) VALUES (0, @p0, '127.0.0.1', '7878', @p1, '127.0.0.17878', @p2)", "Balanca " & Seccao, Codigo, Id)
        Next
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        Try
            Dim Organigrama = Ecra(Of CYRELIN.FrmOrganigramaV3)(Principal)
            ' A function, so each call reads the grid as it is at that moment.
            Dim Servidores = Function() Programa.Ler(Function() Organigrama.DGVServersDep.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Nome").Value)).ToArray())
            ' It opens on the first section, with its server; a click on the other lists the other's.
            Assert.Equal({"Balanca 1 Talho"}, Servidores())
            ' Rows(1) is the second section listed, Peixaria, as the next assertion confirms.
            Programa.Fazer(Sub() ClicarCelula(Organigrama.DGVDepartamentos, Organigrama.DGVDepartamentos.Rows(1).Cells("Cash_Desc")))
            Assert.Equal("Peixaria", Programa.Ler(Function() CStr(Organigrama.DGVDepartamentos.CurrentRow.Cells("Cash_Desc").Value)))
            Assert.Equal({"Balanca 2 Peixaria"}, Servidores())
            ' The servers grid is shown and the "no servers" label hidden, since the section has a
            ' server.
            Assert.True(Programa.Ler(Function() Organigrama.DGVServersDep.Visible))
            Assert.False(Programa.Ler(Function() Organigrama.LblSemServidores.Visible))
        Finally
            Programa.Executar("DELETE FROM SERVIDORES WHERE CODEMPRESA = @p0", Codigo)
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub LojaDoOrganigramaFechaPelaSetaEMostraOIconeDeSeccoes()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (1, @p0, 'Loja', 'Porto')", Codigo)
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', '1', 'Talho')", Codigo)
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        Try
            Dim Organigrama = Ecra(Of CYRELIN.FrmOrganigramaV3)(Principal)
            ' Gives the names of the visible icons, in the fixed order of the array, so the
            ' comparisons do not depend on layout.
            Dim Icones = Function() Programa.Ler(Function() New Control() {Organigrama.PBCima, Organigrama.PBBaixo, Organigrama.PBDepartamentos, Organigrama.PBDepartamentosBranco}.Where(Function(c) c.Visible).Select(Function(c) c.Name).ToArray())
            ' The store opens expanded: its up arrow closes it, its white icon adds a section.
            Assert.Equal({"PBCima", "PBDepartamentosBranco"}, Icones())
            ' Closing the store swaps the up arrow for the down arrow and the white sections icon
            ' for the other one.
            Programa.Fazer(Sub() Programa.Clicar(Organigrama.PBCima))
            Assert.Equal({"PBBaixo", "PBDepartamentos"}, Icones())
            ' The down arrow opens the store again and brings back the first pair.
            Programa.Fazer(Sub() Programa.Clicar(Organigrama.PBBaixo))
            Assert.Equal({"PBCima", "PBDepartamentosBranco"}, Icones())
        Finally
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub SeccaoEliminadaEEditadaPelosIconesDoOrganigrama()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (1, @p0, 'Loja', 'Porto')", Codigo)
        ' One multi-row INSERT, with @p0 used in every row.
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', '1', 'Talho'), (@p0, '1', '2', 'Peixaria'), (@p0, '1', '3', 'Charcutaria')", Codigo)
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        Try
            ' The delete icon asks about its own row and, answered Yes, deletes it.
            Dim Organigrama = Ecra(Of CYRELIN.FrmOrganigramaV3)(Principal)
            Programa.Limpar()
            ' Rows(2) is the third section, Charcutaria, and Column3 holds that row's delete icon.
            ' The message confirms which row it acted on.
            Programa.Fazer(Sub() ClicarCelula(Organigrama.DGVDepartamentos, Organigrama.DGVDepartamentos.Rows(2).Cells("Column3")))
            Assert.Equal("Deseja Eliminar a Secção ( 3 - Charcutaria ) ?", Programa.UltimaMensagem())
            Assert.Equal({"Talho", "Peixaria"}, Programa.Consultar("SELECT CASH_DESC FROM CAIXAIP WHERE CODEMPRESA = @p0 ORDER BY CASH_ID", Codigo).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())

            ' The edit icon opens the sections screen on its section: searched for and in the editor.
            Organigrama = Ecra(Of CYRELIN.FrmOrganigramaV3)(Principal)
            ' Column2 is the edit icon, and row 1 is Peixaria, whose ID 2 the editor must show.
            Programa.Fazer(Sub() ClicarCelula(Organigrama.DGVDepartamentos, Organigrama.DGVDepartamentos.Rows(1).Cells("Column2")))
            Dim Seccoes = Ecra(Of CYRELIN.FrmDepartamentosV2)(Principal)
            Assert.Equal({"Peixaria", "Peixaria", "2"}, Programa.Ler(Function() {Seccoes.TxtProcurarDep.Text, Seccoes.TxtDescDep.Text, Seccoes.TxtID.Text}))
        Finally
            ' EditDep is Shared, so its value outlives the form. It is set back to False so the
            ' tests that follow do not start with it set.
            Programa.Fazer(Sub() CYRELIN.FrmOrganigramaV3.EditDep = False)
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub SeccaoEliminadaPeloIconeDaLista()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        ' Sections without any store row, which the list's delete icon handles all the same.
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', '1', 'Talho'), (@p0, '1', '2', 'Peixaria')", Codigo)
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        ' Reads the database, not the grid, so the assertions see what was deleted.
        Dim Seccoes = Function() Programa.Consultar("SELECT CASH_DESC FROM CAIXAIP WHERE CODEMPRESA = @p0 ORDER BY CASH_ID", Codigo).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        Try
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnDepartamentos))
            Dim Editor = Ecra(Of CYRELIN.FrmDepartamentosV2)(Principal)
            ' Finds the row of ID 2 afresh on each call, since the grid may be refilled between
            ' calls. Column1 is the delete icon.
            Dim Icone = Sub() Programa.Fazer(Sub() ClicarCelula(Editor.DGVDepartamentos, Editor.DGVDepartamentos.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("CodEmpresa").Value) = Codigo AndAlso CStr(r.Cells("Cash_ID").Value) = "2").Cells("Column1")))
            ' The delete icon asks in the panel; CANCELAR keeps the section.
            Icone()
            ' The question appears in the form's own panel, not in a message box. An empty string
            ' means the panel was hidden.
            Assert.Equal("Deseja Eliminar a Secção ( 2 - Peixaria ) ?", Programa.Ler(Function() If(Editor.PnlMsg.Visible, Editor.lblMsg.Text, "")))
            Programa.Fazer(Sub() Programa.Clicar(Editor.BtnCancelar))
            Assert.False(Programa.Ler(Function() Editor.PnlMsg.Visible))
            Assert.Equal({"Talho", "Peixaria"}, Seccoes())
            ' ELIMINAR deletes that section only.
            Icone()
            ' BtnSim in that panel carries out the delete of the row clicked.
            Programa.Fazer(Sub() Programa.Clicar(Editor.BtnSim))
            Assert.Equal({"Talho"}, Seccoes())
        Finally
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub PesquisaDeLojasNasSeccoesListaAsLojasQueCorrespondem()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (1, @p0, 'Loja Norte', 'Porto')", Codigo)
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (2, @p0, 'Loja Sul', 'Faro')", Codigo)
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        Try
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnDepartamentos))
            Dim Seccoes = Ecra(Of CYRELIN.FrmDepartamentosV2)(Principal)
            Dim Lojas = Function() Programa.Ler(Function() Seccoes.DGVLojas.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("NomePosto").Value)).ToArray())
            ' A name typed in the stores' search box lists the stores that have it, whichever is chosen.
            Programa.Escrever(Seccoes.TxtProcurarLojas, "Sul")
            Assert.Equal({"Loja Sul"}, Lojas())
            ' Cleared by assigning Text, so the next search starts from an empty box.
            Programa.Fazer(Sub() Seccoes.TxtProcurarLojas.Text = "")
            Programa.Escrever(Seccoes.TxtProcurarLojas, "Norte")
            Assert.Equal({"Loja Norte"}, Lojas())
        Finally
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub LojaEliminadaNoOrganigramaLevaSoAsSuasSeccoesEServidores()
        Dim Principal = Programa.Entrar()
        Dim Codigo = CodigoLivre()
        ' Each entry is "posto name". The store number is also used as its section's ID and its
        ' server's ID.
        For Each Loja In {"1 Loja", "2 Outra"}
            Dim Posto = Loja.Split(" "c)(0), Nome = Loja.Split(" "c)(1)
            Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (@p0, @p1, @p2, 'Porto')", Posto, Codigo, Nome)
            Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, @p1, @p1, @p2)", Codigo, Posto, "Seccao " & Nome)
            Programa.Executar("INSERT INTO BM5CAIXAIP (CodEmpresa, Posto, CASH_ID, CASH_DESC) VALUES (@p0, @p1, @p1, @p2)", Codigo, Posto, "Seccao " & Nome)
            Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, ID) VALUES (0, @p0, '127.0.0.1', '7878', @p1, '127.0.0.17878', @p2)", "Balanca " & Nome, Codigo, Posto)
        Next
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        ' Runs a query with Codigo as @p0 and returns its first column as strings.
        Dim Linhas = Function(Sql As String) Programa.Consultar(Sql, Codigo).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        Try
            ' The chart shows the first store; its delete icon, answered Yes, deletes that store only.
            Dim Organigrama = Ecra(Of CYRELIN.FrmOrganigramaV3)(Principal)
            Programa.Limpar()
            ' PBEliminarBranco deletes the store the chart is showing, the first one, store 1.
            Programa.Fazer(Sub() Programa.Clicar(Organigrama.PBEliminarBranco))
            ' The name shows in capitals in the question: "LOJA" for 'Loja'.
            Assert.Equal("Deseja Eliminar a Loja ( 1 - LOJA ) ?", Programa.UltimaMensagem())
            Assert.Equal({"Outra"}, Linhas("SELECT NOMEPOSTO FROM IP WHERE CODEMPRESA = @p0"))
            Assert.Equal({"Seccao Outra"}, Linhas("SELECT CASH_DESC FROM CAIXAIP WHERE CODEMPRESA = @p0"))
            Assert.Equal({"Seccao Outra"}, Linhas("SELECT CASH_DESC FROM BM5CAIXAIP WHERE CODEMPRESA = @p0"))
            Assert.Equal({"Balanca Outra"}, Linhas("SELECT NOME FROM SERVIDORES WHERE CODEMPRESA = @p0"))
        Finally
            ' Restaurar does not touch SERVIDORES or BM5CAIXAIP, so those rows are removed here.
            Programa.Executar("DELETE FROM SERVIDORES WHERE CODEMPRESA = @p0", Codigo)
            Programa.Executar("DELETE FROM BM5CAIXAIP WHERE CODEMPRESA = @p0", Codigo)
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub SeccaoDoOrganigramaListaSoOsServidoresDaEmpresa()
        Dim Principal = Programa.Entrar()
        ' Codigo + 1000 is at least 10000, outside CodigoLivre's range 9000 to 9999. For Codigo
        ' 9123, Outra is "10123". No company row is inserted for it.
        Dim Codigo = CodigoLivre(), Outra = CStr(CInt(Codigo) + 1000)
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (1, @p0, 'Loja', 'Porto')", Codigo)
        ' Another company has a section with the same ID, and a server of its own for it.
        For Each Empresa In {Codigo, Outra}
            ' Both companies' sections have Cash_ID '1', so servers can only be told apart by
            ' company.
            Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', '1', 'Talho')", Empresa)
            Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, ID) VALUES (0, @p0, '127.0.0.1', '7878', @p1, '127.0.0.17878', '1')", "Balanca " & Empresa, Empresa)
        Next
        ' The section's second server, at another address: each counts its own terminals (one and two).
        Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, ID) VALUES (1, 'Etiquetas', '127.0.0.2', '7879', @p0, '127.0.0.27879', '1')", Codigo)
        ' Each entry is "posto|server|type": terminal 1 is on the first server, and terminals 2
        ' and 3 are on the second.
        For Each Terminal In {"1|127.0.0.17878|0", "2|127.0.0.27879|1", "3|127.0.0.27879|1"}
            Dim Campos = Terminal.Split("|"c)
            ' The type is converted to an integer for the TipoServidor column.
            Programa.Executar("INSERT INTO BM5CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc, Servidor, TipoServidor, OnOff) VALUES (@p0, @p1, '1', 'Talho', @p2, @p3, 1)", Codigo, Campos(0), Campos(1), CInt(Campos(2)))
        Next
        Dim Anterior = UsarNovaEmpresa(Principal, Codigo)
        Try
            Dim Organigrama = Ecra(Of CYRELIN.FrmOrganigramaV3)(Principal)
            ' Column 9 is the count of terminals per server: 1 for this company's scale server and
            ' 2 for the labels server. The other company's server is absent.
            Assert.Equal({"Balanca " & Codigo & "=1", "Etiquetas=2"}, Programa.Ler(Function() Organigrama.DGVServersDep.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Nome").Value) & "=" & CStr(r.Cells(9).Value)).ToArray()))
        Finally
            Programa.Executar("DELETE FROM SERVIDORES WHERE CODEMPRESA IN (@p0, @p1)", Codigo, Outra)
            Programa.Executar("DELETE FROM BM5CAIXAIP WHERE CODEMPRESA = @p0", Codigo)
            ' Outra's section is not removed by Restaurar, which only deletes Codigo's rows, so it
            ' is deleted here.
            Programa.Executar("DELETE FROM CAIXAIP WHERE CODEMPRESA = @p0", Outra)
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub
End Class
