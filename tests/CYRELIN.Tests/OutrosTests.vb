Imports System.Reflection

''' <summary>
''' The main window's Outros panel: Clientes, Fornecedores, Nutrientes, Ingredientes and
''' Códigos de Barras open the older screens in PnlGlobal, which list, save and delete the current
''' company's rows. The panel is hidden in FREE: each test finds BtnOutros hidden, shows it (a
''' test-only step) to reach the entry, and hides it again at the end.
''' </summary>
<Collection("Programa")>
Public Class OutrosTests

    ''' <summary>
    ''' One generator shared by the whole class. It draws NumeroLivre's numbers and the other
    ''' company's code.
    ''' </summary>
    Private Shared ReadOnly Sorte As New Random()

    ''' <summary>Shows BtnOutros, opens the Outros panel with it and clicks the entry.</summary>
    Private Shared Function Abrir(Of T As Form)(Principal As CYRELIN.FrmPrincipalV2, Entrada As Func(Of Control)) As T
        ' Each test must find BtnOutros hidden. Fechar puts it back that way.
        Assert.False(Programa.Ler(Function() Principal.BtnOutros.Visible))
        ' Messages are cleared before the clicks, so Assert.Empty below covers only the opening.
        Programa.Limpar()
        Programa.Fazer(Sub()
                           Principal.BtnOutros.Visible = True
                           Programa.Clicar(Principal.BtnOutros)
                       End Sub)
        Assert.True(Programa.Ler(Function() Principal.PnlOutrosV2.Visible))
        ' Entrada is a function, so the entry control is read when the click runs, after the panel
        ' is shown.
        Programa.Fazer(Sub() Programa.Clicar(Entrada()))
        Assert.Empty(Programa.Mensagens)
        Dim Ecra = Programa.Aberto(Of T)()
        ' The screen is hosted inside the main window's PnlGlobal, not as a separate window.
        Assert.Same(Principal.PnlGlobal, Programa.Ler(Function() Ecra.Parent))
        Return Ecra
    End Function

    ''' <summary>Closes the screen with its close icon and hides BtnOutros again, as FREE has it.</summary>
    Private Shared Sub Fechar(Principal As CYRELIN.FrmPrincipalV2, Ecra As Form)
        Programa.Fazer(Sub()
                           ' Ecra is Nothing if Abrir failed, and may already be disposed. The
                           ' button is hidden in every case.
                           If Ecra IsNot Nothing AndAlso Not Ecra.IsDisposed Then Programa.Clicar(Botao(Ecra, "PBClose"))
                           Principal.BtnOutros.Visible = False
                       End Sub)
    End Sub

    ''' <summary>A control of the screen by its field name (some are Private WithEvents).</summary>
    Private Shared Function Botao(Ecra As Form, Nome As String) As Object
        ' Reads the private field named with a leading underscore, because these controls are not
        ' reachable as public members. A wrong name makes GetField return Nothing and GetValue
        ' fail.
        Return Ecra.GetType().GetField("_" & Nome, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Ecra)
    End Function

    Private Shared Sub Clicar(Ecra As Form, Nome As String)
        Programa.Fazer(Sub() Programa.Clicar(Botao(Ecra, Nome)))
    End Sub

    Private Shared Function Coluna(Grelha As DataGridView, Nome As Object) As String()
        ' Nome is an Object, so both a column name and an index (0 for Nutrientes and Artigos)
        ' work. Appending "" turns an empty cell into "" instead of failing.
        Return Programa.Ler(Function() Grelha.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Nome).Value & "")).ToArray())
    End Function

    ''' <summary>Makes the row whose cell Nome holds Valor the current one, which fills the boxes.</summary>
    Private Shared Sub Escolher(Grelha As DataGridView, Nome As Object, Valor As String)
        Programa.Fazer(Sub()
                           ' First throws if no row holds Valor, so a missing row fails the test
                           ' here.
                           Dim Linha = Grelha.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(Nome).Value & "") = Valor)
                           ' The current cell is cleared first, so the row is entered anew even
                           ' when it was already current.
                           Grelha.CurrentCell = Nothing
                           ' The first visible cell is used, because a hidden cell cannot be made
                           ' current.
                           Grelha.CurrentCell = Linha.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                       End Sub)
    End Sub

    Private Shared Function Empresa() As String
        Return Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
    End Function

    Private Shared Function Contar(Tabela As String) As String
        ' The count is returned as text so it can be compared directly with LblContador. Only the
        ' company's rows are counted.
        Return CStr(Programa.Consultar("SELECT COUNT(*) FROM " & Tabela & " WHERE CODEMPRESA = @p0", Empresa()).Rows(0)(0))
    End Function

    Private Shared Function Valores(Sql As String, ParamArray Parametros() As Object) As String()
        ' Each result row gives the text of its first column only.
        Return Programa.Consultar(Sql, Parametros).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    ''' <summary>A number not used in Tabela by any company.</summary>
    Private Shared Function NumeroLivre(Tabela As String) As Integer
        Dim Numero As Integer
        Do
            ' Next's upper bound is exclusive, so numbers run from 700000 to 799999. The query has
            ' no company filter, so the number is free in every company.
            Numero = Sorte.Next(700000, 800000)
        Loop Until Programa.Consultar("SELECT 1 FROM " & Tabela & " WHERE NUMERO = @p0", Numero).Rows.Count = 0
        Return Numero
    End Function

    Private Shared Function Sufixo() As String
        ' Six hexadecimal characters, uppercased, from a new GUID. Each test's codes are unlikely
        ' to meet existing or earlier rows.
        Return Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()
    End Function

    <Fact>
    Public Sub ClientesAbertoDoPainelOutrosListaGravaEElimina()
        Dim Principal = Programa.Entrar()
        Dim Antigo = "C" & Sufixo(), Novo = "C" & Sufixo()
        Dim Clientes As CYRELIN.FrmClientes = Nothing
        Try
            ' The seeded client has ENVIAR 0, unlike the saved one checked below with ENVIAR = 1.
            Programa.Executar("INSERT INTO CLIENTES (CODIGO, CODEMPRESA, NOME, DESCONTO, ENVIAR, DESATIVO) VALUES (@p0, @p1, 'Antigo', 5, 0, 0)", Antigo, Empresa())
            Clientes = Abrir(Of CYRELIN.FrmClientes)(Principal, Function() Principal.LblClientes)
            Assert.Contains(Antigo, Coluna(Clientes.DGVClientes, "Codigo"))
            ' The counter shows the company's row count.
            Assert.Equal(Contar("CLIENTES"), Programa.Ler(Function() Clientes.LblContador.Text))

            Programa.Limpar()
            ' Add, fill and save run together in one step, as one action on the screen.
            Programa.Fazer(Sub()
                               Programa.Clicar(Clientes.PBAdicionar)
                               Clientes.TxtCodigo.Text = Novo
                               Clientes.TxtNome.Text = "Cliente Novo"
                               Clientes.TxtDesconto.Text = "10"
                               Programa.Clicar(Clientes.PBGuardar)
                           End Sub)
            Assert.Equal({"Cliente inserido com sucesso!"}, Programa.Mensagens.ToArray())
            ' The saved row must have the typed discount and ENVIAR = 1 under this company.
            Assert.Equal({"Cliente Novo"}, Valores("SELECT NOME FROM CLIENTES WHERE CODIGO = @p0 AND CODEMPRESA = @p1 AND DESCONTO = 10 AND ENVIAR = 1", Novo, Empresa()))
            Assert.Contains(Novo, Coluna(Clientes.DGVClientes, "Codigo"))

            ' The chosen customer fills the boxes; the delete removes it after asking.
            Escolher(Clientes.DGVClientes, "Codigo", Antigo)
            Assert.Equal("Antigo", Programa.Ler(Function() Clientes.TxtNome.Text))
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Clientes.PBEliminar))
            ' The only message recorded is the question, and the row is gone afterwards.
            Assert.Equal({"Deseja Eliminar o Cliente " & Antigo & " ?"}, Programa.Mensagens.ToArray())
            ' This query has no company filter, so the code is gone from every company.
            Assert.Empty(Valores("SELECT NOME FROM CLIENTES WHERE CODIGO = @p0", Antigo))
            Assert.DoesNotContain(Antigo, Coluna(Clientes.DGVClientes, "Codigo"))
        Finally
            Fechar(Principal, Clientes)
            ' Cleanup by code removes both clients, whether or not the test got as far as saving.
            Programa.Executar("DELETE FROM CLIENTES WHERE CODIGO IN (@p0, @p1)", Antigo, Novo)
        End Try
    End Sub

    <Fact>
    Public Sub ClienteComEspacoEMinusculasNoCodigoGravadoSoUmaVez()
        Dim Principal = Programa.Entrar()
        Dim Codigo = "C" & Sufixo()
        Dim Clientes As CYRELIN.FrmClientes = Nothing
        Try
            Clientes = Abrir(Of CYRELIN.FrmClientes)(Principal, Function() Principal.LblClientes)
            ' The same code typed three times as " c...": the first save inserts it, the others find and change it.
            Programa.Limpar()
            For Each Nome In {"Um", "Dois", "Tres"}
                Programa.Fazer(Sub()
                                   Programa.Clicar(Clientes.PBAdicionar)
                                   ' A leading space and lowercase letters. The query below
                                   ' matches with UPPER(LTRIM(...)), and the stored code must
                                   ' equal Codigo: trimmed and uppercase.
                                   Clientes.TxtCodigo.Text = " " & Codigo.ToLower()
                                   Clientes.TxtNome.Text = Nome
                                   Programa.Clicar(Clientes.PBGuardar)
                               End Sub)
            Next
            ' One insert followed by two changes shows the later saves found the first row, not a
            ' new one.
            Assert.Equal({"Cliente inserido com sucesso!", "Cliente Alterado com sucesso!", "Cliente Alterado com sucesso!"}, Programa.Mensagens.ToArray())
            Dim Linhas = Programa.Consultar("SELECT CODIGO, NOME FROM CLIENTES WHERE CODEMPRESA = @p0 AND UPPER(LTRIM(CODIGO)) = @p1", Empresa(), Codigo).Rows
            Assert.Equal(1, Linhas.Count)
            Assert.Equal({Codigo, "Tres"}, {CStr(Linhas(0)(0)), CStr(Linhas(0)(1))})
        Finally
            Fechar(Principal, Clientes)
            ' Cleanup uses the same normalised match, so a row stored in any form is removed.
            Programa.Executar("DELETE FROM CLIENTES WHERE UPPER(LTRIM(CODIGO)) = @p0", Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub FornecedoresAbertoDoPainelOutrosListaGravaEElimina()
        Dim Principal = Programa.Entrar()
        Dim Antigo = "F" & Sufixo(), Novo = "F" & Sufixo()
        Dim Fornecedores As CYRELIN.FrmFornecedores = Nothing
        Try
            ' Every column is given a value for the seeded supplier.
            Programa.Executar("INSERT INTO FORNECEDORES (CODIGO, CODEMPRESA, NOME, NOME2, MORADA, LOCALIDADE, CODPOSTAL, CONCELHO, OBS, TELEMOVEL, CONTRIBUINTE, TELEFONE, FAX, EMAIL, NUM_COND_PAG, COND_PAG, PRAZO, DESCONTO, SALDO, D_INI, ENVIAR) " &
                              "VALUES (@p0, @p1, 'Antigo', '', '', '', '', '', '', '', '', '', '', '', 0, '', '', 0, 0, '2020-01-01', 0)", Antigo, Empresa())
            ' Fornecedores is reached through a picture box in the panel, not a label.
            Fornecedores = Abrir(Of CYRELIN.FrmFornecedores)(Principal, Function() Principal.PBFornecedores)
            Assert.Contains(Antigo, Coluna(Fornecedores.DGVFornecedores, "Codigo"))
            Assert.Equal(Contar("FORNECEDORES"), Programa.Ler(Function() Fornecedores.LblContador.Text))

            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Botao(Fornecedores, "PBAdicionar"))
                               Fornecedores.TxtCodigo.Text = Novo
                               Fornecedores.TxtNome.Text = "Novo Lda"
                               ' "3,5" is typed with a comma, and the query below finds it stored
                               ' as 3.5.
                               Fornecedores.TxtSaldo.Text = "3,5"
                               Programa.Clicar(Botao(Fornecedores, "PBGuardar"))
                           End Sub)
            Assert.Equal({"Fornecedor inserido com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal({"Novo Lda"}, Valores("SELECT NOME FROM FORNECEDORES WHERE CODIGO = @p0 AND CODEMPRESA = @p1 AND SALDO = 3.5 AND ENVIAR = 1", Novo, Empresa()))
            Assert.Contains(Novo, Coluna(Fornecedores.DGVFornecedores, "Codigo"))

            Escolher(Fornecedores.DGVFornecedores, "Codigo", Antigo)
            Assert.Equal("Antigo", Programa.Ler(Function() Fornecedores.TxtNome.Text))
            Programa.Limpar()
            ' PBEliminar is private on this screen, so the reflection helper clicks it.
            Clicar(Fornecedores, "PBEliminar")
            Assert.Equal({"Deseja Eliminar o Fornecedor " & Antigo & " ?"}, Programa.Mensagens.ToArray())
            Assert.Empty(Valores("SELECT NOME FROM FORNECEDORES WHERE CODIGO = @p0", Antigo))
            Assert.DoesNotContain(Antigo, Coluna(Fornecedores.DGVFornecedores, "Codigo"))
        Finally
            Fechar(Principal, Fornecedores)
            Programa.Executar("DELETE FROM FORNECEDORES WHERE CODIGO IN (@p0, @p1)", Antigo, Novo)
        End Try
    End Sub

    <Fact>
    Public Sub NutrientesAbertoDoPainelOutrosListaGravaComONumeroSeguinteEElimina()
        Dim Principal = Programa.Entrar()
        Dim Antigo = NumeroLivre("NUTRIENTES")
        Dim Nutrientes As CYRELIN.FrmNutrientes = Nothing
        Dim Novo As Integer = 0
        Try
            Programa.Executar("INSERT INTO NUTRIENTES (CODEMPRESA, NUMERO, DESIGNACAO, DESIGNACAO2, MOD_A, MOD_B, ENVIAR) VALUES (@p0, @p1, 'Antigo', '', '', '', 0)", Empresa(), Antigo)
            Nutrientes = Abrir(Of CYRELIN.FrmNutrientes)(Principal, Function() Principal.LblNutrientes)
            ' Nutrients are found by column index 0.
            Assert.Contains(CStr(Antigo), Coluna(Nutrientes.DGVNutrientes, 0))
            Assert.Equal(Contar("NUTRIENTES"), Programa.Ler(Function() Nutrientes.LblContador.Text))

            ' A blank number takes the company's highest plus one.
            Novo = CInt(Programa.Consultar("SELECT MAX(NUMERO) FROM NUTRIENTES WHERE CODEMPRESA = @p0", Empresa()).Rows(0)(0)) + 1
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Botao(Nutrientes, "PBAdicionar"))
                               Nutrientes.TxtDescricao1.Text = "Energia"
                               ' The text in TxtV3 is expected in column TXT2, as the query below
                               ' checks.
                               Nutrientes.TxtV3.Text = "kcal"
                               Programa.Clicar(Botao(Nutrientes, "PBGuardar"))
                           End Sub)
            Assert.Equal({"Nutriente inserido com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal({"Energia"}, Valores("SELECT DESIGNACAO FROM NUTRIENTES WHERE NUMERO = @p0 AND CODEMPRESA = @p1 AND TXT2 = 'kcal' AND ENVIAR = 1", Novo, Empresa()))
            Assert.Contains(CStr(Novo), Coluna(Nutrientes.DGVNutrientes, 0))

            Escolher(Nutrientes.DGVNutrientes, 0, CStr(Antigo))
            Assert.Equal("Antigo", Programa.Ler(Function() Nutrientes.TxtDescricao1.Text))
            Programa.Limpar()
            Clicar(Nutrientes, "PBEliminar")
            Assert.Equal({"Deseja Eliminar o Nutriente " & Antigo & " ?"}, Programa.Mensagens.ToArray())
            Assert.Empty(Valores("SELECT DESIGNACAO FROM NUTRIENTES WHERE NUMERO = @p0", Antigo))
            Assert.DoesNotContain(CStr(Antigo), Coluna(Nutrientes.DGVNutrientes, 0))
            ' The counter follows the delete.
            Assert.Equal(Contar("NUTRIENTES"), Programa.Ler(Function() Nutrientes.LblContador.Text))
        Finally
            Fechar(Principal, Nutrientes)
            ' Novo stays 0 if the test stops before it is set. Cleanup is limited to this company.
            Programa.Executar("DELETE FROM NUTRIENTES WHERE NUMERO IN (@p0, @p1) AND CODEMPRESA = @p2", Antigo, Novo, Empresa())
        End Try
    End Sub

    <Fact>
    Public Sub IngredientesAbertoDoPainelOutrosListaGravaEElimina()
        Dim Principal = Programa.Entrar()
        Dim Antigo = NumeroLivre("INGREDIENTES"), Novo = 0
        Dim Ingredientes As CYRELIN.FrmIngredientes = Nothing
        Try
            Programa.Executar("INSERT INTO INGREDIENTES (CODEMPRESA, NUMERO, DESIGNACAO, ENVIAR) VALUES (@p0, @p1, 'Antigo', 0)", Empresa(), Antigo)
            ' Novo is drawn after Antigo is inserted, so it cannot be the same number.
            Novo = NumeroLivre("INGREDIENTES")
            Ingredientes = Abrir(Of CYRELIN.FrmIngredientes)(Principal, Function() Principal.PBIngredientes)
            Assert.Contains(CStr(Antigo), Coluna(Ingredientes.DGVIngredientes, "Numero"))
            Assert.Equal(Contar("INGREDIENTES"), Programa.Ler(Function() Ingredientes.LblContador.Text))

            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Botao(Ingredientes, "PBAdicionar"))
                               Ingredientes.TxtCodigo.Text = CStr(Novo)
                               Ingredientes.TxtDescricao.Text = "Farinha"
                               ' The text in TxtV3 is expected in column TXT3 here.
                               Ingredientes.TxtV3.Text = "trigo"
                               Programa.Clicar(Botao(Ingredientes, "PBGuardar"))
                           End Sub)
            Assert.Equal({"Ingrediente inserido com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal({"Farinha"}, Valores("SELECT DESIGNACAO FROM INGREDIENTES WHERE NUMERO = @p0 AND CODEMPRESA = @p1 AND TXT3 = 'trigo' AND ENVIAR = 1", Novo, Empresa()))
            Assert.Contains(CStr(Novo), Coluna(Ingredientes.DGVIngredientes, "Numero"))

            Escolher(Ingredientes.DGVIngredientes, "Numero", CStr(Antigo))
            Assert.Equal("Antigo", Programa.Ler(Function() Ingredientes.TxtDescricao.Text))
            Programa.Limpar()
            Clicar(Ingredientes, "PBEliminar")
            Assert.Equal({"Deseja Eliminar o Ingrediente " & Antigo & " ?"}, Programa.Mensagens.ToArray())
            Assert.Empty(Valores("SELECT DESIGNACAO FROM INGREDIENTES WHERE NUMERO = @p0", Antigo))
            Assert.DoesNotContain(CStr(Antigo), Coluna(Ingredientes.DGVIngredientes, "Numero"))
        Finally
            Fechar(Principal, Ingredientes)
            Programa.Executar("DELETE FROM INGREDIENTES WHERE NUMERO IN (@p0, @p1) AND CODEMPRESA = @p2", Antigo, Novo, Empresa())
        End Try
    End Sub

    <Fact>
    Public Sub CodigosDeBarrasAbreArtigosQueGravaOArtigoComOSeuCodigoEEliminaAmbos()
        Dim Principal = Programa.Entrar()
        ' Article codes start with "T". The barcode starts with "560", and the seeded one below
        ' with "561", so they differ.
        Dim Antigo = "T" & Sufixo(), Novo = "T" & Sufixo(), Barras = "560" & Sufixo()
        Dim Artigos As CYRELIN.FrmArtigos = Nothing
        Try
            ' PRECO1 is stored as text with a comma, as the '2,5' check below reads it.
            Programa.Executar("INSERT INTO ARTIGOS (CODIGO, CODEMPRESA, DESIGNACAO, ENVIAR, FLG_PRECO, PRECO1, N_IVA, NUM_UNIDADES, NUM_ISENCAO, NUM_BAL, NUM_ETQ) VALUES (@p0, @p1, 'Pao', 0, 0, '1,5', 0, 0, 0, 0, 0)", Antigo, Empresa())
            ' The barcode digits go in DATA. ID is derived from the article code.
            Programa.Executar("INSERT INTO CODIGOBARRAS (CODEMPRESA, CODIGOARTIGO, ID, DATA, DESCRICAO, QUANTIDADE, ENVIAR) VALUES (@p0, @p1, @p2, @p3, 'Pao un', '1', 0)", Empresa(), Antigo, "A" & Antigo, "561" & Sufixo())
            ' The Códigos de Barras entry opens the articles screen.
            Artigos = Abrir(Of CYRELIN.FrmArtigos)(Principal, Function() Principal.LblCBarras)
            Assert.Contains(Antigo, Coluna(Artigos.DGVArtigos, 0))
            Assert.Equal(Contar("ARTIGOS"), Programa.Ler(Function() Artigos.LblContador.Text))
            ' The chosen article fills the boxes and lists its barcodes.
            Escolher(Artigos.DGVArtigos, 0, Antigo)
            Assert.Equal("Pao", Programa.Ler(Function() Artigos.TxtNome.Text))
            Assert.Equal({"Pao un"}, Coluna(Artigos.DGVCBarras, "Descricao"))

            Programa.Limpar()
            ' No add button is clicked. A new code typed over the chosen article and saved is
            ' expected to insert a new article.
            Programa.Fazer(Sub()
                               Artigos.TxtCodigo.Text = Novo
                               Artigos.TxtNome.Text = "Bolo"
                               Artigos.TxtPreco1.Text = "2,5"
                               Programa.Clicar(Artigos.PBGuardar)
                           End Sub)
            Assert.Equal({"Artigo inserido com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal({"Bolo"}, Valores("SELECT DESIGNACAO FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1 AND PRECO1 = '2,5' AND ENVIAR = 1", Novo, Empresa()))

            ' A barcode added to the new article is saved under it.
            Escolher(Artigos.DGVArtigos, 0, Novo)
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Botao(Artigos, "PBAdicionarCBarras"))
                               Artigos.TxtCodBarras.Text = Barras
                               Artigos.TxtDescCodBarras.Text = "Bolo un"
                               Artigos.TxtQtdCodBarras.Text = "1"
                               Programa.Clicar(Botao(Artigos, "PBGuardarCBarras"))
                           End Sub)
            Assert.Equal({"Código de Barras inserido com sucesso!"}, Programa.Mensagens.ToArray())
            ' The barcode is found by its digits in DATA, and its article code must be Novo.
            Assert.Equal({Novo}, Valores("SELECT CODIGOARTIGO FROM CODIGOBARRAS WHERE DATA = @p0 AND CODEMPRESA = @p1 AND DESCRICAO = 'Bolo un'", Barras, Empresa()))

            ' Deleting the article takes its barcodes with it.
            Escolher(Artigos.DGVArtigos, 0, Novo)
            Programa.Limpar()
            Programa.Fazer(Sub() Programa.Clicar(Artigos.PBEliminar))
            Assert.Equal({"Deseja Eliminar o Artigo " & Novo & " ?"}, Programa.Mensagens.ToArray())
            Assert.Empty(Valores("SELECT CODIGO FROM ARTIGOS WHERE CODIGO = @p0", Novo))
            ' Novo's barcodes went with it, while Antigo's single barcode remains.
            Assert.Empty(Valores("SELECT DATA FROM CODIGOBARRAS WHERE CODIGOARTIGO = @p0", Novo))
            Assert.DoesNotContain(Novo, Coluna(Artigos.DGVArtigos, 0))
            Assert.Equal(1, Programa.Consultar("SELECT * FROM CODIGOBARRAS WHERE CODIGOARTIGO = @p0", Antigo).Rows.Count)
        Finally
            Fechar(Principal, Artigos)
            ' Barcodes are deleted before articles, by code in any company.
            Programa.Executar("DELETE FROM CODIGOBARRAS WHERE CODIGOARTIGO IN (@p0, @p1)", Antigo, Novo)
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO IN (@p0, @p1)", Antigo, Novo)
        End Try
    End Sub

    ''' <summary>
    ''' After each change to the chosen article's barcodes (save, add, delete, the send toggle of a
    ''' double-click and the "select all" / "select none" menu) the barcode grid lists that article's
    ''' barcodes only, as choosing the article does; another article's barcode stays with it.
    ''' </summary>
    <Fact>
    Public Sub CodigosDeBarrasListadosSoDoArtigoEscolhidoDepoisDeCadaAlteracao()
        Dim Principal = Programa.Entrar()
        Dim A = "T" & Sufixo(), B = "T" & Sufixo(), A1 = "563" & Sufixo(), A2 = "564" & Sufixo(), B1 = "565" & Sufixo()
        ' The ENVIAR flag of every company barcode is kept, because the double-click and menu
        ' steps below change send flags. The Finally puts them back by ID.
        Dim Envio = Programa.Consultar("SELECT ID, ENVIAR FROM CODIGOBARRAS WHERE CODEMPRESA = @p0", Empresa())
        Dim Artigos As CYRELIN.FrmArtigos = Nothing
        Try
            For Each Artigo In {A, B}
                Programa.Executar("INSERT INTO ARTIGOS (CODIGO, CODEMPRESA, DESIGNACAO, ENVIAR, FLG_PRECO, PRECO1, N_IVA, NUM_UNIDADES, NUM_ISENCAO, NUM_BAL, NUM_ETQ) VALUES (@p0, @p1, 'Pao', 0, 0, '1', 0, 0, 0, 0, 0)", Artigo, Empresa())
                Programa.Executar("INSERT INTO CODIGOBARRAS (CODEMPRESA, CODIGOARTIGO, ID, DATA, DESCRICAO, QUANTIDADE, ENVIAR) VALUES (@p0, @p1, @p2, @p3, 'Pao un', '1', 0)", Empresa(), Artigo, "I" & Artigo, If(Artigo = A, A1, B1))
            Next
            Artigos = Abrir(Of CYRELIN.FrmArtigos)(Principal, Function() Principal.LblCBarras)
            Dim Grelha = Artigos.DGVCBarras
            ' The list is sorted, so the checks do not depend on the grid's row order.
            Dim Listados = Function() Coluna(Grelha, "Data").OrderBy(Function(c) c).ToArray()
            Escolher(Artigos.DGVArtigos, 0, A)
            Assert.Equal({A1}, Listados())

            ' Choosing A1 in the barcode grid fills the barcode boxes that the save below changes.
            Escolher(Grelha, "Data", A1)
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Artigos.TxtDescCodBarras.Text = "Pao kg"
                               Programa.Clicar(Botao(Artigos, "PBGuardarCBarras"))
                           End Sub)
            Assert.Equal({"Código de Barras alterado com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal({A1}, Listados())

            ' Article A is chosen again before adding, so the new barcode goes under A.
            Escolher(Artigos.DGVArtigos, 0, A)
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Programa.Clicar(Botao(Artigos, "PBAdicionarCBarras"))
                               Artigos.TxtCodBarras.Text = A2
                               Artigos.TxtDescCodBarras.Text = "Pao 2"
                               Artigos.TxtQtdCodBarras.Text = "2"
                               Programa.Clicar(Botao(Artigos, "PBGuardarCBarras"))
                           End Sub)
            Assert.Equal({"Código de Barras inserido com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal({A1, A2}, Listados())

            Escolher(Artigos.DGVArtigos, 0, A)
            ' A2 is made current, so the delete targets it and not A1.
            Escolher(Grelha, "Data", A2)
            Programa.Limpar()
            Clicar(Artigos, "PBEliminarCBarras")
            Assert.Equal({"Deseja Eliminar o Código de Barras " & A2 & " ?"}, Programa.Mensagens.ToArray())
            Assert.Equal({A1}, Listados())

            ' A double-click turns the send flag on, and the next one off.
            For Each Enviar In {"True", "False"}
                ' The protected OnMouseDoubleClick is called by reflection: left button, two
                ' clicks, at (1,1). It acts on the current barcode A1. The first pass turns it
                ' True, the second False.
                Programa.Fazer(Sub() GetType(DataGridView).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grelha, {New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)}))
                Assert.Equal({Enviar}, Valores("SELECT ENVIAR FROM CODIGOBARRAS WHERE DATA = @p0", A1))
                Assert.Equal({A1}, Listados())
            Next
            ' After each of the two menu items, the grid still lists A1 alone.
            For Each Menu In {"ToolStripMenuItem3", "ToolStripMenuItem2"}
                Programa.Fazer(Sub() Programa.Clicar(Botao(Artigos, Menu)))
                Assert.Equal({A1}, Listados())
            Next
            ' B's barcode keeps its article throughout.
            Assert.Equal({B}, Valores("SELECT CODIGOARTIGO FROM CODIGOBARRAS WHERE DATA = @p0", B1))
        Finally
            Fechar(Principal, Artigos)
            Programa.Executar("DELETE FROM CODIGOBARRAS WHERE CODIGOARTIGO IN (@p0, @p1)", A, B)
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO IN (@p0, @p1)", A, B)
            For Each Linha As DataRow In Envio.Rows
                ' Each saved flag is written back by ID within this company.
                Programa.Executar("UPDATE CODIGOBARRAS SET ENVIAR = @p0 WHERE ID = @p1 AND CODEMPRESA = @p2", Linha(1), Linha(0), Empresa())
            Next
        End Try
    End Sub

    ''' <summary>
    ''' The same article code, barcode ID and ingredient number can exist in another company: they
    ''' are edited here (the UPDATEs once matched them in every company and failed on the primary
    ''' key), and the barcode deleted, leaving the other company's rows as they were.
    ''' </summary>
    <Fact>
    Public Sub ArtigoCodigoDeBarrasEIngredienteAlteradosSoNaEmpresaAtual()
        Dim Principal = Programa.Entrar()
        Dim Codigo = "T" & Sufixo(), Id = "I" & Sufixo(), Barras = "562" & Sufixo()
        Dim Outra As String
        Do
            ' The random company code must not exist in EMPRESAS. The rows below are inserted
            ' under it without an EMPRESAS row.
            Outra = CStr(Sorte.Next(80000, 90000))
        Loop Until Programa.Consultar("SELECT 1 FROM EMPRESAS WHERE CODEMPRESA = @p0", Outra).Rows.Count = 0
        Dim Numero = NumeroLivre("INGREDIENTES")
        Dim Ecra As Form = Nothing
        Try
            ' The same article code, barcode ID, barcode digits and ingredient number are inserted
            ' for both companies.
            For Each Dono In {Empresa(), Outra}
                Programa.Executar("INSERT INTO ARTIGOS (CODIGO, CODEMPRESA, DESIGNACAO, ENVIAR, FLG_PRECO, PRECO1, N_IVA, NUM_UNIDADES, NUM_ISENCAO, NUM_BAL, NUM_ETQ) VALUES (@p0, @p1, 'Pao', 0, 0, '1', 0, 0, 0, 0, 0)", Codigo, Dono)
                Programa.Executar("INSERT INTO CODIGOBARRAS (CODEMPRESA, CODIGOARTIGO, ID, DATA, DESCRICAO, QUANTIDADE, ENVIAR) VALUES (@p0, @p1, @p2, @p3, 'Pao un', '1', 0)", Dono, Codigo, Id, Barras)
                Programa.Executar("INSERT INTO INGREDIENTES (CODEMPRESA, NUMERO, DESIGNACAO, ENVIAR) VALUES (@p0, @p1, 'Sal', 0)", Dono, Numero)
            Next
            ' Here the barcode screen is reached through PBCBarras.
            Dim Artigos = Abrir(Of CYRELIN.FrmArtigos)(Principal, Function() Principal.PBCBarras)
            Ecra = Artigos
            Escolher(Artigos.DGVArtigos, 0, Codigo)
            Programa.Limpar()
            ' The rate box left empty is stored as 0, and the price confirmed at the terminal is kept apart from the price sent.
            Programa.Fazer(Sub()
                               Artigos.TxtNome.Text = "Pao Novo"
                               Artigos.TxtIVA.Text = ""
                               Artigos.ChkConfirmarPreco.Checked = True
                               Programa.Clicar(Artigos.PBGuardar)
                           End Sub)
            Assert.Equal({"Artigo alterado com sucesso!"}, Programa.Mensagens.ToArray())
            Dim Linha = Programa.Consultar("SELECT N_IVA, CONFIRMAR_PRECO, FLG_PRECO FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1", Codigo, Empresa()).Rows(0)
            ' An empty rate box gives "0". Confirming the price sets CONFIRMAR_PRECO, and
            ' FLG_PRECO stays at its seeded 0.
            Assert.Equal({"0", "True", "False"}, Linha.ItemArray.Select(Function(v) CStr(v)).ToArray())

            Escolher(Artigos.DGVArtigos, 0, Codigo)
            ' Choosing the article again reloads the confirm box from the database, which shows it
            ' was saved.
            Assert.True(Programa.Ler(Function() Artigos.ChkConfirmarPreco.Checked))
            Escolher(Artigos.DGVCBarras, "Data", Barras)
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Artigos.TxtDescCodBarras.Text = "Pao kg"
                               Programa.Clicar(Botao(Artigos, "PBGuardarCBarras"))
                           End Sub)
            Assert.Equal({"Código de Barras alterado com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal({"Pao Novo"}, Valores("SELECT DESIGNACAO FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1", Codigo, Empresa()))
            Assert.Equal({"Pao kg"}, Valores("SELECT DESCRICAO FROM CODIGOBARRAS WHERE ID = @p0 AND CODEMPRESA = @p1", Id, Empresa()))

            Escolher(Artigos.DGVArtigos, 0, Codigo)
            Escolher(Artigos.DGVCBarras, "Data", Barras)
            Programa.Limpar()
            Clicar(Artigos, "PBEliminarCBarras")
            Assert.Equal({"Deseja Eliminar o Código de Barras " & Barras & " ?"}, Programa.Mensagens.ToArray())
            ' The barcode is gone for this company. The other company's copy is checked further
            ' down.
            Assert.Empty(Valores("SELECT DATA FROM CODIGOBARRAS WHERE ID = @p0 AND CODEMPRESA = @p1", Id, Empresa()))
            ' Closing hides BtnOutros again, which the next Abrir requires.
            Fechar(Principal, Artigos)

            Dim Ingredientes = Abrir(Of CYRELIN.FrmIngredientes)(Principal, Function() Principal.LblIngredientes)
            ' Ecra always holds the open screen, so the Finally closes whichever one is left.
            Ecra = Ingredientes
            Escolher(Ingredientes.DGVIngredientes, "Numero", CStr(Numero))
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Ingredientes.TxtDescricao.Text = "Sal fino"
                               Programa.Clicar(Botao(Ingredientes, "PBGuardar"))
                           End Sub)
            Assert.Equal({"Ingrediente alterado com sucesso!"}, Programa.Mensagens.ToArray())
            Assert.Equal({"Sal fino"}, Valores("SELECT DESIGNACAO FROM INGREDIENTES WHERE NUMERO = @p0 AND CODEMPRESA = @p1", Numero, Empresa()))

            ' The other company keeps its article, barcode and ingredient unchanged.
            Assert.Equal({"Pao"}, Valores("SELECT DESIGNACAO FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1", Codigo, Outra))
            Assert.Equal({"Pao un"}, Valores("SELECT DESCRICAO FROM CODIGOBARRAS WHERE ID = @p0 AND CODEMPRESA = @p1 AND DATA = @p2", Id, Outra, Barras))
            Assert.Equal({"Sal"}, Valores("SELECT DESIGNACAO FROM INGREDIENTES WHERE NUMERO = @p0 AND CODEMPRESA = @p1", Numero, Outra))
        Finally
            Fechar(Principal, Ecra)
            ' These deletes have no company filter, so the other company's rows go too.
            Programa.Executar("DELETE FROM CODIGOBARRAS WHERE CODIGOARTIGO = @p0", Codigo)
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO = @p0", Codigo)
            Programa.Executar("DELETE FROM INGREDIENTES WHERE NUMERO = @p0", Numero)
        End Try
    End Sub
End Class
