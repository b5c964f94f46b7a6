Imports System.Reflection

''' <summary>The rate and unit editors (FrmTaxasV2, FrmUnidadesV2): row loader, new, save and the delete prompt.</summary>
<Collection("Programa")>
Public Class EditoresTests

    ''' <summary>
    ''' Selects a row the way the editors' row loader expects, by moving the grid's current cell on
    ''' the UI thread. Once it has run, the text boxes hold that row: row 1 of the seeded rates
    ''' reads code "2" and "Intermedia".
    ''' </summary>
    Private Shared Sub Celula(G As DataGridView, Linha As Integer, Coluna As String)
        Programa.Fazer(Sub() G.CurrentCell = G.Rows(Linha).Cells(Coluna))
    End Sub

    ''' <summary>
    ''' Stands in for a mouse click on a cell. It moves the current cell first, then raises the
    ''' protected OnCellClick through reflection with the column's index and the row. On column
    ''' "Column1" this opens the delete prompt PnlMsg for that row.
    ''' </summary>
    Private Shared Sub CliqueCelula(G As DataGridView, Linha As Integer, Coluna As String)
        Programa.Fazer(Sub()
                           G.CurrentCell = G.Rows(Linha).Cells(Coluna)
                           GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(G, New Object() {New DataGridViewCellEventArgs(G.Columns(Coluna).Index, Linha)})
                       End Sub)
    End Sub

    ''' <summary>
    ''' Replaces the company's servers and rates with a known set, so that the row indexes and codes
    ''' used below are fixed: rates 1 and 2, in that grid order.
    ''' </summary>
    <Fact>
    Public Sub TaxasCarregaNovaGravaEElimina()
        Dim principal = Programa.Entrar()
        ' The company code is read on the UI thread, and every query below passes it as @p0 so
        ' that only this company's rows are touched.
        Dim emp = Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
        Programa.Executar("DELETE FROM SERVIDORES WHERE CODEMPRESA = @p0", emp)
        Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, TipoServidorPOS, ServidorPOS, ID) VALUES (0, 'B', '127.0.0.1', '7878', @p0, '127.0.0.17878', 0, '', '1')", emp)
        Programa.Executar("DELETE FROM TAXAS WHERE CODEMPRESA = @p0", emp)
        Programa.Executar("INSERT INTO TAXAS (CODEMPRESA, ZONA_FISCAL, NUMERO, DESCRICAO, TAXA, ENVIAR, SELECTED) VALUES (@p0, '1', '1', 'Normal', 23, 0, 0)", emp)
        Programa.Executar("INSERT INTO TAXAS (CODEMPRESA, ZONA_FISCAL, NUMERO, DESCRICAO, TAXA, ENVIAR, SELECTED) VALUES (@p0, '1', '2', 'Intermedia', 13, 0, 0)", emp)
        ' Clears the messages gathered so far, so the Contains check after saving sees only this
        ' test's messages.
        Programa.Limpar()
        Programa.Fazer(Sub() Programa.Clicar(principal.BtnTaxas))
        Dim f = Programa.Aberto(Of CYRELIN.FrmTaxasV2)()
        Celula(f.DGVTaxas, 1, "Descricao")
        Assert.Equal("2", Programa.Ler(Function() f.TxtCodigo.Text))
        Assert.Equal("Intermedia", Programa.Ler(Function() f.TxtDescricao.Text))

        ' NOVO proposes the next code. With codes 1 and 2 seeded, the proposed code is "3".
        Programa.Fazer(Sub() Programa.Clicar(f.LblNovo))
        Assert.Equal("3", Programa.Ler(Function() f.TxtCodigo.Text))
        Programa.Fazer(Sub()
                           f.TxtDescricao.Text = "Reduzida"
                           f.TxtValor.Text = "6"
                       End Sub)
        ' Saving inserts rate 3. The check reads the row back from the table rather than trusting
        ' the grid.
        Programa.Fazer(Sub() Programa.Clicar(f.LblGravar))
        Assert.Contains("Taxa inserida com sucesso!", Programa.Mensagens)
        Assert.Equal("Reduzida", CStr(Programa.Consultar("SELECT DESCRICAO FROM TAXAS WHERE CODEMPRESA = @p0 AND NUMERO = '3'", emp).Rows(0)(0)))

        ' A click on Column1 of row 0 both loads rate 1 into the boxes and shows the confirmation
        ' panel. BtnSim confirms, which leaves rates 2 and 3, two rows in all.
        CliqueCelula(f.DGVTaxas, 0, "Column1")
        Assert.True(Programa.Ler(Function() f.PnlMsg.Visible))
        Assert.Equal("1", Programa.Ler(Function() f.TxtCodigo.Text))
        Programa.Fazer(Sub() f.BtnSim.PerformClick())
        Assert.Equal(0, Programa.Consultar("SELECT * FROM TAXAS WHERE CODEMPRESA = @p0 AND NUMERO = '1'", emp).Rows.Count)
        Assert.Equal(2, Programa.Consultar("SELECT * FROM TAXAS WHERE CODEMPRESA = @p0", emp).Rows.Count)

        ' A code pasted into the box, which its keys would not let through, is refused before it is stored; the free
        ' code 1, which sorts before the others, is saved and is the row shown.
        Programa.Limpar()
        ' Text set directly skips the box's key filter, the way a paste would. The save must
        ' refuse "IVA" with exactly one message, and the table must still hold two rates.
        Programa.Fazer(Sub()
                           Programa.Clicar(f.LblNovo)
                           f.TxtCodigo.Text = "IVA"
                           f.TxtDescricao.Text = "Isenta"
                           f.TxtValor.Text = "0"
                           Programa.Clicar(f.LblGravar)
                       End Sub)
        Assert.Equal({"O Código indicado tem de ser numérico!"}, Programa.Mensagens)
        Assert.Equal(2, Programa.Consultar("SELECT * FROM TAXAS WHERE CODEMPRESA = @p0", emp).Rows.Count)
        ' Code 1 is free after the delete above, so it saves. The value comes back formatted with
        ' two decimals and a comma separator ("0,00"), and the grid's selected row is the new rate
        ' 1, not the first row after it.
        Programa.Fazer(Sub()
                           f.TxtCodigo.Text = "1"
                           Programa.Clicar(f.LblGravar)
                       End Sub)
        Assert.Equal({"1", "Isenta", "0,00"}, Programa.Ler(Function() {f.TxtCodigo.Text, f.TxtDescricao.Text, f.TxtValor.Text}))
        Assert.Equal({"1"}, Programa.Ler(Function() f.DGVTaxas.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Numero").Value)).ToArray()))
    End Sub

    ''' <summary>
    ''' Runs the same load, new, save and delete sequence on units, where NUMERO is numeric and
    ''' CASASDECIMAIS fills TxtCDecimais.
    ''' </summary>
    <Fact>
    Public Sub UnidadesCarregaNovaGravaEElimina()
        Dim principal = Programa.Entrar()
        Dim emp = Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
        Programa.Executar("DELETE FROM UNIDADES WHERE CODEMPRESA = @p0", emp)
        Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES (@p0, 1, 'Kg', 3, 0, 0)", emp)
        Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES (@p0, 2, 'UN', 0, 0, 0)", emp)
        Programa.Limpar()
        Programa.Fazer(Sub() Programa.Clicar(principal.BtnUnidades))
        Dim f = Programa.Aberto(Of CYRELIN.FrmUnidadesV2)()
        ' Row 0 is Kg, so the boxes show its description and its 3 decimal places.
        Celula(f.DGVUnidades, 0, "Descricao")
        Assert.Equal("Kg", Programa.Ler(Function() f.TxtDescricao.Text))
        Assert.Equal("3", Programa.Ler(Function() f.TxtCDecimais.Text))

        ' With units 1 and 2 present, NOVO proposes code "3".
        Programa.Fazer(Sub() Programa.Clicar(f.LblNovo))
        Assert.Equal("3", Programa.Ler(Function() f.TxtCodigo.Text))
        Programa.Fazer(Sub()
                           f.TxtDescricao.Text = "Lt"
                           f.TxtCDecimais.Text = "2"
                       End Sub)
        Programa.Fazer(Sub() Programa.Clicar(f.LblGravar))
        Assert.Equal("Lt", CStr(Programa.Consultar("SELECT DESCRICAO FROM UNIDADES WHERE CODEMPRESA = @p0 AND NUMERO = 3", emp).Rows(0)(0)))

        ' Row 1 is UN. Confirming the prompt removes unit 2 from the table.
        CliqueCelula(f.DGVUnidades, 1, "Column1")
        Assert.True(Programa.Ler(Function() f.PnlMsg.Visible))
        Programa.Fazer(Sub() f.BtnSim.PerformClick())
        Assert.Equal(0, Programa.Consultar("SELECT * FROM UNIDADES WHERE CODEMPRESA = @p0 AND NUMERO = 2", emp).Rows.Count)
    End Sub

    ''' <summary>
    ''' Seeds two units so the grid's row list and its counter have known values to compare after
    ''' the key.
    ''' </summary>
    <Fact>
    Public Sub UnidadesATeclaDeleteDeixaALinha()
        Dim principal = Programa.Entrar()
        Dim emp = Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
        Programa.Executar("DELETE FROM UNIDADES WHERE CODEMPRESA = @p0", emp)
        Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES (@p0, 1, 'Kg', 3, 0, 0)", emp)
        Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES (@p0, 2, 'UN', 0, 0, 0)", emp)
        Programa.Fazer(Sub() Programa.Clicar(principal.BtnUnidades))
        Dim f = Programa.Aberto(Of CYRELIN.FrmUnidadesV2)()
        ' Selects row 1 so that the Delete key has a row to act on.
        Celula(f.DGVUnidades, 1, "Descricao")
        ' The Delete key, as the keyboard sends it to the grid, takes no unit out of the list.
        Programa.Fazer(Sub() GetType(DataGridView).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DGVUnidades,
                           New Object() {Message.Create(f.DGVUnidades.Handle, &H100, New IntPtr(Keys.Delete), IntPtr.Zero)}))
        ' The grid, the counter label and the table must all still show two units.
        Assert.Equal({"Kg", "UN"}, Programa.Ler(Function() f.DGVUnidades.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Descricao").Value)).ToArray()))
        Assert.Equal("Total de 2 Unidades", Programa.Ler(Function() f.LblContador.Text))
        Assert.Equal(2, Programa.Consultar("SELECT * FROM UNIDADES WHERE CODEMPRESA = @p0", emp).Rows.Count)
    End Sub

    ''' <summary>
    ''' An existing unit whose code and name are changed in the boxes must be saved as a new unit.
    ''' </summary>
    <Fact>
    Public Sub UnidadeNovaGravadaDaEdicaoSemPergunta()
        Dim principal = Programa.Entrar()
        Dim emp = Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
        Programa.Executar("DELETE FROM UNIDADES WHERE CODEMPRESA = @p0", emp)
        ' A single unit with code 7 is seeded, so the new code 5 sorts before it in the grid.
        Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES (@p0, 7, 'Kg', 3, 0, 0)", emp)
        Programa.Limpar()
        Programa.Fazer(Sub() Programa.Clicar(principal.BtnUnidades))
        Dim f = Programa.Aberto(Of CYRELIN.FrmUnidadesV2)()
        ' A unit in the editor, given another code and name as the user types them: saved as a new unit,
        ' which the editor then shows although its code sorts first.
        Celula(f.DGVUnidades, 0, "Descricao")
        ' Setting Text from code leaves Modified False. Setting it to True marks each box as
        ' edited by the user, as typing would.
        Programa.Fazer(Sub()
                           f.TxtCodigo.Text = "5"
                           f.TxtCodigo.Modified = True
                           f.TxtDescricao.Text = "Cx"
                           f.TxtDescricao.Modified = True
                           Programa.Clicar(f.LblGravar)
                       End Sub)
        ' Exactly one message, the insert one: no question is asked, and the row is not treated as
        ' an update.
        Assert.Equal({"Unidade inserida com sucesso!"}, Programa.Mensagens)
        Assert.Equal("Cx", CStr(Programa.Consultar("SELECT DESCRICAO FROM UNIDADES WHERE CODEMPRESA = @p0 AND NUMERO = 5", emp).Rows(0)(0)))
        ' The editor goes on showing the new unit 5 rather than the first row of the grid.
        Assert.Equal({"5", "Cx"}, Programa.Ler(Function() {f.TxtCodigo.Text, f.TxtDescricao.Text}))
    End Sub

    ''' <summary>
    ''' Checks that an edit is limited to the company's own unit when another company uses the same
    ''' code.
    ''' </summary>
    <Fact>
    Public Sub UnidadeEditadaSoMudaADaEmpresa()
        Dim principal = Programa.Entrar()
        Dim emp = Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
        ' Both companies' units are removed first, so that rows left by an earlier run cannot
        ' change the counts.
        Programa.Executar("DELETE FROM UNIDADES WHERE CODEMPRESA = @p0 OR CODEMPRESA = 'OUTRA'", emp)
        Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES (@p0, 1, 'Kg', 3, 0, 0)", emp)
        ' Another company has a unit with the same code.
        Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES ('OUTRA', 1, 'Caixa', 0, 0, 0)")
        ' The Finally block removes the OUTRA unit again, so later tests do not see a second
        ' company's rows.
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(principal.BtnUnidades))
            Dim f = Programa.Aberto(Of CYRELIN.FrmUnidadesV2)()
            Celula(f.DGVUnidades, 0, "Descricao")
            Programa.Fazer(Sub()
                               f.TxtDescricao.Text = "Quilo"
                               f.TxtDescricao.Modified = True
                               Programa.Clicar(f.LblGravar)
                           End Sub)
            Assert.Equal({"Unidade alterada com sucesso!"}, Programa.Mensagens)
            Assert.Equal("Quilo", CStr(Programa.Consultar("SELECT DESCRICAO FROM UNIDADES WHERE CODEMPRESA = @p0 AND NUMERO = 1", emp).Rows(0)(0)))
            ' The other company's unit 1 keeps "Caixa", so the update matched on the company as
            ' well as the number.
            Assert.Equal("Caixa", CStr(Programa.Consultar("SELECT DESCRICAO FROM UNIDADES WHERE CODEMPRESA = 'OUTRA' AND NUMERO = 1").Rows(0)(0)))
        Finally
            Programa.Executar("DELETE FROM UNIDADES WHERE CODEMPRESA = 'OUTRA'")
        End Try
    End Sub

    ''' <summary>
    ''' After a delete, the editor must show the next unit with that unit's own decimal places (2
    ''' for Lt, not Kg's 3).
    ''' </summary>
    <Fact>
    Public Sub UnidadeEliminadaDeixaASeguinteComAsCasasDecimais()
        Dim principal = Programa.Entrar()
        Dim emp = Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
        Programa.Executar("DELETE FROM UNIDADES WHERE CODEMPRESA = @p0", emp)
        Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES (@p0, 1, 'Kg', 3, 0, 0)", emp)
        Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES (@p0, 2, 'Lt', 2, 0, 0)", emp)
        Programa.Limpar()
        Programa.Fazer(Sub() Programa.Clicar(principal.BtnUnidades))
        Dim f = Programa.Aberto(Of CYRELIN.FrmUnidadesV2)()
        CliqueCelula(f.DGVUnidades, 0, "Column1")
        Programa.Fazer(Sub() f.BtnSim.PerformClick())
        Assert.Equal(0, Programa.Consultar("SELECT * FROM UNIDADES WHERE CODEMPRESA = @p0 AND NUMERO = 1", emp).Rows.Count)
        Assert.Equal({"2", "Lt", "2"}, Programa.Ler(Function() {f.TxtCodigo.Text, f.TxtDescricao.Text, f.TxtCDecimais.Text}))
    End Sub

    <Fact>
    Public Sub TaxaEliminadaDeixaASeguinteComOSeuValor()
        Dim principal = Programa.Entrar()
        Dim emp = Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
        ' The company's rates are kept in memory before they are replaced, so that the Finally
        ' block can put them back.
        Dim Antes = Programa.Consultar("SELECT * FROM TAXAS WHERE CODEMPRESA = @p0", emp)
        Try
            Programa.Executar("DELETE FROM TAXAS WHERE CODEMPRESA = @p0", emp)
            Programa.Executar("INSERT INTO TAXAS (CODEMPRESA, ZONA_FISCAL, NUMERO, DESCRICAO, TAXA, ENVIAR, SELECTED) VALUES (@p0, '1', '1', 'Isenta', 0, 0, 0)", emp)
            Programa.Executar("INSERT INTO TAXAS (CODEMPRESA, ZONA_FISCAL, NUMERO, DESCRICAO, TAXA, ENVIAR, SELECTED) VALUES (@p0, '1', '2', 'Normal', 22, 0, 0)", emp)
            Programa.Fazer(Sub() Programa.Clicar(principal.BtnTaxas))
            Dim f = Programa.Aberto(Of CYRELIN.FrmTaxasV2)()
            ' Deletes rate 1 (Isenta, 0). Rate 2 is then the one left in the editor.
            CliqueCelula(f.DGVTaxas, 0, "Column1")
            Programa.Fazer(Sub() f.BtnSim.PerformClick())
            ' The next rate shows with its own value, and saving it keeps that value.
            Assert.Equal({"2", "Normal", "22,00"}, Programa.Ler(Function() {f.TxtCodigo.Text, f.TxtDescricao.Text, f.TxtValor.Text}))
            ' Saving rate 2 without touching it must store 22, not a value left over from the
            ' deleted rate.
            Programa.Fazer(Sub() Programa.Clicar(f.LblGravar))
            Assert.Equal(22D, CDec(Programa.Consultar("SELECT TAXA FROM TAXAS WHERE CODEMPRESA = @p0 AND NUMERO = '2'", emp).Rows(0)(0)))
        Finally
            ' Restores the saved rates. Each row becomes an INSERT that lists every column by name
            ' with parameters @p0, @p1 and so on in the same order, and its ItemArray supplies the
            ' values. For example, three columns give "VALUES (@p0, @p1, @p2)".
            Programa.Executar("DELETE FROM TAXAS WHERE CODEMPRESA = @p0", emp)
            For Each Linha As DataRow In Antes.Rows
                Programa.Executar("INSERT INTO TAXAS (" & String.Join(", ", Antes.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)) & ") VALUES (" &
                                  String.Join(", ", Antes.Columns.Cast(Of DataColumn).Select(Function(c, i) "@p" & i)) & ")", Linha.ItemArray)
            Next
        End Try
    End Sub
End Class
