''' <summary>
''' The screens the main window puts in PnlGlobal: the openers embed them with Dock = Fill
''' and AutoSize = True; each must stay inside PnlGlobal, or its right-hand buttons (GRAVAR, ENVIAR,
''' Adicionar Loja, NOVO) lie outside the window; and their labels must show their text.
''' </summary>
<Collection("Programa")>
Public Class EcraTests

    ''' <summary>The visible controls of the screens in the panel that are laid out to their container's
    ''' right edge (docked or anchored right) and end past it: the screen past PnlGlobal, a docked panel
    ''' past the screen, a button past its panel. A separator drawn from left of its container overflows
    ''' by design.</summary>
    Private Shared Function Fora(Painel As Panel) As String()
        Dim Lista As New List(Of String)
        Dim Ver As Action(Of Control) = Sub(c)
                                            If Not c.Visible Then Return
                                            Dim Area = c.Parent.ClientRectangle
                                            If (c.Dock <> DockStyle.None OrElse (c.Anchor And AnchorStyles.Right) <> 0) AndAlso c.Left >= 0 AndAlso (c.Right > Area.Width OrElse c.Bottom > Area.Height) Then
                                                Lista.Add(c.Parent.Name & "." & c.Name & " " & c.Bounds.ToString() & " em " & Area.Size.ToString())
                                            End If
                                            For Each Filho As Control In c.Controls
                                                Ver(Filho)
                                            Next
                                        End Sub
        For Each Ecra In Painel.Controls.OfType(Of Form)()
            Ver(Ecra)
        Next
        Return Lista.ToArray()
    End Function

    ''' <summary>The visible labels of the main window and its screens whose text Mono draws nothing of:
    ''' its Label draws with LineLimit, and libgdiplus then drops a first line taller than the label, where
    ''' Windows draws it clipped (a title in Segoe UI 14.25 bold is 22 px high). MeasureString with LineLimit
    ''' in the label's client area fills no line for those. A run of dashes in a 10-px label is a separator
    ''' no font's line fits.</summary>
    Private Shared Function EtiquetasEmBranco(Janela As Control) As String()
        Dim Lista As New List(Of String)
        Dim Formato As New StringFormat(StringFormatFlags.LineLimit)
        Using g = Janela.CreateGraphics()
            Dim Ver As Action(Of Control) = Sub(c)
                                                If Not c.Visible Then Return
                                                Dim Etiqueta = TryCast(c, Label)
                                                If Etiqueta IsNot Nothing AndAlso Etiqueta.Text.Trim(" "c, "-"c) <> "" Then
                                                    Dim Caracteres, Linhas As Integer
                                                    g.MeasureString(Etiqueta.Text, Etiqueta.Font, New SizeF(Etiqueta.ClientSize.Width - Etiqueta.Padding.Horizontal, Etiqueta.ClientSize.Height - Etiqueta.Padding.Vertical), Formato, Caracteres, Linhas)
                                                    If Linhas = 0 Then Lista.Add(c.Parent.Name & "." & c.Name & " """ & Etiqueta.Text & """ " & Etiqueta.Font.Name & " " & Etiqueta.Font.Size & " em " & Etiqueta.ClientSize.ToString())
                                                End If
                                                For Each Filho As Control In c.Controls
                                                    Ver(Filho)
                                                Next
                                            End Sub
            Ver(Janela)
        End Using
        Return Lista.ToArray()
    End Function

    <Fact>
    Public Sub EcrasAbertosDosMenusCabemNoPnlGlobal()
        Dim Principal = Programa.Entrar()
        ' The side menu, home (the org chart), its Adicionar Loja and there NOVO (which shows GRAVAR),
        ' the gear, and Outros > Modo de Pagamento.
        Dim Entradas As New List(Of Func(Of Object)) From {
            Function() Principal.BtnArtigos, Function() Principal.BtnFamilias, Function() Principal.BtnUnidades,
            Function() Principal.BtnTaxas, Function() Principal.BtnVisualizacao, Function() Principal.BtnImportacaoArtigos,
            Function() Principal.PBHome, Function() Principal.PnlGlobal.Controls.OfType(Of CYRELIN.FrmOrganigramaV3).Last().LblAddLoja,
            Function() Principal.PnlGlobal.Controls.OfType(Of CYRELIN.FrmLojasV2).Single().LblNovo,
            Function() Principal.PBConfig, Function() Principal.BtnOutros, Function() Principal.LblModoPagamento}
        Try
            Programa.Fazer(Sub() Principal.BtnOutros.Visible = True)
            For Each Entrada In Entradas
                Programa.Limpar()
                Programa.Fazer(Sub() Programa.Clicar(Entrada()))
                Assert.True(Programa.Ler(Function() Principal.PnlGlobal.Controls.OfType(Of Form).Any(Function(f) f.Visible)))
                Assert.Empty(Programa.Ler(Function() Fora(Principal.PnlGlobal)))
                Assert.Empty(Programa.Ler(Function() EtiquetasEmBranco(Principal)))
            Next
        Finally
            Programa.Fazer(Sub()
                               Principal.BtnOutros.Visible = False
                               Programa.Clicar(Principal.PBHome)
                           End Sub)
        End Try
    End Sub

    ''' <summary>The pointer resting on a control: its OnMouseHover (on the UI thread).</summary>
    Private Shared Sub Apontar(Alvo As Control)
        GetType(Control).GetMethod("OnMouseHover", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Alvo, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub MenuRecolhidoMostraOSubmenuDoBotaoApontado()
        Dim Principal = Programa.Entrar()
        ' The submenu panels PnlGlobal shows once the pointer rests on Botao.
        Dim Submenus = Function(Botao As Control) Programa.Ler(Function()
                                                                  Apontar(Botao)
                                                                  Return Principal.PnlGlobal.Controls.OfType(Of Panel)().Where(Function(p) p.Visible).Select(Function(p) p.Name).ToArray()
                                                              End Function)
        Try
            Programa.Fazer(Sub()
                               Principal.BtnOutros.Visible = True
                               Programa.Clicar(Principal.PBHome)
                               Programa.Clicar(Principal.PBLogoTexto)
                           End Sub)
            Assert.Equal(60, Programa.Ler(Function() Principal.PnlEsquerdo.Width))
            ' With the menu collapsed, the button pointed at shows its own submenu, Outros included.
            Assert.Equal({"PnlOutrosV2"}, Submenus(Principal.BtnOutros))
            Assert.Equal({"PnlFamiliasV2"}, Submenus(Principal.BtnFamilias))
            ' The org chart's Adicionar Loja, pressed while a submenu is shown, leaves it usable.
            Programa.Fazer(Sub()
                               Apontar(Principal.BtnFamilias)
                               Programa.Clicar(Principal.PnlGlobal.Controls.OfType(Of CYRELIN.FrmOrganigramaV3).Last().LblAddLoja)
                           End Sub)
            Assert.Equal({"PnlFamiliasV2"}, Submenus(Principal.BtnFamilias))
        Finally
            Programa.Fazer(Sub()
                               Programa.Clicar(Principal.PBMax)
                               Principal.BtnOutros.Visible = False
                               Programa.Clicar(Principal.PBHome)
                           End Sub)
        End Try
    End Sub
End Class
