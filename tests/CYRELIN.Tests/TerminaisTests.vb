Imports System.IO
Imports System.Reflection
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Sending to and receiving from the shop terminals (the stand-in stubs/Terminal on 127.0.0.1:7878):
''' each job started from its own screen, through its wizard, checked in what the stand-in holds and
''' in the program's tables.
''' </summary>
<Collection("Programa")>
Public Class TerminaisTests

    ''' <summary>
    ''' Base address of the terminal the program is pointed at; Servidor registers the same host
    ''' with port 7878.
    ''' </summary>
    Private Const Terminal As String = "http://127.0.0.1:7878"

    Private Shared Function Empresa() As String
        ' The current company code is read through Programa.Ler, and every query in these tests is
        ' limited to it.
        Return Programa.Ler(Function() CYRELIN.MdlGeral.NEmpresa())
    End Function

    ''' <summary>The current company's only server: the stand-in (or, with another port, nothing).</summary>
    Friend Shared Sub Servidor(Optional Porta As Integer = 7878)
        Dim emp = Empresa()
        ' All of the company's servers are deleted first, so the inserted row is the only one the
        ' screens can pick.
        Programa.Executar("DELETE FROM SERVIDORES WHERE CODEMPRESA = @p0", emp)
        Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, TipoServidorPOS, ServidorPOS, ID) " &
                          "VALUES (0, 'Balança', '127.0.0.1', @p1, @p0, @p2, 0, '', '1')", emp, CStr(Porta), "127.0.0.1" & Porta)
    End Sub

    Private Shared Function Pedir(Metodo As String, Caminho As String, Optional Corpo As String = Nothing) As String
        Dim r = CType(WebRequest.Create(Terminal & Caminho), HttpWebRequest)
        r.Method = Metodo
        ' With no proxy, the request goes straight to the local address.
        r.Proxy = Nothing
        ' Only calls with a body (the POSTs) write one: UTF-8 JSON, with ContentLength set before
        ' the stream is written.
        If Corpo IsNot Nothing Then
            Dim b = Encoding.UTF8.GetBytes(Corpo)
            r.ContentType = "application/json; charset=utf-8"
            r.ContentLength = b.Length
            Using s = r.GetRequestStream()
                s.Write(b, 0, b.Length)
            End Using
        End If
        ' HttpWebRequest.GetResponse throws a WebException on an error status, so a failed request
        ' fails the test instead of returning text.
        Using resp = r.GetResponse(), leitor As New StreamReader(resp.GetResponseStream(), Encoding.UTF8)
            Return leitor.ReadToEnd()
        End Using
    End Function

    ''' <summary>The values of one field over everything the stand-in holds in a table.</summary>
    Private Shared Function NoTerminal(Tabela As String, Campo As String) As HashSet(Of String)
        ' The limit is far above the at most 240 rows these tests post, so one page holds the
        ' whole table.
        Dim texto = Pedir("GET", "/year/" & Tabela & "?limit=100000")
        Dim valores As New HashSet(Of String)
        ' The pattern takes the value after "Campo": with or without quotes and stops at a quote,
        ' comma or newline; "codigo": "E001", gives E001 and "numero": 3, gives 3.
        For Each m As Match In Regex.Matches(texto, """" & Campo & """: ""?([^"",\n]*)""?")
            ' Values are trimmed and kept in a set, so duplicates across rows collapse and
            ' Assert.Contains checks presence only.
            valores.Add(m.Groups(1).Value.Trim())
        Next
        Return valores
    End Function

    Private Shared Sub Abrir(Botao As Control)
        ' A timestamp is written before each click, so the output shows which screen step was
        ' slow.
        Console.WriteLine(Date.Now.ToString("HH:mm:ss") & " abrir " & Botao.Name)
        ' The click is given up to 150 seconds, since a click can run a whole send or receive
        ' before it returns.
        Programa.Fazer(Sub() Programa.Clicar(Botao), Segundos:=150)
    End Sub

    ''' <summary>Lets the program run (answering its message boxes) until it has shown Texto.</summary>
    Private Shared Sub EsperarMensagem(Texto As String, Optional Segundos As Integer = 120)
        ' The deadline is fixed once; with the default 120 seconds and a 200 ms pause per pass,
        ' there are about 600 checks.
        Dim limite = Date.Now.AddSeconds(Segundos)
        Do
            SyncLock Programa.Mensagens
                ' The search runs under a lock on the message list and returns as soon as the
                ' exact text has been shown.
                If Programa.Mensagens.Contains(Texto) Then Return
            End SyncLock
            If Date.Now > limite Then
                ' Assert.Fail throws, ending the loop, and lists every message seen, so a wrong
                ' message is visible in the failure.
                Assert.Fail("Sem a mensagem """ & Texto & """; mensagens: " & String.Join(" | ", Programa.Mensagens))
            End If
            ' Pending window messages are processed through Programa.Fazer, so work the program
            ' posts back to its forms can finish between checks.
            Programa.Fazer(Sub() Application.DoEvents())
            Threading.Thread.Sleep(200)
        Loop
    End Sub

    Private Shared Function Contar(Sql As String, ParamArray Valores() As Object) As Integer
        ' The first column of the first row is returned as an Integer; every caller passes a
        ' COUNT(*) query.
        Return CInt(Programa.Consultar(Sql, Valores).Rows(0)(0))
    End Function

    ''' <summary>A click on a grid cell: the cell becomes current, then CellClick.</summary>
    Private Shared Sub ClicarCelula(Grelha As DataGridView, Linha As DataGridViewRow, Coluna As String)
        Programa.Fazer(Sub()
                           Grelha.CurrentCell = Linha.Cells(Coluna)
                           ' OnCellClick is protected, so it is invoked through reflection with
                           ' the column's index and the row's index, after the current cell was
                           ' moved as a real click would do.
                           GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grelha, New Object() {New DataGridViewCellEventArgs(Grelha.Columns(Coluna).Index, Linha.Index)})
                       End Sub)
    End Sub

    Private Shared Function Linha(Grelha As DataGridView, Coluna As String, Valor As String) As DataGridViewRow
        ' First throws when no row has that value, so a row missing from the grid fails the test
        ' here.
        Return Programa.Ler(Function() Grelha.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(Coluna).Value) = Valor))
    End Function

    <Fact>
    Public Sub ArtigosRecebidosNovosListadosNoEcraDeArtigos()
        Dim principal = Programa.Entrar()
        ' The company's only server is set to the terminal on port 7878 before anything is
        ' received.
        Servidor()
        Dim emp = Empresa()
        ' Two codes that are free in ARTIGOS, so the received articles arrive as new rows.
        Dim codigos = {ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO"), ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO")}
        ' Both articles are posted to the terminal with family 2, price 3.10 and entry date
        ' 2024-03-15, whose stored form the check below uses.
        Pedir("POST", "/year/artigos", "[" & String.Join(",", codigos.Select(Function(c) "{""codigo"": """ & c & """, ""designacao"": ""Novo " & c & """, ""familia"": ""2"", ""preco1"": ""3.10"", ""n_iva"": ""1"", ""d_entrada"": ""2024-03-15""}")) & "]")
        Try
            Programa.Limpar()
            Abrir(principal.BtnArtigos)
            ' The articles screen's receive link opens the first wizard step, whose own receive
            ' link starts the transfer.
            Abrir(Programa.Aberto(Of CYRELIN.FrmArtigosV2)().LblReceber)
            Abrir(Programa.Aberto(Of CYRELIN.FrmReceberArtigos)().LblReceber)
            EsperarMensagem("Artigos recebidos com sucesso!")
            ' New rows: the MERGE leaves their flags NULL and keeps the entry date the terminal sent.
            Assert.Equal(2, Contar("SELECT COUNT(*) FROM ARTIGOS WHERE CODEMPRESA = @p0 AND CODIGO IN (@p1, @p2) AND FLG_PRECO IS NULL AND D_ENTRADA = '20240315'", emp, codigos(0), codigos(1)))
            ' LblConcluir on the second wizard step finishes it and returns to the articles
            ' screen.
            Abrir(Programa.Aberto(Of CYRELIN.FrmReceberArtigos2)().LblConcluir)

            ' The articles screen lists them, their flags drawn as not set.
            Dim artigos = Programa.Aberto(Of CYRELIN.FrmArtigosV2)()
            For Each c In codigos
                Dim r = Linha(artigos.DGVArtigos, "Codigo", c)
                ' For each new article, the Enviar and Flg_Preco cells are drawn as images one
                ' pixel wide, which is how the grid draws these NULL flags.
                Assert.Equal({1, 1}, Programa.Ler(Function() {CType(r.Cells("Enviar").FormattedValue, Image).Width, CType(r.Cells("Flg_Preco").FormattedValue, Image).Width}))
            Next
        Finally
            ' Only the local rows are removed; the posted articles stay on the terminal.
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO IN (@p0, @p1)", codigos(0), codigos(1))
        End Try
    End Sub

    <Fact>
    Public Sub EnviarFamiliasMarcaUmaFamilia()
        Dim principal = Programa.Entrar()
        Dim emp = Empresa()
        ' Two codes free in FAMILIAS, both inserted as edited (ENVIAR 1) and not selected.
        Dim familias = {ArtigosFamiliasTests.CodigoLivre("FAMILIAS", "CODFAMILIA"), ArtigosFamiliasTests.CodigoLivre("FAMILIAS", "CODFAMILIA")}
        For Each f In familias
            Programa.Executar("INSERT INTO FAMILIAS (CODFAMILIA, CODEMPRESA, NOMEFAMILIA, ENVIAR, FAMILIASELECT) VALUES (@p0, @p1, @p2, 1, 0)", f, emp, "Editada " & f)
        Next
        ' The lambda queries the database on each call, so every assertion sees the state after
        ' the latest click.
        Dim marcadas = Function() Programa.Consultar("SELECT CODFAMILIA FROM FAMILIAS WHERE CODEMPRESA = @p0 AND CODFAMILIA IN (@p1, @p2) AND FAMILIASELECT = 1", emp, familias(0), familias(1)).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        Try
            Programa.Limpar()
            Abrir(principal.BtnFamilias)
            Abrir(Programa.Aberto(Of CYRELIN.FrmFamiliasV3)().LblEnviar)
            Dim ecra = Programa.Aberto(Of CYRELIN.FrmEnviarFamilias)()
            ' The family's own tick marks it, and it alone; a second click unmarks it.
            ClicarCelula(ecra.DGVFamilias, Linha(ecra.DGVFamilias, "CodFamilia", familias(1)), "FAMILIASELECT")
            ' Only the clicked family is selected; the other edited family stays unmarked.
            Assert.Equal({familias(1)}, marcadas())
            ClicarCelula(ecra.DGVFamilias, Linha(ecra.DGVFamilias, "CodFamilia", familias(1)), "FAMILIASELECT")
            ' The same cell clicked again turns FAMILIASELECT back off.
            Assert.Empty(marcadas())
            ' The screen is left through LblVoltar before its families are deleted.
            Programa.Fazer(Sub() Programa.Clicar(ecra.LblVoltar))
        Finally
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA IN (@p0, @p1)", familias(0), familias(1))
        End Try
    End Sub

    <Fact>
    Public Sub MarcarUmaFamiliaGuardaOsTerminaisDasFamilias()
        Dim principal = Programa.Entrar()
        Dim emp = Empresa()
        ' The first family is shown on terminal 7 (byte 7 holds 7); the second has no list yet.
        Dim lista(127) As Byte
        lista(7) = 7
        Dim terminal7 = Convert.ToBase64String(lista), nenhum = Convert.ToBase64String(New Byte(127) {})
        Dim familias = {ArtigosFamiliasTests.CodigoLivre("FAMILIAS", "CODFAMILIA"), ArtigosFamiliasTests.CodigoLivre("FAMILIAS", "CODFAMILIA")}
        Programa.Executar("INSERT INTO FAMILIAS (CODFAMILIA, CODEMPRESA, NOMEFAMILIA, BLACKLIST, ENVIAR, FAMILIASELECT) VALUES (@p0, @p1, 'Talho', @p2, 1, 0)", familias(0), emp, terminal7)
        Programa.Executar("INSERT INTO FAMILIAS (CODFAMILIA, CODEMPRESA, NOMEFAMILIA, BLACKLIST, ENVIAR, FAMILIASELECT) VALUES (@p0, @p1, 'Peixaria', '', 1, 0)", familias(1), emp)
        ' The lambda reads BLACKLIST for both families, in the order of the families array, on
        ' each call.
        Dim listas = Function() familias.Select(Function(f) CStr(Programa.Consultar("SELECT BLACKLIST FROM FAMILIAS WHERE CODEMPRESA = @p0 AND CODFAMILIA = @p1", emp, f).Rows(0)(0))).ToArray()
        Try
            Programa.Limpar()
            Abrir(principal.BtnFamilias)
            Abrir(Programa.Aberto(Of CYRELIN.FrmFamiliasV3)().LblEnviar)
            Dim ecra = Programa.Aberto(Of CYRELIN.FrmEnviarFamilias)()
            ' Ticking either family keeps the first one's terminal; the second goes out with an empty list.
            For Each f In {familias(1), familias(0)}
                ClicarCelula(ecra.DGVFamilias, Linha(ecra.DGVFamilias, "CodFamilia", f), "FAMILIASELECT")
                ' The same pair is expected after each click, ticking the second family first and
                ' then the first one, so neither click changes the first family's list or leaves
                ' the second one as the empty text it was inserted with.
                Assert.Equal({terminal7, nenhum}, listas())
            Next
            Programa.Fazer(Sub() Programa.Clicar(ecra.LblVoltar))
        Finally
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA IN (@p0, @p1)", familias(0), familias(1))
        End Try
    End Sub

    <Fact>
    Public Sub EnviarArtigosMarcaDetalhesEPrecosDeUmArtigoEGuardaALista()
        Dim principal = Programa.Entrar()
        Dim emp = Empresa()
        ' Two families: the articles are in the second, so it is not the families list's first row.
        Dim familias = {ArtigosFamiliasTests.CodigoLivre("FAMILIAS", "CODFAMILIA"), ArtigosFamiliasTests.CodigoLivre("FAMILIAS", "CODFAMILIA")}
        ' Both articles are put into familias(1), edited, priced 1.5 and with all selection flags
        ' off.
        Dim artigos = {ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO"), ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO")}
        For Each f In familias
            Programa.Executar("INSERT INTO FAMILIAS (CODFAMILIA, CODEMPRESA, NOMEFAMILIA) VALUES (@p0, @p1, @p2)", f, emp, "Familia " & f)
        Next
        For Each a In artigos
            Programa.Executar("INSERT INTO ARTIGOS (CODIGO, CODEMPRESA, DESIGNACAO, FAMILIA, PRECO1, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR) VALUES (@p0, @p1, @p2, @p3, 1.5, 1, 0, 0, 0)",
                              a, emp, "Marcar " & familias(1) & " " & a, familias(1))
        Next
        ' The lambda gives an article's SELECTEDDET and SELECTEDPR as text, e.g. "True False";
        ' Single fails unless exactly one row matches.
        Dim marcas = Function(a As String) Programa.Consultar("SELECT SELECTEDDET, SELECTEDPR FROM ARTIGOS WHERE CODEMPRESA = @p0 AND CODIGO = @p1", emp, a).Rows.Cast(Of DataRow).Select(Function(r) CBool(r(0)) & " " & CBool(r(1))).Single()
        Try
            Programa.Limpar()
            Abrir(principal.BtnArtigos)
            Abrir(Programa.Aberto(Of CYRELIN.FrmArtigosV2)().LblEnviar)
            Dim ecra = Programa.Aberto(Of CYRELIN.FrmEnviarArtigos)()
            ' The edited articles, searched for by their names.
            Programa.Fazer(Sub() ecra.TxtProcurarArtigos.Text = "Marcar " & familias(1))
            ' The grid's codes are sorted, so the comparison does not depend on the order in which
            ' rows are shown.
            Dim lista = Function() Programa.Ler(Function() ecra.DGVArtigos.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Codigo").Value)).OrderBy(Function(c) c).ToArray())
            Dim antes = lista()
            ' The name search shows exactly the two articles made here.
            Assert.Equal(artigos.OrderBy(Function(c) c).ToArray(), antes)

            ' The first article's Details tick, then the second's Prices tick: each marks its own flag, and the list stays.
            ClicarCelula(ecra.DGVArtigos, Linha(ecra.DGVArtigos, "Codigo", artigos(0)), "SelectedDet")
            ' The Details tick sets SELECTEDDET on the first article only; the second is
            ' untouched.
            Assert.Equal({"True False", "False False"}, {marcas(artigos(0)), marcas(artigos(1))})
            ' The grid still shows the same two codes after the click.
            Assert.Equal(antes, lista())
            ClicarCelula(ecra.DGVArtigos, Linha(ecra.DGVArtigos, "Codigo", artigos(1)), "SelectedPr")
            ' The Prices tick sets SELECTEDPR on the second article, and the first keeps its
            ' Details mark.
            Assert.Equal({"True False", "False True"}, {marcas(artigos(0)), marcas(artigos(1))})
            Assert.Equal(antes, lista())
            Programa.Fazer(Sub() Programa.Clicar(ecra.LblVoltar))
        Finally
            ' Articles are deleted before the families they point to.
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO IN (@p0, @p1)", artigos(0), artigos(1))
            Programa.Executar("DELETE FROM FAMILIAS WHERE CODFAMILIA IN (@p0, @p1)", familias(0), familias(1))
        End Try
    End Sub

    <Fact>
    Public Sub SemArtigosEditadosOPrecoMarcaTodosOsArtigosDaEmpresa()
        Dim principal = Programa.Entrar()
        Dim emp = Empresa()
        ' No article of the company edited: the screen shows them all, in two families here.
        Programa.Executar("UPDATE ARTIGOS SET ENVIAR = 0, SELECTEDDET = 0, FLG_PRECO = 0, SELECTEDPR = 0 WHERE CODEMPRESA = @p0", emp)
        Dim artigos = {ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO"), ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO")}
        For Each a In artigos
            ' Each article's family is its own code, so the two articles fall in two different
            ' families.
            Programa.Executar("INSERT INTO ARTIGOS (CODIGO, CODEMPRESA, DESIGNACAO, FAMILIA, PRECO1, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR) VALUES (@p0, @p1, @p2, @p0, 1.5, 0, 0, 0, 0)",
                              a, emp, "Preco " & a)
        Next
        ' Only the two articles made here are counted, so other articles of the company don't
        ' change the expected 2.
        Dim marcados = Function() Contar("SELECT COUNT(*) FROM ARTIGOS WHERE CODEMPRESA = @p0 AND CODIGO IN (@p1, @p2) AND SELECTEDPR = 1", emp, artigos(0), artigos(1))
        Try
            Programa.Limpar()
            Abrir(principal.BtnArtigos)
            Abrir(Programa.Aberto(Of CYRELIN.FrmArtigosV2)().LblEnviar)
            Dim ecra = Programa.Aberto(Of CYRELIN.FrmEnviarArtigos)()
            ' The price tick, on opening and again after EDITADOS (which falls back to the full list), marks every article.
            For Each Editados In {False, True}
                ' SELECTEDPR is reset before each pass, so the second pass proves the tick marks
                ' both articles again.
                Programa.Executar("UPDATE ARTIGOS SET SELECTEDPR = 0 WHERE CODEMPRESA = @p0", emp)
                ' On the second pass, LblEditados is clicked first; the tick still has to mark
                ' both articles.
                If Editados Then Programa.Fazer(Sub() Programa.Clicar(ecra.LblEditados))
                ' PBChkPrGrey is the price tick that marks the articles' prices.
                Programa.Fazer(Sub() Programa.Clicar(ecra.PBChkPrGrey))
                Assert.Equal(2, marcados())
            Next
            Programa.Fazer(Sub() Programa.Clicar(ecra.LblVoltar))
        Finally
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO IN (@p0, @p1)", artigos(0), artigos(1))
        End Try
    End Sub

    <Fact>
    Public Sub EnviaArtigosDoEcraDeArtigos()
        Dim principal = Programa.Entrar()
        Servidor()
        Dim emp = Empresa()
        ' All of the company's articles are deleted, so the 230 below are the only ones sent.
        Programa.Executar("DELETE FROM ARTIGOS WHERE CODEMPRESA = @p0", emp)
        ' Codes run from E001 to E230, all marked to send with details.
        For i = 1 To 230
            Programa.Executar("INSERT INTO ARTIGOS (CODIGO, CODEMPRESA, DESIGNACAO, FAMILIA, PRECO1, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR) " &
                              "VALUES (@p0, @p1, @p2, '1', 1.25, 1, 1, 0, 0)", "E" & i.ToString("000"), emp, "Artigo enviado " & i)
        Next
        Programa.Limpar()
        Abrir(principal.BtnArtigos)
        Abrir(Programa.Aberto(Of CYRELIN.FrmArtigosV2)().LblEnviar)
        ' Next on the first step, then Send on the second, starts the transfer.
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarArtigos)().LblProximo)
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarArtigos2)().LblEnviar)
        EsperarMensagem("Artigos enviados com sucesso!")

        ' Every code is looked for in the terminal's article table.
        Dim codigos = NoTerminal("artigos", "codigo")
        For i = 1 To 230
            Assert.Contains("E" & i.ToString("000"), codigos)
        Next
        ' After a successful send, none of the company's articles keeps a send, details or price
        ' flag.
        Assert.Equal(0, Contar("SELECT COUNT(*) FROM ARTIGOS WHERE CODEMPRESA = @p0 AND (ENVIAR = 1 OR SELECTEDDET = 1 OR FLG_PRECO = 1 OR SELECTEDPR = 1)", emp))
    End Sub

    <Fact>
    Public Sub RecebeArtigosPorPaginas()
        Dim principal = Programa.Entrar()
        Servidor()
        Dim emp = Empresa()
        Dim corpo As New StringBuilder
        ' 240 articles, R001 to R240, are built as one JSON array.
        For i = 1 To 240
            If corpo.Length > 0 Then corpo.Append(",")
            corpo.Append("{""codigo"": ""R" & i.ToString("000") & """, ""designacao"": ""Recebido " & i & """, ""familia"": ""2"", ""preco1"": ""2.50"", ""n_iva"": ""1""}")
        Next
        Pedir("POST", "/year/artigos", "[" & corpo.ToString() & "]")
        ' Local R articles are deleted after posting, so all 240 have to come in from the
        ' terminal.
        Programa.Executar("DELETE FROM ARTIGOS WHERE CODEMPRESA = @p0 AND CODIGO LIKE 'R%'", emp)

        Programa.Limpar()
        Abrir(principal.BtnArtigos)
        Abrir(Programa.Aberto(Of CYRELIN.FrmArtigosV2)().LblReceber)
        Abrir(Programa.Aberto(Of CYRELIN.FrmReceberArtigos)().LblReceber)
        EsperarMensagem("Artigos recebidos com sucesso!")

        ' All 240 arrive, and a row from the middle, R137, keeps its name.
        Assert.Equal(240, Contar("SELECT COUNT(*) FROM ARTIGOS WHERE CODEMPRESA = @p0 AND CODIGO LIKE 'R%'", emp))
        Assert.Equal("Recebido 137", CStr(Programa.Consultar("SELECT DESIGNACAO FROM ARTIGOS WHERE CODEMPRESA = @p0 AND CODIGO = 'R137'", emp).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub EnviaFamiliasDoEcraDeFamilias()
        Dim principal = Programa.Entrar()
        Servidor()
        Dim emp = Empresa()
        Programa.Executar("DELETE FROM FAMILIAS WHERE CODEMPRESA = @p0", emp)
        ' Family codes run from 101 to 220, all edited with an empty BLACKLIST.
        For i = 1 To 120
            Programa.Executar("INSERT INTO FAMILIAS (CODFAMILIA, CODEMPRESA, NOMEFAMILIA, TIPO_PRODUTO, CATEGORIA, SECCAO, SECCAO2, BLACKLIST, ENVIAR, FAMILIASELECT) " &
                              "VALUES (@p0, @p1, @p2, '0', '0', '1', '0', '', 1, 0)", CStr(100 + i), emp, "Família " & i)
        Next
        ' Family 107 gets a name with double quotes and an image path with backslashes.
        Programa.Executar("UPDATE FAMILIAS SET NOMEFAMILIA = @p1, IMAGEMFAMILIA = @p2 WHERE CODEMPRESA = @p0 AND CODFAMILIA = '107'", emp, "Pão ""caseiro""", "C:\Imagens\pao.png")
        Programa.Limpar()
        Abrir(principal.BtnFamilias)
        Abrir(Programa.Aberto(Of CYRELIN.FrmFamiliasV3)().LblEnviar)
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarFamilias)().LblProximo)
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarFamilias2)().LblEnviar)
        EsperarMensagem("Familias enviadas com sucesso!")

        ' Every family code is looked for in the terminal's table.
        Dim codigos = NoTerminal("familias", "codigo")
        For i = 1 To 120
            Assert.Contains(CStr(100 + i), codigos)
        Next
        ' A name with quotes and an image path with backslashes arrive as they are.
        Dim texto = Pedir("GET", "/year/familias?limit=100000")
        ' In the terminal's listing the name appears with its inner quotes as they were, followed
        ' by a comma and a line feed.
        Assert.Contains("""descricao"": ""Pão ""caseiro""""," & vbLf, texto)
        ' The image path keeps its single backslashes.
        Assert.Contains("""img"": ""C:\Imagens\pao.png""," & vbLf, texto)
        ' After sending, no family of the company keeps ENVIAR or FAMILIASELECT.
        Assert.Equal(0, Contar("SELECT COUNT(*) FROM FAMILIAS WHERE CODEMPRESA = @p0 AND (ENVIAR = 1 OR FAMILIASELECT = 1)", emp))
    End Sub

    <Fact>
    Public Sub RecebeFamiliasPorPaginas()
        Dim principal = Programa.Entrar()
        Servidor()
        Dim emp = Empresa()
        Dim corpo As New StringBuilder
        For i = 1 To 230
            If corpo.Length > 0 Then corpo.Append(",")
            ' Codes 501 to 730, with seccao and seccao2 sent as numbers and not text.
            corpo.Append("{""codigo"": """ & (500 + i) & """, ""descricao"": ""Recebida " & i & """, ""tipo"": ""0"", ""categoria"": ""0"", ""seccao"": 1, ""seccao2"": 0}")
        Next
        Pedir("POST", "/year/familias", "[" & corpo.ToString() & "]")
        ' All local families are removed, so every row checked below came from the terminal.
        Programa.Executar("DELETE FROM FAMILIAS WHERE CODEMPRESA = @p0", emp)

        Programa.Limpar()
        Abrir(principal.BtnFamilias)
        Abrir(Programa.Aberto(Of CYRELIN.FrmFamiliasV3)().LblReceber)
        Abrir(Programa.Aberto(Of CYRELIN.FrmReceberFamilias)().LblReceber)
        EsperarMensagem("Famílias recebidas com sucesso!")

        ' CODFAMILIA is cast to INT so the comparison with 500 is numeric; codes 501 to 730 make
        ' 230 rows.
        Assert.Equal(230, Contar("SELECT COUNT(*) FROM FAMILIAS WHERE CODEMPRESA = @p0 AND CAST(CODFAMILIA AS INT) > 500", emp))
        ' The last code, 500 + 230 = 730, arrives with its name.
        Assert.Equal("Recebida 230", CStr(Programa.Consultar("SELECT NOMEFAMILIA FROM FAMILIAS WHERE CODEMPRESA = @p0 AND CODFAMILIA = '730'", emp).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub EnviaTaxasDoEcraDeTaxas()
        Dim principal = Programa.Entrar()
        Servidor()
        Dim emp = Empresa()
        ' The company's rates are cleared, so only the four below are sent.
        Programa.Executar("DELETE FROM TAXAS WHERE CODEMPRESA = @p0", emp)
        ' Rate 4 belongs to another fiscal zone than the server's.
        For i = 1 To 4
            ' Rates 1 to 4 get 23, 13, 6 and 0 percent, and the zone is "2" only for rate 4.
            Programa.Executar("INSERT INTO TAXAS (CODEMPRESA, ZONA_FISCAL, NUMERO, DESCRICAO, TAXA, ENVIAR, SELECTED) VALUES (@p0, @p4, @p1, @p2, @p3, 1, 0)",
                              emp, CStr(i), "Taxa " & i, {23D, 13D, 6D, 0D}(i - 1), If(i = 4, "2", "1"))
        Next
        Programa.Limpar()
        Abrir(principal.BtnTaxas)
        Abrir(Programa.Aberto(Of CYRELIN.FrmTaxasV2)().LblEnviar)
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarTaxas)().LblProximo)
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarTaxas2)().LblEnviar)
        EsperarMensagem("Taxas enviadas com sucesso!")

        ' Every rate's description is looked for on the terminal.
        Dim descricoes = NoTerminal("ivas", "descricao")
        For i = 1 To 4
            Assert.Contains("Taxa " & i, descricoes)
        Next
        ' Each rate goes out under its own fiscal zone.
        Dim ivas = Pedir("GET", "/year/ivas?limit=100000")
        ' Zone and number sit on consecutive lines of the listing, so these patterns tie rate 3 to
        ' zone 1 and rate 4 to zone 2.
        Assert.Matches("""zona_fiscal"": 1,\n""numero"": 3,", ivas)
        Assert.Matches("""zona_fiscal"": 2,\n""numero"": 4,", ivas)
        ' After sending, no rate keeps ENVIAR or SELECTED.
        Assert.Equal(0, Contar("SELECT COUNT(*) FROM TAXAS WHERE CODEMPRESA = @p0 AND (ENVIAR = 1 OR SELECTED = 1)", emp))
    End Sub

    <Fact>
    Public Sub RecebeTaxasDaZonaFiscalDoServidor()
        Dim principal = Programa.Entrar()
        Servidor()
        Dim emp = Empresa()
        Dim corpo As New StringBuilder
        For i = 1 To 210
            If corpo.Length > 0 Then corpo.Append(",")
            ' The 100th rate belongs to another fiscal zone.
            corpo.Append("{""zona_fiscal"": " & If(i = 100, 2, 1) & ", ""numero"": " & i & ", ""descricao"": ""Recebida " & i & """, ""taxa"": " & (i Mod 30) & ".5}")
        Next
        Pedir("POST", "/year/ivas", "[" & corpo.ToString() & "]")
        ' All local rates are removed before the two rows numbered 5 are inserted.
        Programa.Executar("DELETE FROM TAXAS WHERE CODEMPRESA = @p0", emp)
        ' Rate 5 is already here in zone 1 and in zone 2.
        Programa.Executar("INSERT INTO TAXAS (CODEMPRESA, ZONA_FISCAL, NUMERO, DESCRICAO, TAXA) VALUES (@p0, '1', '5', 'Antiga', 5), (@p0, '2', '5', 'Zona 2', 5)", emp)

        Programa.Limpar()
        Abrir(principal.BtnTaxas)
        Abrir(Programa.Aberto(Of CYRELIN.FrmTaxasV2)().LblReceber)
        Abrir(Programa.Aberto(Of CYRELIN.FrmReceberTaxas)().LblReceber)
        EsperarMensagem("Taxas recebidas com sucesso!")

        ' The zone used while receiving is "1", that of the company's server.
        Assert.Equal("1", Programa.Ler(Function() CYRELIN.ClsReceberZonaFiscal.ZFiscal))
        ' 209 is the 210 posted rates minus rate 100 of zone 2; since the local zone-1 rate 5 is
        ' replaced and not added, the count stays at 209.
        Assert.Equal(209, Contar("SELECT COUNT(*) FROM TAXAS WHERE CODEMPRESA = @p0 AND ZONA_FISCAL = '1'", emp))
        ' Number 205 exists only among the received zone-1 rates.
        Assert.Equal("Recebida 205", CStr(Programa.Consultar("SELECT DESCRICAO FROM TAXAS WHERE CODEMPRESA = @p0 AND NUMERO = '205'", emp).Rows(0)(0)))
        ' The zone-1 rate 5 now carries the received name, while the zone-2 row with the same
        ' number is left as it was.
        Assert.Equal({"Recebida 5", "Zona 2"}, Programa.Consultar("SELECT DESCRICAO FROM TAXAS WHERE CODEMPRESA = @p0 AND NUMERO = '5' ORDER BY ZONA_FISCAL", emp).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub EnviaUnidadesDoEcraDeUnidades()
        Dim principal = Programa.Entrar()
        Servidor()
        Dim emp = Empresa()
        Programa.Executar("DELETE FROM UNIDADES WHERE CODEMPRESA = @p0", emp)
        For i = 1 To 3
            ' Units 1 to 3 are Kg, UN and Lt with 3, 0 and 2 decimal places, all marked to send.
            Programa.Executar("INSERT INTO UNIDADES (CODEMPRESA, NUMERO, DESCRICAO, CASASDECIMAIS, ENVIAR, SELECTED) VALUES (@p0, @p1, @p2, @p3, 1, 0)",
                              emp, i, {"Kg", "UN", "Lt"}(i - 1), {3, 0, 2}(i - 1))
        Next
        Programa.Limpar()
        Abrir(principal.BtnUnidades)
        Abrir(Programa.Aberto(Of CYRELIN.FrmUnidadesV2)().LblEnviar)
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarUnidades)().LblProximo)
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarUnidades2)().LblEnviar)
        EsperarMensagem("Unidades enviadas com sucesso!")

        ' Every unit number is looked for on the terminal, and one description is checked as well.
        Dim numeros = NoTerminal("unidades", "numero")
        For i = 1 To 3
            Assert.Contains(CStr(i), numeros)
        Next
        Assert.Contains("Lt", NoTerminal("unidades", "descricao"))
        ' After sending, no unit keeps ENVIAR or SELECTED.
        Assert.Equal(0, Contar("SELECT COUNT(*) FROM UNIDADES WHERE CODEMPRESA = @p0 AND (ENVIAR = 1 OR SELECTED = 1)", emp))
    End Sub

    <Fact>
    Public Sub EnviaERecebeOperadores()
        Dim principal = Programa.Entrar()
        Servidor()
        Dim emp = Empresa()
        ' The company's operators are cleared, so operator 7 is the only one sent.
        Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = @p0", emp)
        Programa.Executar("INSERT INTO UTILIZADORES (CODEMPRESA, NUMERO, NOME, PASSWORD, ADMIN, ALT_PRECOS, SEM_PRECO, REM_ARTLIST, NO_PARC_TRAN, FECHA_CONTAS, ENVIAR, SELECTED) " &
                          "VALUES (@p0, 7, 'Operadora Sete', '7777', 1, 0, 1, '2', 0, 1, 1, 0)", emp)
        Programa.Limpar()
        Abrir(principal.LblOperadores)
        Abrir(Programa.Aberto(Of CYRELIN.FrmOperadoresV2)().LblEnviar)
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarOperadores)().LblProximo)
        Abrir(Programa.Aberto(Of CYRELIN.FrmEnviarOperadores2)().LblEnviar)
        EsperarMensagem("Operadores enviados com sucesso!")
        Assert.Contains("Operadora Sete", NoTerminal("operadores", "nome"))
        Assert.Contains("Nzc3Nw==", NoTerminal("operadores", "password"))
        ' After sending, the operator keeps neither ENVIAR nor SELECTED.
        Assert.Equal(0, Contar("SELECT COUNT(*) FROM UTILIZADORES WHERE CODEMPRESA = @p0 AND (ENVIAR = 1 OR SELECTED = 1)", emp))

        ' Back: 240 operators on the terminal (the one just sent among them) fill UTILIZADORES.
        Dim corpo As New StringBuilder
        ' Numbers 10 to 248 make 239 operators, which together with operator 7 already on the
        ' terminal gives the 240 of the comment above.
        For i = 10 To 248
            If corpo.Length > 0 Then corpo.Append(",")
            ' Each password is posted in Base64 of "p" plus the number; the check below expects
            ' the plain text back in UTILIZADORES.
            corpo.Append("{""numero"": """ & i & """, ""nome"": ""Operador " & i & """, ""password"": """ & Convert.ToBase64String(Encoding.ASCII.GetBytes("p" & i)) & """, ""admin"": ""0""}")
        Next
        ' Operators are posted under /site, not /year like the other tables.
        Pedir("POST", "/site/operadores", "[" & corpo.ToString() & "]")
        ' The local operators are removed, so every row checked below came from the terminal.
        Programa.Executar("DELETE FROM UTILIZADORES WHERE CODEMPRESA = @p0", emp)
        Programa.Limpar()
        ' Receiving starts straight from the operators screen, with no wizard step in between.
        Abrir(Programa.Aberto(Of CYRELIN.FrmOperadoresV2)().LblReceber)
        EsperarMensagem("Operadores recebidos com sucesso!")
        ' At least 240, since the terminal's operator table is not emptied by this test.
        Assert.True(Contar("SELECT COUNT(*) FROM UTILIZADORES WHERE CODEMPRESA = @p0", emp) >= 240)
        ' Operator 123's password arrives decoded as "p123".
        Assert.Equal("p123", CStr(Programa.Consultar("SELECT PASSWORD FROM UTILIZADORES WHERE CODEMPRESA = @p0 AND NUMERO = 123", emp).Rows(0)(0)))
        ' Operator 7, sent earlier in this test, comes back with its name.
        Assert.Equal("Operadora Sete", CStr(Programa.Consultar("SELECT NOME FROM UTILIZADORES WHERE CODEMPRESA = @p0 AND NUMERO = 7", emp).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub TerminalParadoDaAMensagemDeLigacao()
        Dim principal = Programa.Entrar()
        ' The server points at port 7879, where nothing listens, so receiving fails to connect.
        Servidor(7879)
        Programa.Limpar()
        Abrir(principal.BtnFamilias)
        Abrir(Programa.Aberto(Of CYRELIN.FrmFamiliasV3)().LblReceber)
        Abrir(Programa.Aberto(Of CYRELIN.FrmReceberFamilias)().LblReceber)
        EsperarMensagem("Não é possível estabelecer ligação com servidor remoto!")
        ' After the failure the families screen is still open.
        Assert.NotNull(Programa.Aberto(Of CYRELIN.FrmFamiliasV3)())
        ' The server is put back on port 7878; this runs only when the assertions above pass.
        Servidor()
    End Sub

    <Fact>
    Public Sub TerminaisDoServidorFicamEmBM5CAIXAIP()
        Programa.Entrar()
        Dim emp = Empresa()
        ' BM5CAIXAIP is emptied for the company, so only the rows received here are counted.
        Programa.Executar("DELETE FROM BM5CAIXAIP WHERE CODEMPRESA = @p0", emp)
        ' Recebe_pedido is called directly with the terminal's IP, port, table name and the server
        ' code "127.0.0.17878".
        Programa.Fazer(Sub() CYRELIN.ClsReceberTerminais.Recebe_pedido("127.0.0.1", 7878, "BM5CAIXAIP", "127.0.0.17878", "1"))
        ' Controlo is left empty after a successful request.
        Assert.Equal("", Programa.Ler(Function() CYRELIN.ClsReceberTerminais.Controlo))
        Dim linhas = Programa.Consultar("SELECT CASH_DESC, CASH_ID, ONOFF FROM BM5CAIXAIP WHERE CODEMPRESA = @p0 AND SERVIDOR = '127.0.0.17878' AND TIPOSERVIDOR = 1 ORDER BY CASH_ID", emp)
        ' Three cash desks arrive under that server with TipoServidor 1, Caixa 1 first in CASH_ID
        ' order.
        Assert.Equal(3, linhas.Rows.Count)
        Assert.Equal("Caixa 1", CStr(linhas.Rows(0)("CASH_DESC")))
        Programa.Fazer(Sub() CYRELIN.ClsReceberTerminais.Recebe_pedido("127.0.0.1", 7879, "BM5CAIXAIP", "127.0.0.17879", "1"))
        ' With port 7879 nothing answers, and Controlo is left non-empty.
        Assert.NotEqual("", Programa.Ler(Function() CYRELIN.ClsReceberTerminais.Controlo))
    End Sub
End Class
