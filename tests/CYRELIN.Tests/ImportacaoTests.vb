Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions

''' <summary>
''' The import of articles from a delimited file (FrmImportarArtigos), by hand and in automatic
''' mode, opened from the main window's menu. Each test writes its files in a folder of its own
''' and imports article codes no row uses yet into the current company.
''' </summary>
<Collection("Programa")>
Public Class ImportacaoTests

    ''' <summary>
    ''' Opens the import screen, coming from the articles screen, and previews Ficheiro split on ";":
    ''' the file as PBOpenFile's dialog leaves it (in the dialog and in LblSelectFile), then
    ''' LblCarregarFicheiro. The preview lets pending window messages run while it reads, those of
    ''' the articles screen it replaced included.
    ''' </summary>
    Private Shared Function Carregar(Ficheiro As String) As CYRELIN.FrmImportarArtigos
        Dim Principal = Programa.Entrar()
        Programa.Fazer(Sub() Programa.Clicar(Principal.BtnArtigos))
        Programa.Fazer(Sub() Programa.Clicar(Principal.BtnImportacaoArtigos))
        Dim Ecra = Programa.Aberto(Of CYRELIN.FrmImportarArtigos)()
        Programa.Fazer(Sub()
                           Ecra.OpenFileDialog1.FileName = Ficheiro
                           Ecra.LblSelectFile.Text = Ficheiro
                           Ecra.TxtSeparador.Text = ";"
                           Programa.Clicar(Ecra.LblCarregarFicheiro)
                       End Sub)
        Return Ecra
    End Function

    ''' <summary>Maps the file's columns (code; description; price; unit) and presses Importar.</summary>
    Private Shared Sub Importar(Ecra As CYRELIN.FrmImportarArtigos)
        Programa.Fazer(Sub()
                           Ecra.CmbColuna1.SelectedItem = "Código"
                           Ecra.CmbColuna2.SelectedItem = "Descrição"
                           Ecra.CmbColuna3.SelectedItem = "Preço1"
                           Ecra.CmbColuna4.SelectedItem = "Unidade"
                           Programa.Clicar(Ecra.LblImportar)
                       End Sub)
    End Sub

    Private Shared Function NovaPasta() As String
        Dim Pasta = Path.Combine(Path.GetTempPath(), "importar-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Pasta)
        Return Pasta
    End Function

    ''' <summary>Description, price (as a number, the company's decimals aside) and unit of the company's articles with code Codigo.</summary>
    Private Shared Function Artigos(Codigo As String, Empresa As String) As String()
        Return Programa.Consultar("SELECT DESIGNACAO, PRECO1, UNIDADES FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1", Codigo, Empresa).Rows.Cast(Of DataRow).Select(
            Function(r) CStr(r(0)) & ";" & Decimal.Parse(CStr(r(1)).Replace(",", "."), Globalization.CultureInfo.InvariantCulture).ToString("0.##", Globalization.CultureInfo.InvariantCulture) & ";" & CStr(r(2))).ToArray()
    End Function

    <Fact>
    Public Sub ImportaOsArtigosDoFicheiroPelasColunasEscolhidas()
        Dim Empresa = ArtigosFamiliasTests.EmpresaAtual()
        Dim A = ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO"), B = ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO")
        Dim Outra = ArtigosFamiliasTests.CodigoLivre("EMPRESAS", "CODEMPRESA")
        ' A is already an article of this company, and of another one.
        For Each Dono In {Empresa, Outra}
            Programa.Executar("INSERT INTO ARTIGOS (CodEmpresa, Codigo, Designacao, Preco1, Unidades, Enviar, Flg_Preco) VALUES (@p0, @p1, 'Antigo', '9,00', 'UN', 0, 0)", Dono, A)
        Next
        Dim Pasta = NovaPasta()
        Dim Ficheiro = Path.Combine(Pasta, "artigos.txt")
        File.WriteAllText(Ficheiro, A & ";Caneta;2,50;P" & vbLf & B & ";Lapis;1,00;U" & vbLf)
        Try
            Programa.Limpar()
            Dim Ecra = Carregar(Ficheiro)
            Assert.Equal({A, B}, Programa.Ler(Function() Ecra.DGVArtigos.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()))
            Importar(Ecra)
            Assert.Equal("Artigos importados com sucesso! (2)", Programa.UltimaMensagem())
            Assert.Equal({"Caneta;2.5;Kg"}, Artigos(A, Empresa))
            Assert.Equal({"Lapis;1;UN"}, Artigos(B, Empresa))
            ' The other company's article with the same code is left as it was.
            Assert.Equal({"Antigo;9;UN"}, Artigos(A, Outra))
        Finally
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO IN (@p0, @p1)", A, B)
            Directory.Delete(Pasta, True)
        End Try
    End Sub

    <Fact>
    Public Sub ModoAutomaticoImportaOsFicheirosDaPastaUmaSoVezERenomeiaOsParaOLD()
        Dim Empresa = ArtigosFamiliasTests.EmpresaAtual()
        Dim A = ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO"), B = ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO")
        Dim C = ArtigosFamiliasTests.CodigoLivre("ARTIGOS", "CODIGO")
        Dim Pasta = NovaPasta()
        File.WriteAllText(Path.Combine(Pasta, "artigos.txt"), A & ";Caneta;2,50;P" & vbLf)
        Dim Ecra As CYRELIN.FrmImportarArtigos = Nothing
        ' The timer's Tick, as the interval ends.
        Dim Tick = Sub() GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ecra.TimerDemo, New Object() {EventArgs.Empty})
        Dim TickDoTimer = Sub() Programa.Fazer(Tick, Nothing, 120)
        Try
            ' Automatic mode is offered once a file was imported by hand; ticked, with an interval.
            Ecra = Carregar(Path.Combine(Pasta, "artigos.txt"))
            Importar(Ecra)
            Programa.Fazer(Sub()
                               Ecra.ChkAuto.Checked = True
                               Programa.Clicar(Ecra.Lbl6)
                           End Sub)
            Assert.Equal(60000, Programa.Ler(Function() If(Ecra.TimerDemo.Enabled, Ecra.TimerDemo.Interval, 0)))
            ' C's row has no price nor unit: it takes none of B's.
            File.WriteAllText(Path.Combine(Pasta, "novos.txt"), B & ";Borracha;0,30;U" & vbLf & C & ";Regua" & vbLf)
            TickDoTimer()
            ' Every file of the folder is imported and renamed to name_yyyyMMdd_HHmmss.OLD.
            Assert.Equal({"artigos.txt", "novos.txt"}, Directory.GetFiles(Pasta).Select(Function(f) Regex.Match(Path.GetFileName(f), "^(.+)_\d{8}_\d{6}\.OLD$").Groups(1).Value).OrderBy(Function(f) f).ToArray())
            Assert.Equal({"Borracha;0.3;UN"}, Artigos(B, Empresa))
            Assert.Equal({"Regua;0;"}, Artigos(C, Empresa))
            ' Renamed, the file is not imported again.
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO = @p0", B)
            TickDoTimer()
            Assert.Empty(Artigos(B, Empresa))
            Assert.Equal(2, Directory.GetFiles(Pasta).Length)
            ' Automatic mode switched off while an import runs (the click waits for the import's first DoEvents): the
            ' send to the terminal that follows still went through, so the articles' send flags are cleared.
            TerminaisTests.Servidor()
            File.WriteAllText(Path.Combine(Pasta, "ultimos.txt"), B & ";Borracha;0,30;U" & vbLf)
            Programa.Fazer(Sub()
                               Ecra.BeginInvoke(Sub() Programa.Clicar(Ecra.PBChkVer))
                               Tick()
                           End Sub, Nothing, 120)
            Assert.False(Programa.Ler(Function() Ecra.ChkAuto.Checked))
            Assert.False(CBool(Programa.Consultar("SELECT ENVIAR FROM ARTIGOS WHERE CODIGO = @p0 AND CODEMPRESA = @p1", B, Empresa).Rows(0)(0)))
        Finally
            ' Automatic mode off again.
            If Ecra IsNot Nothing Then Programa.Fazer(Sub() If Ecra.PBChkVer.Visible Then Programa.Clicar(Ecra.PBChkVer))
            Programa.Executar("DELETE FROM ARTIGOS WHERE CODIGO IN (@p0, @p1, @p2)", A, B, C)
            Programa.Executar("DELETE FROM SERVIDORES WHERE CODEMPRESA = @p0", Empresa)
            Directory.Delete(Pasta, True)
        End Try
    End Sub
End Class
