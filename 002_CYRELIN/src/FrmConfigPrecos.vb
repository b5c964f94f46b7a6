Public Class FrmConfigPrecos

    Public Idioma As String
    Public Count As Integer = 0
    ''' <summary>
    ''' True after a tracked option change that has not been saved yet. Voltar uses it to decide
    ''' whether to ask before discarding.
    ''' </summary>
    Private VControlo As Boolean = False

    Private Sub FrmConfigPrecos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FrmPrincipal.Close()

        ' Read once at load from My.Settings.Linguagem.
        Idioma = My.Settings.Linguagem

        'Tradução
        LblNome.Text = ClsIdioma.Traducoes("Configurações").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblGeral.Text = ClsIdioma.Traducoes("Perfis")
        LblConfig0.Text = ClsIdioma.Traducoes("Utilizadores")
        LblConfig1.Text = ClsIdioma.Traducoes("Preços")
        LblConfig2.Text = ClsIdioma.Traducoes("Favoritos")
        LblConfig3.Text = ClsIdioma.Traducoes("Tarefas")
        LblConfig4.Text = ClsIdioma.Traducoes("Backup e Restauro")
        LblConfig5.Text = ClsIdioma.Traducoes("Base de Dados")

        ' The current section and the screen title are shown in red to mark where the user is.
        ClsCores.CorTextos_Vermelho(LblConfig1)
        ClsCores.CorTextos_Vermelho(LblNome)

        LblTexto.Text = ClsIdioma.Traducoes("Selecionar preços e margens visíveis")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione as opções que pretende que estejam visíveis")
        LblPVisiveis.Text = ClsIdioma.Traducoes("Preços Visíveis")
        LblMargens.Text = ClsIdioma.Traducoes("Margens Visíveis")

        ' Preço 1 has no check box and no setting. It is only a label, with a grey tick that has
        ' no click handler. The leading spaces on these texts push them clear of the 13 px tick
        ' that sits at the same left edge.
        LblPreco1.Text = "  " + ClsIdioma.Traducoes("Preço") + "1"
        ChkPreco2.Text = "  " + ClsIdioma.Traducoes("Preço") + "2"
        ChkPreco3.Text = "  " + ClsIdioma.Traducoes("Preço") + "3"
        ChkPreco4.Text = "  " + ClsIdioma.Traducoes("Preço") + "4"
        ChkPrecoCusto.Text = ClsIdioma.Traducoes("Preço de Custo")
        ChkMargemVenda.Text = ClsIdioma.Traducoes("Margem sobre a Venda")
        ChkMargemCompra.Text = ClsIdioma.Traducoes("Margem sobre a Compra")
        LblSempreVisivel.Text = "(" + ClsIdioma.Traducoes("sempre visível") + ")"
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        ClsCores.CorTextos_Preto(LblGravar)


        ' In the free edition the Preços section label is disabled. In every other edition it is
        ' enabled.
        If My.Settings.VrsFREE = True Then
            LblConfig1.Enabled = False
        Else
            LblConfig1.Enabled = True
        End If


        'Caso tenha a opção já marcada deixamos marcada.
        If My.Settings.Preco2 = True Then
            ' Setting Checked here raises CheckedChanged, which shows the matching tick picture.
            ' Saving reads those pictures, so this step is what carries a stored True through to
            ' the next save. Settings that are False are left alone, because the designer starts
            ' every box unchecked.
            ChkPreco2.Checked = True
        End If

        If My.Settings.Preco3 = True Then
            ChkPreco3.Checked = True
        End If

        If My.Settings.Preco4 = True Then
            ChkPreco4.Checked = True
        End If

        If My.Settings.PrecoCusto = True Then
            ChkPrecoCusto.Checked = True
        End If

        If My.Settings.MargemVenda = True Then
            ChkMargemVenda.Checked = True
        End If

        If My.Settings.MargemCompra = True Then
            ChkMargemCompra.Checked = True
        End If

        ' Restoring the stored options above is not a change made by the user.
        VControlo = False


    End Sub

    ''' <summary>
    ''' If there are unsaved changes, this asks before discarding them, and answering No leaves the
    ''' form open. Otherwise it closes this form, loads the organigram screen into PnlGlobal, and
    ''' restores the main menu to its home state.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        If VControlo = True Then

            Dim result As Integer = MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") & "?", MsgBoxStyle.Information + vbYesNo, ClsIdioma.Traducoes("INFORMAÇÃO"))
            If (result = vbNo) Then
                Exit Sub
            End If
        End If

        Me.Close()
        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) = True Then
            Dim MyForm As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            MyForm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyForm)
            MyForm.Show()
        Else
            Dim MyForm As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            MyForm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyForm)
            MyForm.Show()
        End If
        FrmPrincipalV2.PnlGlobal.Select()
        ' The side menu buttons get their normal icons, grey background and white text back, and
        ' Home is shown as the selected item.
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50

        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)

        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnLojas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUtilizadores)

        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)

        FrmPrincipalV2.PBConfig.Image = My.Resources.Config_dark
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBConfig)

    End Sub

    ''' <summary>
    ''' Forwards to LblCancelar_Click, so clicking the icon or the background behaves exactly like
    ''' clicking the text, including the discard prompt.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    ''' <summary>
    ''' Every navigation handler repeats the same steps: load companies, empty PnlGlobal, then dock
    ''' the chosen settings form into it.
    ''' </summary>
    Private Sub LblGeral_Click(sender As Object, e As EventArgs) Handles LblGeral.Click

        FrmPrincipal.Close()

        ' Carregar Empresas
        CEmpresas()

        ' Limpar o panel
        Dim Controles = New String() {""}
        ' Names are collected first and removed in a second pass, because removing from
        ' PnlGlobal.Controls while the For Each walks it would change the collection under the
        ' loop. With an empty panel the count stays 0 and nothing is removed, so the initial empty
        ' name is never looked up.
        Dim nControles = 0
        For Each Control In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Controles(nControles)
            Controles(nControles) = Control.name
            nControles += 1
        Next
        If nControles > 0 Then
            For i As Integer = LBound(Controles) To UBound(Controles)
                ' Find searches child controls too, but RemoveByKey only removes a direct child of
                ' PnlGlobal whose name matches. Only the first match is removed for each name.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Controles(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Controles(i))
                End If
            Next
        End If


        ' Both branches create a new instance and dock it into PnlGlobal. This happens whether or
        ' not a form of this type is already open.
        If FormIsOpen(Application.OpenForms, GetType(FrmConfPerfis)) = True Then
            Dim MyForm As New FrmConfPerfis With {.TopLevel = False, .AutoSize = True}
            MyForm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyForm)
            MyForm.Show()
        Else
            Dim MyForm As New FrmConfPerfis With {.TopLevel = False, .AutoSize = True}
            MyForm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyForm)
            MyForm.Show()
        End If
    End Sub

    Private Sub LblConfig0_Click(sender As Object, e As EventArgs) Handles LblConfig0.Click
        FrmPrincipal.Close()

        ' Carregar Empresas
        CEmpresas()

        ' Limpar o panel
        Dim Controles = New String() {""}
        Dim nControles = 0
        For Each Control In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Controles(nControles)
            Controles(nControles) = Control.name
            nControles += 1
        Next
        If nControles > 0 Then
            For i As Integer = LBound(Controles) To UBound(Controles)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Controles(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Controles(i))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmUtilizadoresV2)) = True Then
            Dim MyForm As New FrmUtilizadoresV2 With {.TopLevel = False, .AutoSize = True}
            MyForm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyForm)
            MyForm.Show()
        Else
            Dim MyForm As New FrmUtilizadoresV2 With {.TopLevel = False, .AutoSize = True}
            MyForm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyForm)
            MyForm.Show()
        End If
    End Sub

    Private Sub LblConfig4_Click(sender As Object, e As EventArgs) Handles LblConfig4.Click
        FrmPrincipal.Close()

        ' Carregar Empresas
        CEmpresas()

        ' Limpar o panel
        Dim Controles = New String() {""}
        Dim nControles = 0
        For Each Control In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Controles(nControles)
            Controles(nControles) = Control.name
            nControles += 1
        Next
        If nControles > 0 Then
            For i As Integer = LBound(Controles) To UBound(Controles)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Controles(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Controles(i))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmConfBackupRestore)) = True Then
            Dim MyForm As New FrmConfBackupRestore With {.TopLevel = False, .AutoSize = True}
            MyForm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyForm)
            MyForm.Show()
        Else
            Dim MyForm As New FrmConfBackupRestore With {.TopLevel = False, .AutoSize = True}
            MyForm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(MyForm)
            MyForm.Show()
        End If
    End Sub

    ''' <summary>
    ''' The saved values are read from the tick pictures' visibility, not from the check boxes. This
    ''' only works while every CheckedChanged handler keeps its picture's Visible equal to Checked.
    ''' Each setting is written and saved on its own, so one failed Save leaves the earlier ones
    ''' already stored.
    ''' </summary>
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click
        If PBChkVer2.Visible = True Then
            My.Settings.Preco2 = True
            My.Settings.Save()
        Else
            My.Settings.Preco2 = False
            My.Settings.Save()
        End If
        If PBChkVer3.Visible = True Then
            My.Settings.Preco3 = True
            My.Settings.Save()
        Else
            My.Settings.Preco3 = False
            My.Settings.Save()
        End If
        If PBChkVer4.Visible = True Then
            My.Settings.Preco4 = True
            My.Settings.Save()
        Else
            My.Settings.Preco4 = False
            My.Settings.Save()
        End If
        If PBChkVerPCusto.Visible = True Then
            My.Settings.PrecoCusto = True
            My.Settings.Save()
        Else
            My.Settings.PrecoCusto = False
            My.Settings.Save()
        End If
        If PBChkVerMargemVenda.Visible = True Then
            My.Settings.MargemVenda = True
            My.Settings.Save()
        Else
            My.Settings.MargemVenda = False
            My.Settings.Save()
        End If
        If PBChkVerMargemCompra.Visible = True Then
            My.Settings.MargemCompra = True
            My.Settings.Save()
        Else
            My.Settings.MargemCompra = False
            My.Settings.Save()
        End If

        ' Cleared after saving, so Voltar no longer asks for confirmation.
        VControlo = False

        ' Moves focus back to the form itself before the message box is shown.
        Me.Select()


        MsgBox(ClsIdioma.Traducoes("Dados alterados com sucesso") & "!", vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))

    End Sub

    ''' <summary>
    ''' Each option handler marks the form as changed, which decides whether Voltar
    ''' asks before discarding. It also runs when Load restores a stored True, and Load clears the mark afterwards.
    ''' </summary>
    Private Sub ChkPreco2_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPreco2.CheckedChanged
        If ChkPreco2.Checked = True Then
            PBChkVer2.Visible = True
        Else
            PBChkVer2.Visible = False
        End If
        VControlo = True
    End Sub

    Private Sub ChkPreco3_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPreco3.CheckedChanged
        If ChkPreco3.Checked = True Then
            PBChkVer3.Visible = True
        Else
            PBChkVer3.Visible = False
        End If
        VControlo = True
    End Sub

    Private Sub ChkPreco4_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPreco4.CheckedChanged
        If ChkPreco4.Checked = True Then
            PBChkVer4.Visible = True
        Else
            PBChkVer4.Visible = False
        End If
        VControlo = True
    End Sub

    Private Sub ChkPrecoCusto_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPrecoCusto.CheckedChanged
        If ChkPrecoCusto.Checked = True Then
            PBChkVerPCusto.Visible = True
        Else
            PBChkVerPCusto.Visible = False
        End If
        VControlo = True
    End Sub

    Private Sub ChkMargemVenda_CheckedChanged(sender As Object, e As EventArgs) Handles ChkMargemVenda.CheckedChanged
        If ChkMargemVenda.Checked = True Then
            PBChkVerMargemVenda.Visible = True
        Else
            PBChkVerMargemVenda.Visible = False
        End If
        VControlo = True
    End Sub

    Private Sub ChkMargemCompra_CheckedChanged(sender As Object, e As EventArgs) Handles ChkMargemCompra.CheckedChanged
        If ChkMargemCompra.Checked = True Then
            PBChkVerMargemCompra.Visible = True
        Else
            PBChkVerMargemCompra.Visible = False
        End If
        VControlo = True

    End Sub

    ''' <summary>
    ''' The tick picture is drawn over the check box, so a click on it lands here instead of on the
    ''' box. Clearing Checked raises CheckedChanged, which hides the picture again and shows the
    ''' box.
    ''' </summary>
    Private Sub PBChkVer2_Click(sender As Object, e As EventArgs) Handles PBChkVer2.Click
        ChkPreco2.Checked = False
    End Sub

    Private Sub PBChkVer3_Click(sender As Object, e As EventArgs) Handles PBChkVer3.Click
        ChkPreco3.Checked = False
    End Sub

    Private Sub PBChkVer4_Click(sender As Object, e As EventArgs) Handles PBChkVer4.Click
        ChkPreco4.Checked = False
    End Sub

    Private Sub PBChkVerPCusto_Click(sender As Object, e As EventArgs) Handles PBChkVerPCusto.Click
        ChkPrecoCusto.Checked = False
    End Sub

    Private Sub PBChkVerMargemVenda_Click(sender As Object, e As EventArgs) Handles PBChkVerMargemVenda.Click
        ChkMargemVenda.Checked = False
    End Sub

    Private Sub PBChkVerMargemCompra_Click(sender As Object, e As EventArgs) Handles PBChkVerMargemCompra.Click
        ChkMargemCompra.Checked = False
    End Sub

    ''' <summary>
    ''' Hovering swaps the button background for a red rounded border, and MouseLeave swaps them
    ''' back. The icon, the text and the background each have their own pair of handlers, so all
    ''' three give the same highlight.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs) Handles LblCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs) Handles LblCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblGravar_MouseHover(sender As Object, e As EventArgs) Handles LblGravar.MouseHover
        ClsCores.CorBorder_Vermelho(RSGuardarVer)
        RSGuardarVer.Visible = True
        PBGravar.Visible = False
    End Sub

    Private Sub PBGrava_MouseHover(sender As Object, e As EventArgs) Handles PBGrava.MouseHover
        ClsCores.CorBorder_Vermelho(RSGuardarVer)
        RSGuardarVer.Visible = True
        PBGravar.Visible = False
    End Sub

    Private Sub PBGravar_MouseHover(sender As Object, e As EventArgs) Handles PBGravar.MouseHover
        ClsCores.CorBorder_Vermelho(RSGuardarVer)
        RSGuardarVer.Visible = True
        PBGravar.Visible = False
    End Sub

    Private Sub PBGravar_MouseLeave(sender As Object, e As EventArgs) Handles PBGravar.MouseLeave
        RSGuardarVer.Visible = False
        PBGravar.Visible = True
    End Sub

    Private Sub LblGravar_MouseLeave(sender As Object, e As EventArgs) Handles LblGravar.MouseLeave
        RSGuardarVer.Visible = False
        PBGravar.Visible = True
    End Sub

    Private Sub PBGrava_MouseLeave(sender As Object, e As EventArgs) Handles PBGrava.MouseLeave
        RSGuardarVer.Visible = False
        PBGravar.Visible = True
    End Sub
End Class
