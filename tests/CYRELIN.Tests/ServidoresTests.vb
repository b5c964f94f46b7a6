''' <summary>
''' The servers screen (FrmServidores3), opened from the org chart's PBServidoresAdd for the section
''' chosen there: it saves a server, lists it and fetches its cash desks from the terminal; the FREE
''' limit of one POS server; a server that does not answer. Each test works in a company of its
''' own, with a store and a section, made current through the main window's company combo.
''' </summary>
<Collection("Programa")>
Public Class ServidoresTests

    Private Shared ReadOnly Sorte As New Random()

    ''' <summary>
    ''' Makes a new company with a store and the section 1 "Talho" current, chooses that section
    ''' on the org chart and opens the servers screen with PBServidoresAdd. Returns the new
    ''' company's code; Anterior gets the code of the one that was current.
    ''' </summary>
    Private Shared Function AbrirServidores(Principal As CYRELIN.FrmPrincipalV2, ByRef Anterior As String) As String
        Dim Codigo As String
        Do
            Codigo = CStr(Sorte.Next(9000, 10000))
        Loop Until Programa.Consultar("SELECT 1 FROM EMPRESAS WHERE CODEMPRESA = @p0", Codigo).Rows.Count = 0
        Anterior = CStr(Programa.Consultar("SELECT CODEMPRESA FROM EMPRESAS WHERE EMPRESAATUAL = 1").Rows(0)(0))
        Programa.Executar("INSERT INTO EMPRESAS (CodEmpresa, NomeEmpresa, NCD, AnoAtual, TamCodArtigo, TamCodFamilia, EmpresaAtual) VALUES (@p0, @p1, '2', '2026', '5', '2', 0)", Codigo, "EMPRESA " & Codigo)
        Programa.Executar("INSERT INTO IP (Posto, CodEmpresa, NomePosto, Localizacao) VALUES (1, @p0, 'Loja', 'Porto')", Codigo)
        Programa.Executar("INSERT INTO CAIXAIP (CodEmpresa, Posto, Cash_ID, Cash_Desc) VALUES (@p0, '1', '1', 'Talho')", Codigo)
        Programa.Fazer(Sub()
                           CYRELIN.MdlGeral.CEmpresas()
                           Principal.CmbEmpresas.SelectedItem = "EMPRESA " & Codigo
                       End Sub)
        Dim Organigrama = Programa.Aberto(Of CYRELIN.FrmOrganigramaV3)()
        Programa.Fazer(Sub()
                           Organigrama.DGVDepartamentos.CurrentCell = Nothing
                           Organigrama.DGVDepartamentos.CurrentCell = Organigrama.DGVDepartamentos.Rows(0).Cells("Cash_Desc")
                           Programa.Clicar(Organigrama.PBServidoresAdd)
                       End Sub)
        Return Codigo
    End Function

    ''' <summary>Makes Anterior current again and drops the company Codigo with its rows.</summary>
    Private Shared Sub Restaurar(Principal As CYRELIN.FrmPrincipalV2, Anterior As String, Codigo As String)
        Dim NomeAnterior = CStr(Programa.Consultar("SELECT NOMEEMPRESA FROM EMPRESAS WHERE CODEMPRESA = @p0", Anterior).Rows(0)(0))
        Programa.Fazer(Sub() Principal.CmbEmpresas.SelectedItem = NomeAnterior)
        For Each Tabela In {"EMPRESAS", "IP", "CAIXAIP", "SERVIDORES", "BM5CAIXAIP"}
            Programa.Executar("DELETE FROM " & Tabela & " WHERE CODEMPRESA = @p0", Codigo)
        Next
        Programa.Fazer(Sub() CYRELIN.MdlGeral.CEmpresas())
    End Sub

    Private Shared Function Coluna(Grelha As DataGridView, Nome As String) As String()
        Return Programa.Ler(Function() Grelha.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(Nome).Value)).ToArray())
    End Function

    <Fact>
    Public Sub ServidorGravadoListadoComAsCaixasDoTerminal()
        Dim Principal = Programa.Entrar()
        Dim Anterior As String = Nothing
        Dim Codigo = AbrirServidores(Principal, Anterior)
        Try
            Dim Servidores = Programa.Aberto(Of CYRELIN.FrmServidores3)()
            Assert.Equal("Talho", Programa.Ler(Function() Servidores.LblNLoja.Text))
            Assert.Equal(0, Programa.Ler(Function() Servidores.DGVServidores.Rows.Count))
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Servidores.CmbTipos.SelectedIndex = 1
                               Servidores.TxtNome.Text = "POS " & Codigo
                               Servidores.TxtIp.Text = "127.0.0.1"
                               Programa.Clicar(Servidores.LblGravar)
                           End Sub)
            Assert.Empty(Programa.Mensagens)
            ' A POS server of the section, and the terminal's cash desks (its seed) under it.
            Assert.Equal(1, Programa.Consultar("SELECT * FROM SERVIDORES WHERE CODEMPRESA = @p0 AND NOME = @p1 AND IP = '127.0.0.1' AND SERVIDORPOS = '127.0.0.1' AND PORTA = '7878' AND CODIGO = '127.0.0.17878' AND TIPOSERVIDOR = 1 AND TIPOSERVIDORPOS = 1 AND ID = '1'",
                                               Codigo, "POS " & Codigo).Rows.Count)
            Dim Caixas = {"Caixa 1", "Caixa 2", "Balança Talho"}
            Assert.Equal(Caixas, Programa.Consultar("SELECT CASH_DESC FROM BM5CAIXAIP WHERE CODEMPRESA = @p0 AND SERVIDOR = '127.0.0.17878' AND TIPOSERVIDOR = 1 ORDER BY CASH_ID", Codigo).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())

            ' The screen opens again with the server listed and chosen, and its cash desks shown.
            Servidores = Programa.Aberto(Of CYRELIN.FrmServidores3)()
            Assert.Equal({"POS " & Codigo}, Coluna(Servidores.DGVServidores, "Nome"))
            Assert.Equal("POS " & Codigo, Programa.Ler(Function() Servidores.TxtNome.Text))
            Assert.Equal(Caixas, Coluna(Servidores.DGVTerminais, "Cash_Desc"))
        Finally
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub

    <Fact>
    Public Sub SegundoServidorPOSRecusadoEServidorSemLigacaoNaoFicaGravado()
        Dim Principal = Programa.Entrar()
        Dim Anterior As String = Nothing
        Dim Codigo = AbrirServidores(Principal, Anterior)
        Try
            Programa.Executar("INSERT INTO SERVIDORES (TipoServidor, Nome, IP, Porta, CodEmpresa, Codigo, TipoServidorPOS, ServidorPOS, ID) VALUES (1, 'POS1', '127.0.0.1', '7878', @p0, '127.0.0.17878', 1, '127.0.0.1', '1')", Codigo)
            Dim Servidores = Programa.Aberto(Of CYRELIN.FrmServidores3)()
            Programa.Limpar()
            Programa.Fazer(Sub()
                               Servidores.CmbTipos.SelectedIndex = 1
                               Servidores.TxtNome.Text = "POS2"
                               Servidores.TxtIp.Text = "127.0.0.1"
                               Programa.Clicar(Servidores.LblGravar)
                           End Sub)
            Assert.Equal("A versão FREE só permite 1 Servidor POS!", Programa.UltimaMensagem())
            Assert.Equal({"POS1"}, Programa.Consultar("SELECT NOME FROM SERVIDORES WHERE CODEMPRESA = @p0", Codigo).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())

            ' Nothing answers on 127.0.0.2: the screen asks whether to keep the server, and No drops it.
            Programa.Limpar()
            Programa.Respostas.Enqueue(DialogResult.No)
            Programa.Fazer(Sub()
                               Servidores.CmbTipos.SelectedIndex = 0
                               Servidores.TxtNome.Text = "BAL"
                               Servidores.TxtIp.Text = "127.0.0.2"
                               Programa.Clicar(Servidores.LblGravar)
                           End Sub)
            Assert.Equal({"Não foi possível estabelecer ligação com o servidor!" & vbNewLine & "Pretende gravar os dados?"}, Programa.Mensagens.ToArray())
            Assert.Equal({"POS1"}, Programa.Consultar("SELECT NOME FROM SERVIDORES WHERE CODEMPRESA = @p0", Codigo).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
        Finally
            Restaurar(Principal, Anterior, Codigo)
        End Try
    End Sub
End Class
