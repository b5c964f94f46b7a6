Imports System.Reflection

''' <summary>
''' Families (FrmFamiliasV3), articles (FrmArtigosV2) and the families each terminal shows
''' (FrmVisualizacao), opened from the main window's side menu. Each test works on rows of its own,
''' with codes no row uses yet, in the current company.
''' </summary>
<Collection("Programa")>
Public Class ArtigosFamiliasTests

    Private Shared ReadOnly Sorte As New Random()
    Private Shared ReadOnly Dados As New HashSet(Of String)

    ''' <summary>
    ''' Reads the code of the company whose row has EMPRESAATUAL = 1. The tests insert their rows
    ''' under it because the forms list and save for that company. Rows(0) needs at least one such
    ''' row; with none it throws before any test step runs.
    ''' </summary>
    Friend Shared Function EmpresaAtual() As String
        Return CStr(Programa.Consultar("SELECT CODEMPRESA FROM EMPRESAS WHERE EMPRESAATUAL = 1").Rows(0)(0))
    End Function

    ''' <summary>A five-digit code that no row of Tabela has in Coluna, nor given before in this run.</summary>
    Friend Shared Function CodigoLivre(Tabela As String, Coluna As String) As String
        ' The loop ends only when a drawn code passes both checks. AndAlso skips the query when
        ' Add returns False, so a repeated draw costs no round trip to the database.
        Do
            ' Random.Next excludes its upper bound, so the code runs from 10000 to 99999 and
            ' always has five digits.
            Dim Codigo = CStr(Sorte.Next(10000, 100000))
            ' The table and column names go into the SQL text and the code goes as @p0. One row
            ' back means the code is taken; the code then stays in Dados and the loop draws again.
            If Dados.Add(Codigo) AndAlso Programa.Consultar("SELECT 1 FROM " & Tabela & " WHERE " & Coluna & " = @p0", Codigo).Rows.Count = 0 Then Return Codigo
        Loop
    End Function

    ''' <summary>
    ''' Reads the grid's rows inside Programa.Ler and returns one string per row, in grid order,
    ''' from the named column. The asserts use it to check what the form lists after each action.
    ''' </summary>
    Private Shared Function Valores(Grelha As DataGridView, Coluna As String) As List(Of String)
        Return Programa.Ler(Function() Grelha.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Coluna).Value)).ToList())
    End Function

    ''' <summary>Makes the cell Celula of the row whose Coluna holds Valor the current one, as a click on it does (CellEnter).</summary>
    Private Shared Sub Escolher(Grelha As DataGridView, Coluna As String, Valor As String, Celula As String)
        ' First throws when no row holds Valor, so a row missing from the grid fails the test
        ' here. Setting CurrentCell raises CellEnter, the event the forms load their editors from.
        ' If that cell is already current, the event does not fire again.
        Programa.Fazer(Sub() Grelha.CurrentCell = Grelha.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(Coluna).Value) = Valor).Cells(Celula))
    End Sub

    ''' <summary>Clicks the delete icon (column Column1) of the row whose Coluna holds Valor: the cell becomes current, then CellClick.</summary>
    Private Shared Sub ClicarEliminar(Grelha As DataGridView, Coluna As String, Valor As String)
        ' Makes the delete cell of the found row current first. The next line reads the row index
        ' from CurrentCell, so this order is needed.
        Escolher(Grelha, Coluna, Valor, "Column1")
        ' OnCellClick is protected, so it is reached through reflection. The event args carry
        ' Column1's index and the current row, the same pair a real click on the icon would give.
        Programa.Fazer(Sub() GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grelha,
                           New Object() {New DataGridViewCellEventArgs(Grelha.Columns("Column1").Index, Grelha.CurrentCell.RowIndex)}))
    End Sub

    ''' <summary>
    ''' Lists, inserts, loads and deletes families on FrmFamiliasV3. It uses one seeded row and one
    ''' row typed in, and finally deletes both.
    ''' </summary>
    <Fact>
    Public Sub FamiliaListadaGravadaCarregadaNoEditorEEliminada()
        ' Entrar returns the main window. The test opens the families form through that window's
        ' side-menu button.
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        ' Both codes are drawn before either is inserted, and Dados keeps them distinct.
        Dim Existente = CodigoLivre("FAMILIAS", "CODFAMILIA"), Nova = CodigoLivre("FAMILIAS", "CODFAMILIA")
        Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, NomeFamilia, Descricao2, Tipo_produto, Categoria, Seccao) VALUES (@p0, @p1, 'Bebidas', 'Sumos', '2', '3', '4')", Existente, Empresa)
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnFamilias))
            Dim Familias = Programa.Aberto(Of CYRELIN.FrmFamiliasV3)()
            ' The list fills on opening; Novo, the fields and Gravar add a family.
            Assert.Contains(Existente, Valores(Familias.DGVFamilias, "CodFamilia"))

            ' LblNovo goes first, so Gravar adds a row instead of changing one already chosen.
            Programa.Fazer(Sub()
                               Programa.Clicar(Familias.LblNovo)
                               Familias.TxtCodigo.Text = Nova
                               Familias.TxtDescricao.Text = "Frutas"
                               Familias.CmbTipo.SelectedItem = "1"
                               Familias.CmbCategoria.SelectedItem = "2"
                               Programa.Clicar(Familias.LblGravar)
                           End Sub)
            Assert.Equal("Família inserida com sucesso!", Programa.UltimaMensagem())
            Assert.Equal(1, Programa.Consultar("SELECT * FROM FAMILIAS WHERE CODFAMILIA = @p0 AND CODEMPRESA = @p1 AND NOMEFAMILIA = 'Frutas' AND TIPO_PRODUTO = '1' AND CATEGORIA = '2'",
                                               Nova, Empresa).Rows.Count)
            Assert.Contains(Nova, Valores(Familias.DGVFamilias, "CodFamilia"))

            ' A chosen row goes into the editor, and its delete icon deletes it after asking.
            Escolher(Familias.DGVFamilias, "CodFamilia", Existente, "NomeFamilia")
            ' The editor's boxes, in the same order as the seeded columns: code, name, Descricao2,
            ' type, category, section.
            Assert.Equal({Existente, "Bebidas", "Sumos", "2", "3", "4"},
                         Programa.Ler(Function() {Familias.TxtCodigo.Text, Familias.TxtDescricao.Text, Familias.TxtDescricao2.Text, Familias.CmbTipo.Text, Familias.CmbCategoria.Text, Familias.TxtSeccao.Text}))

            ClicarEliminar(Familias.DGVFamilias, "CodFamilia", Existente)
            ' The question appears in the form's own panel, not in a message box. A hidden panel
            ' reads as "", so old label text can't pass.
            Assert.Equal("Deseja Eliminar a Família ( " & Existente & " - Bebidas ) ?", Programa.Ler(Function() If(Familias.PnlMsg.Visible, Familias.lblMsg.Text, "")))
            ' BtnSim answers yes, and the delete runs only after it.
            Programa.Fazer(Sub() Programa.Clicar(Familias.BtnSim))
            Assert.Equal(0, Programa.Consultar("SELECT * FROM FAMILIAS WHERE CODFAMILIA = @p0", Existente).Rows.Count)
            Assert.DoesNotContain(Existente, Valores(Familias.DGVFamilias, "CodFamilia"))
            Assert.Contains(Nova, Valores(Familias.DGVFamilias, "CodFamilia"))
        Finally
            ' Runs whether the test passed or not. A DELETE that matches no row does nothing, so
            ' it also holds when Nova was never saved or Existente was already deleted.
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA IN (@p0, @p1)", Existente, Nova)
        End Try
    End Sub

    ''' <summary>
    ''' Saving an article needs a family. A chosen article loads into the editor, and saving it
    ''' changes only the current company's row.
    ''' </summary>
    <Fact>
    Public Sub ArtigoPedeFamiliaGravaCarregaNoEditorAlteraSoODaEmpresaEElimina()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        Dim Familia = CodigoLivre("FAMILIAS", "CODFAMILIA")
        ' Two article codes drawn from the shared set, so they differ from each other and from the
        ' family code.
        Dim Novo = CodigoLivre("ARTIGOS", "CODIGO"), Existente = CodigoLivre("ARTIGOS", "CODIGO")
        ' A company code that no EMPRESAS row has. Only the articles of this test use it, so the
        ' second copy of Existente belongs to a company the form does not work on.
        Dim Outra = CodigoLivre("EMPRESAS", "CODEMPRESA")
        Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, NomeFamilia) VALUES (@p0, @p1, 'Papelaria')", Familia, Empresa)
        ' The same code in the current company and in another one.
        For Each Dono In {Empresa, Outra}
            Programa.Executar("INSERT INTO ARTIGOS (CodEmpresa, Codigo, Codigo2, Designacao, Familia, N_IVA, Num_Unidades, Unidades, Preco1, Enviar, Flg_Preco) VALUES (@p0, @p1, '5601234', @p2, @p3, 0, 0, 'UN', '2,00', 1, 0)",
                              Dono, Existente, "Lapis de " & Dono, Familia)
        Next
        Try
            Programa.Limpar()
            ' Opens the articles form from the side menu.
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnArtigos))
            Dim Artigos = Programa.Aberto(Of CYRELIN.FrmArtigosV2)()

            ' Without a family nothing is saved; with one, the article is.
            Programa.Fazer(Sub()
                               ' Novo clears the editor for a new article. The family box is left
                               ' empty on purpose.
                               Programa.Clicar(Artigos.LblNovo)
                               Artigos.TxtCodigo.Text = Novo
                               Artigos.TxtDescricao.Text = "Caneta azul"
                               Artigos.TxtPreco1.Text = "1,5"
                               Programa.Clicar(Artigos.LblGravar)
                           End Sub)
            Assert.Equal("Indique a Família!", Programa.UltimaMensagem())
            Assert.Equal(0, Programa.Consultar("SELECT * FROM ARTIGOS WHERE CODIGO = @p0", Novo).Rows.Count)
            ' A family code no family has is emptied on leaving its box, so the article is not saved either.
            Dim Inexistente = CodigoLivre("FAMILIAS", "CODFAMILIA")
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Artigos.TxtFam.Text = Inexistente
                               ' Setting Text does not raise Leave, so the protected OnLeave is
                               ' invoked. Leave checks the code against FAMILIAS and empties the
                               ' box when no family has it, so Gravar sees no family.
                               GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Artigos.TxtFam, New Object() {EventArgs.Empty})
                               Programa.Clicar(Artigos.LblGravar)
                           End Sub)
            ' The whole list is compared, so a second message from the Leave or the save fails the
            ' test.
            Assert.Equal({"Indique a Família!"}, Programa.Mensagens)
            Assert.Equal(0, Programa.Consultar("SELECT * FROM ARTIGOS WHERE CODIGO = @p0", Novo).Rows.Count)
            ' With a real family code typed, no Leave is needed. Gravar now inserts.
            Programa.Fazer(Sub()
                               Artigos.TxtFam.Text = Familia
                               Programa.Clicar(Artigos.LblGravar)
                           End Sub)
            ' The insert message plus the row with the current company's code and the family.
            Assert.Equal("Artigo inserido com sucesso!", Programa.UltimaMensagem())
            Assert.Equal(1, Programa.Consultar("SELECT * FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1 AND DESIGNACAO = 'Caneta azul' AND FAMILIA = @p2",
                                               Novo, Empresa, Familia).Rows.Count)

            ' A chosen row goes into the editor, with its family's name.
            Escolher(Artigos.DGVArtigos, "Codigo", Existente, "Designacao")
            ' "Lapis de " plus the current company shows the editor loaded the current company's
            ' row, not the other one. The family name is looked up from FAMILIAS.
            Assert.Equal({Existente, "5601234", "Lapis de " & Empresa, Familia, "Papelaria", "2,00"},
                         Programa.Ler(Function() {Artigos.TxtCodigo.Text, Artigos.TxtCodEAN.Text, Artigos.TxtDescricao.Text, Artigos.TxtFam.Text, Artigos.TxtDescFamilia.Text, Artigos.TxtPreco1.Text}))
            ' Saved again it is changed, and the other company's article with its code is not.
            Programa.Fazer(Sub()
                               ' Only the description changes, so Gravar has one field to write
                               ' for the loaded row.
                               Artigos.TxtDescricao.Text = "Lapis HB"
                               Programa.Clicar(Artigos.LblGravar)
                           End Sub)
            ' "alterado", not "inserido": the loaded row is updated in place.
            Assert.Equal("Artigo alterado com sucesso!", Programa.UltimaMensagem())
            ' Read for each company. The current one has the new name and the other keeps 'Lapis
            ' de ' plus its code, so the update is limited to the current company.
            For Each Dono In {Empresa, Outra}
                Assert.Equal(If(Dono = Empresa, "Lapis HB", "Lapis de " & Outra),
                             CStr(Programa.Consultar("SELECT DESIGNACAO FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1", Existente, Dono).Rows(0)(0)))
            Next

            ' The new article's delete icon deletes it after asking.
            ClicarEliminar(Artigos.DGVArtigos, "Codigo", Novo)
            Assert.Equal("Deseja Eliminar o Artigo ( " & Novo & " - Caneta azul ) ?", Programa.Ler(Function() If(Artigos.PnlMsg.Visible, Artigos.lblMsg.Text, "")))
            Programa.Fazer(Sub() Programa.Clicar(Artigos.BtnSim))
            ' Gone from the table and from the grid.
            Assert.Equal(0, Programa.Consultar("SELECT * FROM ARTIGOS WHERE CODIGO = @p0", Novo).Rows.Count)
            Assert.DoesNotContain(Novo, Valores(Artigos.DGVArtigos, "Codigo"))
        Finally
            ' Both codes are removed across all companies, so the copy under Outra goes too.
            ' Articles are deleted before their family.
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO IN (@p0, @p1)", Novo, Existente)
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA = @p0", Familia)
        End Try
    End Sub

    ''' <summary>
    ''' An article saved with blank rate and unit numbers, and a price box holding only a comma.
    ''' </summary>
    <Fact>
    Public Sub ArtigoAlteradoComIvaEUnidadeEmBrancoEPrecoSoComVirgula()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        Dim Artigo = CodigoLivre("ARTIGOS", "CODIGO")
        Programa.Executar("INSERT INTO ARTIGOS (CodEmpresa, Codigo, Designacao, Familia, N_IVA, Num_Unidades, Unidades, Preco1, Preco2, Enviar, Flg_Preco) VALUES (@p0, @p1, 'Sal', '1', 2, 1, 'UN', '1,00', '3,00', 0, 0)", Empresa, Artigo)
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnArtigos))
            Dim Artigos = Programa.Aberto(Of CYRELIN.FrmArtigosV2)()
            ' Loads the article into the editor; later saves change this row.
            Escolher(Artigos.DGVArtigos, "Codigo", Artigo, "Designacao")
            ' A lone comma, which the price keys let through, reads as 0 when the box is left.
            Programa.Fazer(Sub()
                               Artigos.TxtPreco2.Text = ","
                               GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Artigos.TxtPreco2, New Object() {EventArgs.Empty})
                           End Sub)
            ' Read through CDbl in the current culture, so "0" or "0,00" both pass. The rule is
            ' only that the box now reads as zero.
            Assert.Equal(0.0, Programa.Ler(Function() CDbl(Artigos.TxtPreco2.Text)))
            ' Saved with the rate and unit numbers left blank, the article gets 0 for both.
            Programa.Fazer(Sub()
                               ' Both number boxes are emptied before the same Gravar.
                               Artigos.TxtIva.Text = ""
                               Artigos.TxtUnidades.Text = ""
                               Programa.Clicar(Artigos.LblGravar)
                           End Sub)
            ' The save goes through despite the blanks.
            Assert.Equal("Artigo alterado com sucesso!", Programa.UltimaMensagem())
            ' One row is read, for the current company only.
            Dim Linha = Programa.Consultar("SELECT N_IVA, NUM_UNIDADES, PRECO1, PRECO2 FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1", Artigo, Empresa).Rows(0)
            ' Read through CStr, so the column's stored type doesn't change the comparison with
            ' "0".
            Assert.Equal({"0", "0"}, {CStr(Linha(0)), CStr(Linha(1))})
            ' Preco1 is untouched at 1. Preco2 was saved as 0 from the comma, traced as '3,00' →
            ' "," → 0.
            Assert.Equal({1.0, 0.0}, {CDbl(Linha(2)), CDbl(Linha(3))})
        Finally
            ' Deletes the article whatever the outcome.
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO = @p0", Artigo)
        End Try
    End Sub

    ''' <summary>A click on a grid that makes no other cell current (the row clicked is current already): its MouseClick only.</summary>
    Private Shared Sub ClicarGrelha(Grelha As DataGridView)
        ' OnMouseClick is protected on Control, so it is reached by reflection. It raises only
        ' MouseClick, with a left button, one click at 0,0. The current cell is not changed, so
        ' the grid's handler works on whatever row Escolher made current.
        Programa.Fazer(Sub() GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grelha, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)}))
    End Sub

    ''' <summary>A click on the grid's current cell: its CellMouseClick.</summary>
    Private Shared Sub ClicarCelulaAtual(Grelha As DataGridView)
        ' Builds CellMouseClick args from the current cell's column and row, with a left single
        ' click at 0,0 inside it. The terminal grids react to this event rather than to
        ' MouseClick.
        Programa.Fazer(Sub() GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grelha,
                           New Object() {New DataGridViewCellMouseEventArgs(Grelha.CurrentCell.ColumnIndex, Grelha.CurrentCell.RowIndex, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))}))
    End Sub

    ''' <summary>
    ''' The family picker fills the article's family boxes. The article is saved with the picked
    ''' code, and the family list then shows that family's articles.
    ''' </summary>
    <Fact>
    Public Sub EscolhaDeFamiliaDaAoArtigoOCodigoEAFamiliaListaO()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        Dim Familia = CodigoLivre("FAMILIAS", "CODFAMILIA"), Artigo = CodigoLivre("ARTIGOS", "CODIGO")
        Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, NomeFamilia) VALUES (@p0, @p1, @p2)", Familia, Empresa, "Talho " & Familia)
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnArtigos))
            Dim Artigos = Programa.Aberto(Of CYRELIN.FrmArtigosV2)()
            Programa.Fazer(Sub()
                               Programa.Clicar(Artigos.LblNovo)
                               Artigos.TxtCodigo.Text = Artigo
                               Artigos.TxtDescricao.Text = "Bife"
                               Artigos.TxtPreco1.Text = "9,5"
                               ' PBFamVer opens the picker grid DGVFamiliasEscolha, and its first
                               ' row is current once it opens.
                               Programa.Clicar(Artigos.PBFamVer)
                           End Sub)
            ' A click on the picker's first row, current since it opened, gives the article that family's code and name.
            Dim Primeira = Programa.Ler(Function() {CStr(Artigos.DGVFamiliasEscolha.Rows(0).DataBoundItem("CodFamilia")), CStr(Artigos.DGVFamiliasEscolha.Rows(0).DataBoundItem("NomeFamilia"))})
            ' No cell is changed, so the click acts on row 0, whose bound code and name were read
            ' just before.
            ClicarGrelha(Artigos.DGVFamiliasEscolha)
            ' Both boxes now hold row 0's code and name.
            Assert.Equal(Primeira, Programa.Ler(Function() {Artigos.TxtFam.Text, Artigos.TxtDescFamilia.Text}))

            ' Another row, clicked: its code goes with the saved article, and the family's entry in the list lists it.
            Programa.Fazer(Sub() Programa.Clicar(Artigos.PBFamVer))
            ' In the picker, DataGridViewTextBoxColumn2 holds the family code. The row with
            ' Familia is made current through another of its cells.
            Escolher(Artigos.DGVFamiliasEscolha, "DataGridViewTextBoxColumn2", Familia, "DataGridViewTextBoxColumn1")
            ' The same MouseClick as before, now on the chosen row.
            ClicarGrelha(Artigos.DGVFamiliasEscolha)
            ' Code and name of the chosen family, not of row 0.
            Assert.Equal({Familia, "Talho " & Familia}, Programa.Ler(Function() {Artigos.TxtFam.Text, Artigos.TxtDescFamilia.Text}))
            ' Gravar while still in Novo mode, so the message is the insert one.
            Programa.Fazer(Sub() Programa.Clicar(Artigos.LblGravar))
            Assert.Equal("Artigo inserido com sucesso!", Programa.UltimaMensagem())
            ' The stored FAMILIA is the picked code.
            Assert.Equal(Familia, CStr(Programa.Consultar("SELECT FAMILIA FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1", Artigo, Empresa).Rows(0)(0)))
            ' DGVFamilias is the form's own family list, not the picker. Choosing the row and
            ' clicking lists that family's articles.
            Escolher(Artigos.DGVFamilias, "CodFamilia", Familia, "NomeFamilia")
            ClicarGrelha(Artigos.DGVFamilias)
            ' The family is new, so exactly this one article is listed.
            Assert.Equal({Artigo}, Valores(Artigos.DGVArtigos, "Codigo"))
        Finally
            ' The article goes before its family.
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO = @p0", Artigo)
            ' Then the family is deleted.
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA = @p0", Familia)
        End Try
    End Sub

    ''' <summary>
    ''' A family loaded into the editor, given a code no family has and a new name, is saved as a
    ''' new row without a question. The editor and the list then show it.
    ''' </summary>
    <Fact>
    Public Sub FamiliaNovaGravadaDaEdicaoSemPerguntaEMostradaNoEditor()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        ' The new family's code sorts between two others', so it is neither the first nor the last row of the reloaded list.
        Dim Codigos = {CodigoLivre("FAMILIAS", "CODFAMILIA"), CodigoLivre("FAMILIAS", "CODFAMILIA"), CodigoLivre("FAMILIAS", "CODFAMILIA")}.OrderBy(Function(c) CInt(c)).ToArray()
        Dim Primeira = Codigos(0), Nova = Codigos(1), Existente = Codigos(2)
        ' Only the lowest and highest codes are inserted; Nova stays free.
        For Each c In {Primeira, Existente}
            ' Both rows get type 2 and category 3.
            Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, NomeFamilia, Tipo_produto, Categoria) VALUES (@p0, @p1, 'Bebidas', '2', '3')", c, Empresa)
        Next
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnFamilias))
            Dim Familias = Programa.Aberto(Of CYRELIN.FrmFamiliasV3)()
            ' A family in the editor, given another code and name as the user types them: saved as a new family.
            Escolher(Familias.DGVFamilias, "CodFamilia", Existente, "NomeFamilia")
            ' Existente is loaded into the editor just before this.
            Programa.Fazer(Sub()
                               ' Setting Text from code leaves TextBoxBase.Modified False, so it
                               ' is set to True by hand. The form then treats the code and the
                               ' name as typed by the user.
                               Familias.TxtCodigo.Text = Nova
                               Familias.TxtCodigo.Modified = True
                               Familias.TxtDescricao.Text = "Frutas"
                               Familias.TxtDescricao.Modified = True
                               Programa.Clicar(Familias.LblGravar)
                           End Sub)
            ' Exactly one message, the insert: no discard question and no second save.
            Assert.Equal({"Família inserida com sucesso!"}, Programa.Mensagens)
            ' A row with the new code and name in the current company.
            Assert.Equal(1, Programa.Consultar("SELECT * FROM FAMILIAS WHERE CODFAMILIA = @p0 AND CODEMPRESA = @p1 AND NOMEFAMILIA = 'Frutas'", Nova, Empresa).Rows.Count)
            ' The editor shows the saved family.
            Assert.Equal({Nova, "Frutas"}, Programa.Ler(Function() {Familias.TxtCodigo.Text, Familias.TxtDescricao.Text}))
            ' The grid's current row is the new family, found between its neighbours after the
            ' reload.
            Assert.Equal(Nova, Programa.Ler(Function() CStr(Familias.DGVFamilias.CurrentRow.Cells("CodFamilia").Value)))
        Finally
            ' All three codes are deleted. Nova's DELETE is harmless if it was never saved.
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA IN (@p0, @p1, @p2)", Primeira, Nova, Existente)
        End Try
    End Sub

    ''' <summary>
    ''' An article whose rate number matches no rate. Leaving the box shows "%", and the picker
    ''' fills the number and description.
    ''' </summary>
    <Fact>
    Public Sub EscolhaDeIvaPreencheUmArtigoSemIva()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        ' The rate number is drawn from TAXAS, so no row has it before the insert.
        Dim Artigo = CodigoLivre("ARTIGOS", "CODIGO"), Taxa = CodigoLivre("TAXAS", "NUMERO")
        Programa.Executar("INSERT INTO TAXAS (CODEMPRESA, ZONA_FISCAL, NUMERO, DESCRICAO, TAXA, ENVIAR, SELECTED) VALUES (@p0, '1', @p1, @p2, 23, 0, 0)", Empresa, Taxa, "Normal " & Taxa)
        ' No rate has the article's number 0.
        Programa.Executar("INSERT INTO ARTIGOS (CodEmpresa, Codigo, Designacao, Familia, N_IVA, Preco1, Enviar, Flg_Preco) VALUES (@p0, @p1, 'Sal', '1', 0, '1,00', 0, 0)", Empresa, Artigo)
        ' The rate and the article are inserted before the form opens.
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnArtigos))
            Dim Artigos = Programa.Aberto(Of CYRELIN.FrmArtigosV2)()
            ' Loads the article, whose rate box holds 0.
            Escolher(Artigos.DGVArtigos, "Codigo", Artigo, "Designacao")
            ' Leaving the rate's box checks its number: unknown, the description becomes "%".
            Programa.Fazer(Sub() GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Artigos.TxtIva, New Object() {EventArgs.Empty}))
            ' 0 is kept, and the description falls back to "%".
            Assert.Equal({"0", "%"}, Programa.Ler(Function() {Artigos.TxtIva.Text, Artigos.TxtDescIva.Text}))
            ' PBIVAGrey is the picker icon shown in this state, and it makes the choice panel
            ' visible.
            Programa.Fazer(Sub() Programa.Clicar(Artigos.PBIVAGrey))
            Assert.True(Programa.Ler(Function() Artigos.PnlIVASEscolha.Visible))
            Programa.Fazer(Sub() Artigos.CmbIVAS.SelectedIndex = Artigos.CmbIVAS.Items.Cast(Of Object).ToList().FindIndex(Function(i) CStr(i).StartsWith("Normal " & Taxa & " (")))
            ' The description shows the name and the rate with two decimals in the current
            ' culture, as in "Normal 12345 - 23,00 %".
            Assert.Equal({Taxa, "Normal " & Taxa & " - 23,00 %"}, Programa.Ler(Function() {Artigos.TxtIva.Text, Artigos.TxtDescIva.Text}))
            ' In edit mode the picker is the other icon: with the number put back to 0 and left, it opens as well.
            Programa.Fazer(Sub()
                               Artigos.TxtIva.Text = "0"
                               GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Artigos.TxtIva, New Object() {EventArgs.Empty})
                           End Sub)
            ' The unknown number again gives "%".
            Assert.Equal("%", Programa.Ler(Function() Artigos.TxtDescIva.Text))
            ' After a pick the form is in edit mode, and PBIVAVer is the icon that opens the
            ' picker.
            Programa.Fazer(Sub() Programa.Clicar(Artigos.PBIVAVer))
            ' Both the icon and the panel must be visible.
            Assert.True(Programa.Ler(Function() Artigos.PBIVAVer.Visible AndAlso Artigos.PnlIVASEscolha.Visible))
        Finally
            ' The article and the rate are deleted.
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO = @p0", Artigo)
            ' The rate is deleted by its number.
            Programa.Executar("DELETE FROM TAXAS WHERE NUMERO = @p0", Taxa)
        End Try
    End Sub

    ''' <summary>
    ''' Turns a family on and off at terminals 7 and 5 of one section. It checks FAMILIAPOSTO.ENVIAR
    ''' and the family's BLACKLIST after each step, and that another company's row stays as it was.
    ''' </summary>
    <Fact>
    Public Sub VisualizacaoLigaEDesligaUmaFamiliaSemNomeEmDoisTerminais()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        ' Seccao is the CASH_ID of the section in CAIXAIP and of terminal 7 in BM5CAIXAIP. Caixa5
        ' is terminal 5's.
        Dim Familia = CodigoLivre("FAMILIAS", "CODFAMILIA"), Seccao = CodigoLivre("CAIXAIP", "CASH_ID"), Caixa5 = CodigoLivre("BM5CAIXAIP", "CASH_ID")
        ' The server code links the SERVIDORES row to both terminals' Servidor column.
        Dim Servidor = "127.0.0.1:" & Seccao
        ' A family with no name (NOMEFAMILIA NULL), and two scale terminals of the section, 7 and 5.
        Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, Blacklist) VALUES (@p0, @p1, @p2)", Familia, Empresa, Convert.ToBase64String(New Byte(127) {}))
        ' The section, posto '1', named after its code.
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', @p1, @p2)", Empresa, Seccao, "Talho " & Seccao)
        ' The server row whose ID is the section's code.
        Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, ID) VALUES (0, 'Balancas', '127.0.0.1', '7878', @p0, @p1, @p2)", Empresa, Servidor, Seccao)
        ' Terminal 7, with OnOff 1.
        Programa.Executar("INSERT INTO BM5CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc, Servidor, TipoServidor, OnOff) VALUES (@p0, '7', @p1, 'Balanca 7', @p2, 0, 1)", Empresa, Seccao, Servidor)
        ' Terminal 5 on the same server.
        Programa.Executar("INSERT INTO BM5CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc, Servidor, TipoServidor, OnOff) VALUES (@p0, '5', @p1, 'Balanca 5', @p2, 0, 1)", Empresa, Caixa5, Servidor)
        ' Another company's terminal 5 shows a family of the same code.
        Dim Outra = CodigoLivre("EMPRESAS", "CODEMPRESA")
        Programa.Executar("INSERT INTO FAMILIAPOSTO (CodEmpresa, CodPosto, CodFamilia, Enviar) VALUES (@p0, '5', @p1, 1)", Outra, Familia)
        ' The family's blacklist: byte n holds n while terminal n shows the family (n = 0: none does).
        Dim Lista = Function(n As Integer)
                        ' 128 bytes, indexes 0 to 127, like the seeded blacklist.
                        Dim Bytes(127) As Byte
                        ' Lista(5) has byte 5 set to 5 and every other byte 0. For n = 0 this line
                        ' leaves the array as created.
                        Bytes(n) = CByte(n)
                        ' Compared as Base64 text, the same form the column holds.
                        Return Convert.ToBase64String(Bytes)
                    End Function
        ' Joins the terminal's FAMILIAPOSTO row to the family. It returns "True <list>" or "False
        ' <list>". Single throws unless exactly one row matches, so a missing or doubled row for
        ' the terminal fails too.
        Dim Estado = Function(Posto As String) Programa.Consultar("SELECT P.ENVIAR, F.BLACKLIST FROM FAMILIAPOSTO P INNER JOIN FAMILIAS F ON F.CODFAMILIA = P.CODFAMILIA AND F.CODEMPRESA = P.CODEMPRESA WHERE P.CODEMPRESA = @p0 AND P.CODPOSTO = @p1 AND P.CODFAMILIA = @p2",
                                                                  Empresa, Posto, Familia).Rows.Cast(Of DataRow).Select(Function(r) CBool(r(0)) & " " & CStr(r(1))).Single()
        ' The rows are all inserted before the screen opens.
        Try
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnVisualizacao))
            ' The screen opened from the main window.
            Dim Ecra = Programa.Aberto(Of CYRELIN.FrmVisualizacao)()
            ' The section, then each scale terminal, as the user clicks them.
            Escolher(Ecra.DGVSeccoes, "ID", Seccao, "NomePosto")
            ' MouseClick on the current section loads its terminals into DGVTerminais1.
            ClicarGrelha(Ecra.DGVSeccoes)
            For Each Terminal In {Seccao, Caixa5}
                Dim Posto = If(Terminal = Seccao, "7", "5")
                ' Makes the terminal's description cell current.
                Escolher(Ecra.DGVTerminais1, "Cash_ID", Terminal, "Cash_Desc")
                ' CellMouseClick loads the terminal's families.
                ClicarCelulaAtual(Ecra.DGVTerminais1)
                ' The family is listed though its name is NULL.
                Assert.Contains(Familia, Valores(Ecra.DGVFamiliasPosto, "CodFamilia"))
                ' Off at the start, with a blank blacklist.
                Assert.Equal("False " & Lista(0), Estado(Posto))

                ' Entering the family's send cell turns it on for the terminal alone (7, turned off before, stays off);
                ' entering it again, off.
                For Each Ligada In {True, False}
                    ' Entering the Enviar cell raises CellEnter, which turns the family on or off.
                    Escolher(Ecra.DGVFamiliasPosto, "CodFamilia", Familia, "Enviar")
                    ' On at terminal 5 gives "True " & Lista(5). Byte 7 is 0 because terminal 7
                    ' was turned off in its own pass. Off again gives "False " & Lista(0).
                    Assert.Equal(Ligada & " " & Lista(If(Ligada, CInt(Posto), 0)), Estado(Posto))
                    ' The screen reloads the terminal's families through its timer.
                    Assert.True(Programa.Esperar(Function() Programa.Ler(Function() Not Ecra.Timer1.Enabled), 10))
                    ' Moves off Enviar, so the next Escolher into Enviar is a new CellEnter.
                    ' Re-entering a cell already current raises nothing.
                    Escolher(Ecra.DGVFamiliasPosto, "CodFamilia", Familia, "NomeFamilia")
                Next
            Next
            ' On again at terminal 5, then every family of terminal 5 cleared at once: turned on at terminal 7, it shows there only.
            Escolher(Ecra.DGVFamiliasPosto, "CodFamilia", Familia, "Enviar")
            ' Waits for the reload timer, as inside the loop.
            Assert.True(Programa.Esperar(Function() Programa.Ler(Function() Not Ecra.Timer1.Enabled), 10))
            ' Clears every family of terminal 5, the terminal selected last.
            Programa.Fazer(Sub() Programa.Clicar(Ecra.PBChkVerF))
            ' Outra's terminal 5 row is still on, so the clear stays within the current company.
            Assert.True(CBool(Programa.Consultar("SELECT ENVIAR FROM FAMILIAPOSTO WHERE CODEMPRESA = @p0 AND CODPOSTO = '5' AND CODFAMILIA = @p1", Outra, Familia).Rows(0)(0)))
            ' Back to terminal 7.
            Escolher(Ecra.DGVTerminais1, "Cash_ID", Seccao, "Cash_Desc")
            ClicarCelulaAtual(Ecra.DGVTerminais1)
            ' Turning it on here gives a blacklist with only byte 7 set. Byte 5 stays 0 after the
            ' clear.
            Escolher(Ecra.DGVFamiliasPosto, "CodFamilia", Familia, "Enviar")
            ' "True " & Lista(7).
            Assert.Equal("True " & Lista(7), Estado("7"))
        Finally
            ' The family's terminal rows for both companies go first, matched by code.
            Programa.Executar("DELETE FROM FAMILIAPOSTO WHERE CODFAMILIA = @p0", Familia)
            ' Then the family.
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA = @p0", Familia)
            ' Then the section.
            Programa.Executar("DELETE FROM CAIXAIP WHERE CASH_ID = @p0", Seccao)
            ' Both terminals.
            Programa.Executar("DELETE FROM BM5CAIXAIP WHERE CASH_ID IN (@p0, @p1)", Seccao, Caixa5)
            ' The server, matched by its code.
            Programa.Executar("DELETE FROM SERVIDORES WHERE CODIGO = @p0", Servidor)
        End Try
    End Sub

    ''' <summary>
    ''' A blacklist of the wrong size makes turning a family on fail. The error is shown and both
    ''' tables keep their values.
    ''' </summary>
    <Fact>
    Public Sub VisualizacaoMostraOErroEDeixaAsTabelasComoEstavamQuandoAListaDaFamiliaNaoSeLe()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        ' One family and one section code.
        Dim Familia = CodigoLivre("FAMILIAS", "CODFAMILIA"), Seccao = CodigoLivre("CAIXAIP", "CASH_ID")
        ' The server code, as in the earlier test.
        Dim Servidor = "127.0.0.1:" & Seccao
        ' A family whose blacklist, as a terminal sent it, holds 8 bytes, not 128; one scale terminal of the section, 5.
        Dim Lista = Convert.ToBase64String(New Byte(7) {})
        ' The family with the 8-byte list.
        Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, NomeFamilia, Blacklist) VALUES (@p0, @p1, 'Peixaria', @p2)", Familia, Empresa, Lista)
        ' The section.
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', @p1, @p2)", Empresa, Seccao, "Peixaria " & Seccao)
        ' The server row.
        Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, ID) VALUES (0, 'Balancas', '127.0.0.1', '7878', @p0, @p1, @p2)", Empresa, Servidor, Seccao)
        ' Only terminal 5, on the section's CASH_ID.
        Programa.Executar("INSERT INTO BM5CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc, Servidor, TipoServidor, OnOff) VALUES (@p0, '5', @p1, 'Balanca 5', @p2, 0, 1)", Empresa, Seccao, Servidor)
        ' The screen is opened from the main window.
        Try
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnVisualizacao))
            Dim Ecra = Programa.Aberto(Of CYRELIN.FrmVisualizacao)()
            ' The section, then the terminal, chosen as in the earlier test.
            Escolher(Ecra.DGVSeccoes, "ID", Seccao, "NomePosto")
            ClicarGrelha(Ecra.DGVSeccoes)
            Escolher(Ecra.DGVTerminais1, "Cash_ID", Seccao, "Cash_Desc")
            ClicarCelulaAtual(Ecra.DGVTerminais1)
            ' Clears messages, so the last message is the one from the toggle.
            Programa.Limpar()
            ' Entering Enviar tries to turn the family on at terminal 5.
            Escolher(Ecra.DGVFamiliasPosto, "CodFamilia", Familia, "Enviar")
            ' The list can't be rebuilt: the error is shown, and neither table has the family turned on at terminal 5.
            Assert.StartsWith("Erro ao aceder à base de dados!", Programa.UltimaMensagem())
            ' COALESCE reads NULLs as 0 and ''. The expected string "0 0  " plus the list has two
            ' spaces because POSTOSSEND5 is empty, and BLACKLIST is the 8-byte value as seeded.
            ' The test inserts no FAMILIAPOSTO row, so Single passing means the screen holds
            ' exactly one row for the family at terminal 5.
            Assert.Equal("0 0  " & Lista, Programa.Consultar("SELECT COALESCE(P.ENVIAR, 0), COALESCE(F.ENVIAR, 0), COALESCE(F.POSTOSSEND5, ''), F.BLACKLIST FROM FAMILIAPOSTO P INNER JOIN FAMILIAS F ON F.CODFAMILIA = P.CODFAMILIA AND F.CODEMPRESA = P.CODEMPRESA WHERE P.CODEMPRESA = @p0 AND P.CODPOSTO = '5' AND P.CODFAMILIA = @p1",
                                                               Empresa, Familia).Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0)) & " " & CInt(r(1)) & " " & CStr(r(2)) & " " & CStr(r(3))).Single())
        Finally
            ' The FAMILIAPOSTO row the screen made is deleted too.
            Programa.Executar("DELETE FROM FAMILIAPOSTO WHERE CODFAMILIA = @p0", Familia)
            ' The family.
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA = @p0", Familia)
            ' The section.
            Programa.Executar("DELETE FROM CAIXAIP WHERE CASH_ID = @p0", Seccao)
            ' The terminal.
            Programa.Executar("DELETE FROM BM5CAIXAIP WHERE CASH_ID = @p0", Seccao)
            ' The server.
            Programa.Executar("DELETE FROM SERVIDORES WHERE CODIGO = @p0", Servidor)
        End Try
    End Sub

    ' FrmVisualizacao.Seccoes and .Terminais: the sections listed on opening, and the families shown for a terminal
    ' clicked while a search is typed in the families box.
    <Fact>
    Public Sub VisualizacaoListaSoAsSeccoesDaEmpresaAtual()
        ' A section of another company must not be listed.
        Dim Principal = Programa.Entrar()
        ' Outra is not in EMPRESAS, so only this section belongs to it.
        Dim Seccao = CodigoLivre("CAIXAIP", "CASH_ID"), Outra = CodigoLivre("EMPRESAS", "CODEMPRESA")
        ' The section goes in under the other company.
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', @p1, 'Peixaria')", Outra, Seccao)
        Try
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnVisualizacao))
            Dim Ecra = Programa.Aberto(Of CYRELIN.FrmVisualizacao)()
            ' Compared by CASH_ID in the ID column.
            Assert.DoesNotContain(Seccao, Valores(Ecra.DGVSeccoes, "ID"))
        Finally
            ' The section is deleted afterwards.
            Programa.Executar("DELETE FROM CAIXAIP WHERE CASH_ID = @p0", Seccao)
        End Try
    End Sub

    ''' <summary>
    ''' A search is typed in the families box, then a terminal is clicked. The search is reset and
    ''' the list shows that terminal's own families.
    ''' </summary>
    <Fact>
    Public Sub VisualizacaoMostraAsFamiliasDoTerminalClicadoComUmaPesquisaEscrita()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        Dim Familia = CodigoLivre("FAMILIAS", "CODFAMILIA"), Seccao = CodigoLivre("CAIXAIP", "CASH_ID")
        Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, NomeFamilia, Enviar) VALUES (@p0, @p1, 'Padaria', 0)", Familia, Empresa)
        ' The section.
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', @p1, @p2)", Empresa, Seccao, "Padaria " & Seccao)
        ' A scale terminal (5) and a POS terminal (6) of the section, each showing the family (ENVIAR 1 in
        ' FAMILIAPOSTO; the company's FAMILIAS row keeps 0).
        For Each Tipo In {0, 1}
            ' Appending the type, 0 or 1, gives each terminal its own server code.
            Dim Servidor = "127.0.0.1:" & Seccao & Tipo
            ' TipoServidor 0 puts the terminal in the scale grid and 1 in the POS grid.
            Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, ID) VALUES (@p0, 'Servidor', '127.0.0.1', '7878', @p1, @p2, @p3)", Tipo, Empresa, Servidor, Seccao)
            ' Posto 5 for the scale and 6 for the POS, both on the section's CASH_ID.
            Programa.Executar("INSERT INTO BM5CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc, Servidor, TipoServidor, OnOff) VALUES (@p0, @p1, @p2, 'Terminal', @p3, @p4, 1)", Empresa, CStr(5 + Tipo), Seccao, Servidor, Tipo)
            ' Each terminal shows the family.
            Programa.Executar("INSERT INTO FAMILIAPOSTO (CodEmpresa, CodPosto, CodFamilia, NomeFamilia, Enviar) VALUES (@p0, @p1, @p2, 'Padaria', 1)", Empresa, CStr(5 + Tipo), Familia)
        Next
        ' The screen is opened after the rows are in.
        Try
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnVisualizacao))
            Dim Ecra = Programa.Aberto(Of CYRELIN.FrmVisualizacao)()
            Escolher(Ecra.DGVSeccoes, "ID", Seccao, "NomePosto")
            ClicarGrelha(Ecra.DGVSeccoes)
            ' Waits for the timer that reloads the grids after the section click.
            Assert.True(Programa.Esperar(Function() Programa.Ler(Function() Not Ecra.Timer1.Enabled), 10))
            ' For each terminal grid, the code column and the cell to choose. The POS grid uses
            ' designer column names.
            For Each Terminal In {(Ecra.DGVTerminais1, "Cash_ID", "Cash_Desc"), (Ecra.DGVTerminais2, "DataGridViewTextBoxColumn6", "DataGridViewTextBoxColumn5")}
                ' Typed anew before each terminal, since the click resets it.
                Programa.Escrever(Ecra.TxtProcurarFamilias, "Padaria")
                ' The terminal's description cell is made current.
                Escolher(Terminal.Item1, Terminal.Item2, Seccao, Terminal.Item3)
                ' The terminal is clicked.
                ClicarCelulaAtual(Terminal.Item1)
                ' The search is cleared and the list is the terminal's, where the family is on.
                Assert.Equal(CYRELIN.ClsIdioma.Traducoes("Pesquisar"), Programa.Ler(Function() Ecra.TxtProcurarFamilias.Text))
                ' Exactly one row for the family, with Enviar on.
                Assert.Equal({"True"}, Programa.Ler(Function() Ecra.DGVFamiliasPosto.Rows.Cast(Of DataGridViewRow).Where(Function(r) CStr(r.Cells("CodFamilia").Value) = Familia).Select(Function(r) CStr(CBool(r.Cells("Enviar").Value))).ToArray()))
            Next
        Finally
            ' The family's terminal rows, then the family.
            Programa.Executar("DELETE FROM FAMILIAPOSTO WHERE CODFAMILIA = @p0", Familia)
            ' The family.
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA = @p0", Familia)
            ' The section.
            Programa.Executar("DELETE FROM CAIXAIP WHERE CASH_ID = @p0", Seccao)
            ' Both terminals share one CASH_ID.
            Programa.Executar("DELETE FROM BM5CAIXAIP WHERE CASH_ID = @p0", Seccao)
            ' Servers are deleted by ID, since the two codes differ.
            Programa.Executar("DELETE FROM SERVIDORES WHERE ID = @p0", Seccao)
        End Try
    End Sub

    ''' <summary>
    ''' A unit picked in the editor counts as a change only when it differs from the saved one. A
    ''' change makes leaving the article ask first.
    ''' </summary>
    <Fact>
    Public Sub UnidadeEscolhidaNoEditorContaComoAlteracaoSoSeForOutra()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        ' Two articles, so choosing one after the other tests leaving the editor.
        Dim Artigo = CodigoLivre("ARTIGOS", "CODIGO"), Outro = CodigoLivre("ARTIGOS", "CODIGO")
        ' Two units; the article has the first, and the rate number of the second (no rate has it).
        Dim Numeros = Enumerable.Range(100, 156).Select(Function(n) CStr(n)).Where(Function(n) Programa.Consultar("SELECT 1 FROM UNIDADES WHERE CODEMPRESA = @p0 AND NUMERO = @p1", Empresa, n).Rows.Count = 0).Take(2).ToArray()
        ' The first two numbers from 100 to 255 that the company's UNIDADES lacks. With fewer than
        ' two free, Numeros(1) throws here.
        Dim Atual = Numeros(0), Nova = Numeros(1)
        ' Both units go in, named "Medida" plus their number.
        For Each n In Numeros
            ' Each with 0 decimals.
            Programa.Executar("INSERT INTO UNIDADES (CodEmpresa, Numero, Descricao, CasasDecimais, Enviar, Selected) VALUES (@p0, @p1, @p2, 0, 0, 0)", Empresa, n, "Medida " & n)
        Next
        For Each c In {Artigo, Outro}
            ' Both articles have unit Atual. N_IVA is Nova, a number no rate has.
            Programa.Executar("INSERT INTO ARTIGOS (CodEmpresa, Codigo, Designacao, Familia, N_IVA, Num_Unidades, Unidades, Preco1, Enviar, Flg_Preco) VALUES (@p0, @p1, 'Arroz', '1', @p2, @p3, @p4, '1,00', 0, 0)",
                              Empresa, c, CInt(Nova), CInt(Atual), "Medida " & Atual)
        Next
        ' The question the form asks before discarding edits.
        Dim Pergunta = "Pretende descartar as alterações realizadas?"
        ' Picks by item text. IndexOf gives -1 if the unit is not listed, which clears the
        ' selection.
        Dim Escolhe = Sub(Artigos As CYRELIN.FrmArtigosV2, Numero As String) Programa.Fazer(Sub() Artigos.CmbUnidades.SelectedIndex = Artigos.CmbUnidades.Items.IndexOf("Medida " & Numero))
        ' The form opens after all rows are in.
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnArtigos))
            Dim Artigos = Programa.Aberto(Of CYRELIN.FrmArtigosV2)()
            ' The unit the article has, picked again, changes nothing: another article opens without asking.
            Escolher(Artigos.DGVArtigos, "Codigo", Artigo, "Designacao")
            ' The same unit the article already has.
            Escolhe(Artigos, Atual)
            Programa.Limpar()
            ' Choosing the other article leaves the first one.
            Escolher(Artigos.DGVArtigos, "Codigo", Outro, "Designacao")
            ' No question was asked.
            Assert.DoesNotContain(Pergunta, Programa.Mensagens)
            ' And the other article loaded.
            Assert.Equal(Outro, Programa.Ler(Function() Artigos.TxtCodigo.Text))
            ' Another unit is a change: leaving the article asks first.
            Escolher(Artigos.DGVArtigos, "Codigo", Artigo, "Designacao")
            ' A different unit this time.
            Escolhe(Artigos, Nova)
            ' The number and description boxes follow the pick.
            Assert.Equal({Nova, "Medida " & Nova}, Programa.Ler(Function() {Artigos.TxtUnidades.Text, Artigos.TxtDescUnidades.Text}))
            ' Messages are cleared again.
            Programa.Limpar()
            ' The other article is chosen.
            Escolher(Artigos.DGVArtigos, "Codigo", Outro, "Designacao")
            ' Leaving now asks.
            Assert.Contains(Pergunta, Programa.Mensagens)
        Finally
            ' The articles go first.
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO IN (@p0, @p1)", Artigo, Outro)
            ' Then the units, by company and number.
            Programa.Executar("DELETE FROM UNIDADES WHERE CODEMPRESA = @p0 AND NUMERO IN (@p1, @p2)", Empresa, Atual, Nova)
        End Try
    End Sub

    ''' <summary>
    ''' With one family in the editor, typing another existing code and a name saves onto that other
    ''' family.
    ''' </summary>
    <Fact>
    Public Sub FamiliaExistenteGravadaComOCodigoEscritoEMostradaNoEditor()
        Dim Principal = Programa.Entrar()
        Dim Empresa = EmpresaAtual()
        ' Sorted as numbers, so Escolhida is the lower code.
        Dim Codigos = {CodigoLivre("FAMILIAS", "CODFAMILIA"), CodigoLivre("FAMILIAS", "CODFAMILIA")}.OrderBy(Function(c) CInt(c)).ToArray()
        ' Existente is the higher one.
        Dim Escolhida = Codigos(0), Existente = Codigos(1)
        For Each c In Codigos
            ' Each named "Bebidas" plus its code.
            Programa.Executar("INSERT INTO FAMILIAS (CodFamilia, CodEmpresa, NomeFamilia, Tipo_produto, Categoria) VALUES (@p0, @p1, @p2, '2', '3')", c, Empresa, "Bebidas " & c)
        Next
        ' Both families are in before the form opens.
        Try
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Principal.BtnFamilias))
            ' The families form.
            Dim Familias = Programa.Aberto(Of CYRELIN.FrmFamiliasV3)()
            ' With one family in the editor, the user types the code of another and a name: that one is changed and shown.
            Escolher(Familias.DGVFamilias, "CodFamilia", Escolhida, "NomeFamilia")
            ' Escolhida is loaded just before this.
            Programa.Fazer(Sub()
                               Familias.TxtCodigo.Text = Existente
                               Familias.TxtCodigo.Modified = True
                               Familias.TxtDescricao.Text = "Carnes"
                               Familias.TxtDescricao.Modified = True
                               Programa.Clicar(Familias.LblGravar)
                           End Sub)
            ' "alterada": the typed code's row is updated. Only the first message is checked.
            Assert.Equal("Família alterada com sucesso!", Programa.Mensagens.First())
            ' Escolhida keeps its name, and Existente's becomes "Carnes".
            Assert.Equal({"Bebidas " & Escolhida, "Carnes"}, Codigos.Select(Function(c) CStr(Programa.Consultar("SELECT NOMEFAMILIA FROM FAMILIAS WHERE CODFAMILIA = @p0 AND CODEMPRESA = @p1", c, Empresa).Rows(0)(0))).ToArray())
            ' The editor shows the family that was saved.
            Assert.Equal({Existente, "Carnes"}, Programa.Ler(Function() {Familias.TxtCodigo.Text, Familias.TxtDescricao.Text}))
        Finally
            ' Both families are deleted.
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA IN (@p0, @p1)", Escolhida, Existente)
        End Try
    End Sub
End Class
