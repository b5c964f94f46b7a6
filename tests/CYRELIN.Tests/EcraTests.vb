''' <summary>
''' The screens the main window puts in PnlGlobal (issue 16): the openers embed them with Dock = Fill
''' and AutoSize = True; each must stay inside PnlGlobal, or its right-hand buttons (GRAVAR, ENVIAR,
''' Adicionar Loja, NOVO) lie outside the window.
''' </summary>
<Collection("Programa")>
Public Class EcraTests

    ''' <summary>The screens in the panel that lie outside it, or whose controls (docked panels,
    ''' anchored buttons) do.</summary>
    Private Shared Function Fora(Painel As Panel) As String()
        Dim Area = Painel.ClientRectangle
        Return Painel.Controls.OfType(Of Form).Where(Function(f) f.Visible).
            SelectMany(Function(f) f.Controls.Cast(Of Control).Where(Function(c) c.Visible).Select(Function(c) New With {.Nome = f.Name & "." & c.Name, .Limites = New Rectangle(f.Left + c.Left, f.Top + c.Top, c.Width, c.Height)}).
                           Concat({New With {.Nome = f.Name, .Limites = f.Bounds}})).
            Where(Function(c) Not Area.Contains(c.Limites)).Select(Function(c) c.Nome & " " & c.Limites.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub EcrasAbertosDosMenusCabemNoPnlGlobal()
        Dim Principal = Programa.Entrar()
        ' The side menu, home (the org chart) and its Adicionar Loja, the gear, and Outros > Modo de Pagamento.
        Dim Entradas As New List(Of Func(Of Object)) From {
            Function() Principal.BtnArtigos, Function() Principal.BtnFamilias, Function() Principal.BtnUnidades,
            Function() Principal.BtnTaxas, Function() Principal.BtnVisualizacao, Function() Principal.BtnImportacaoArtigos,
            Function() Principal.PBHome, Function() Principal.PnlGlobal.Controls.OfType(Of CYRELIN.FrmOrganigramaV3).Last().LblAddLoja,
            Function() Principal.PBConfig, Function() Principal.BtnOutros, Function() Principal.LblModoPagamento}
        Try
            Programa.Fazer(Sub() Principal.BtnOutros.Visible = True)
            For Each Entrada In Entradas
                Programa.Limpar()
                Programa.Fazer(Sub() Programa.Clicar(Entrada()))
                Assert.True(Programa.Ler(Function() Principal.PnlGlobal.Controls.OfType(Of Form).Any(Function(f) f.Visible)))
                Assert.Empty(Programa.Ler(Function() Fora(Principal.PnlGlobal)))
            Next
        Finally
            Programa.Fazer(Sub()
                               Principal.BtnOutros.Visible = False
                               Programa.Clicar(Principal.PBHome)
                           End Sub)
        End Try
    End Sub
End Class
