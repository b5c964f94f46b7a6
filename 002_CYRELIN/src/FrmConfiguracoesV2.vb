Imports System.Data.SqlClient
''' <summary>
''' Settings hub. The tab labels choose which page is hosted in FrmPrincipalV2.PnlGlobal, and the
''' back controls return to FrmOrganigramaV3.
''' </summary>
Public Class FrmConfiguracoesV2

    ''' <summary>
    ''' This holds the language from My.Settings.Linguagem, read once at load.
    ''' </summary>
    Public Idioma As String

    ''' <summary>
    ''' Captions are set from translations at load, so the designer texts only show when a
    ''' translation returns the key unchanged.
    ''' </summary>
    Private Sub FrmConfiguracoesV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FrmPrincipal.Close()

        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        ClsIdioma.Traducoes("")

        ClsRoundObjetos.ArredondaObjetos(PnlBarraBotoes)

        LblNome.Text = ClsIdioma.Traducoes("Configurações").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblGeral.Text = ClsIdioma.Traducoes("Perfis")
        LblConfig0.Text = ClsIdioma.Traducoes("Utilizadores")
        LblConfig1.Text = ClsIdioma.Traducoes("Preços")
        LblConfig2.Text = ClsIdioma.Traducoes("Favoritos")
        LblConfig3.Text = ClsIdioma.Traducoes("Tarefas")
        LblConfig4.Text = ClsIdioma.Traducoes("Backup e Restauro")
        LblConfig5.Text = ClsIdioma.Traducoes("Base de Dados")
        ClsCores.CorFundo_Vermelho(PnlBarraBotoes)

    End Sub

    Private Sub LblGeral_MouseHover(sender As Object, e As EventArgs) Handles LblGeral.MouseHover

        ' The bar is placed at the label's left edge, just under its bottom. For example, LblGeral
        ' at (3,20) with height 20 puts the bar at (3,40), its designer position, so at load it
        ' already sits under Perfis. The bar is 88 wide, so under the 120-wide LblConfig4 it
        ' covers only part of the caption.
        PnlBarraBotoes.Location = New Point(LblGeral.Location.X, LblGeral.Location.Y + LblGeral.Height)

    End Sub

    Private Sub LblConfig0_MouseHover(sender As Object, e As EventArgs) Handles LblConfig0.MouseHover

        PnlBarraBotoes.Location = New Point(LblConfig0.Location.X, LblConfig0.Location.Y + LblConfig0.Height)

    End Sub

    Private Sub LblConfig1_MouseHover(sender As Object, e As EventArgs) Handles LblConfig1.MouseHover

        PnlBarraBotoes.Location = New Point(LblConfig1.Location.X, LblConfig1.Location.Y + LblConfig1.Height)

    End Sub

    Private Sub LblConfig2_MouseHover(sender As Object, e As EventArgs) Handles LblConfig2.MouseHover

        PnlBarraBotoes.Location = New Point(LblConfig2.Location.X, LblConfig2.Location.Y + LblConfig2.Height)

    End Sub

    Private Sub LblConfig3_MouseHover(sender As Object, e As EventArgs) Handles LblConfig3.MouseHover

        PnlBarraBotoes.Location = New Point(LblConfig3.Location.X, LblConfig3.Location.Y + LblConfig3.Height)

    End Sub

    Private Sub LblConfig4_MouseHover(sender As Object, e As EventArgs) Handles LblConfig4.MouseHover

        PnlBarraBotoes.Location = New Point(LblConfig4.Location.X, LblConfig4.Location.Y + LblConfig4.Height)

    End Sub

    Private Sub LblConfig5_MouseHover(sender As Object, e As EventArgs) Handles LblConfig5.MouseHover

        PnlBarraBotoes.Location = New Point(LblConfig5.Location.X, LblConfig5.Location.Y + LblConfig5.Height)

    End Sub

    Private Sub LblConfig2_Click(sender As Object, e As EventArgs) Handles LblConfig2.Click

    End Sub

    ''' <summary>
    ''' Each tab handler empties PnlGlobal before docking the chosen settings page to fill it.
    ''' </summary>
    Private Sub LblGeral_Click(sender As Object, e As EventArgs) Handles LblGeral.Click
        FrmPrincipal.Close()
        CEmpresas()
        Dim nomes_forms() As String = {""}
        Dim cont As Integer = 0

        For Each c In FrmPrincipalV2.PnlGlobal.Controls

            ' Names are gathered into an array first because removing children while a For Each
            ' walks PnlGlobal.Controls would change the collection mid-loop. The array grows by
            ' one slot per child. With an empty panel, cont stays 0 and the removal pass is
            ' skipped.
            ReDim Preserve nomes_forms(cont)
            nomes_forms(cont) = c.name
            cont += 1

        Next

        If cont > 0 Then
            For tt As Integer = LBound(nomes_forms) To UBound(nomes_forms)
                ' Find searches nested children too (True). RemoveByKey then removes only the
                ' first direct child with that name, which is disposed unless it is this form,
                ' whose handler is still running.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(nomes_forms(tt), True).Length > 0 Then
                    Dim removido As Control = FrmPrincipalV2.PnlGlobal.Controls(nomes_forms(tt))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(nomes_forms(tt))
                    If TypeOf removido Is Form AndAlso removido IsNot Me Then removido.Dispose()
                End If

            Next
        End If

        ' Both branches build a new instance, so every click shows a fresh page rather than
        ' reusing an open one.
        If FormIsOpen(Application.OpenForms, GetType(FrmConfPerfis)) Then
            ' TopLevel must be False, or Controls.Add rejects a form being placed inside a panel.
            Dim frm As New FrmConfPerfis With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        Else
            Dim frm As New FrmConfPerfis With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        End If

    End Sub

    Private Sub PBVoltar_Click(sender As Object, e As EventArgs) Handles PBVoltar.Click
        ' Close does not end this handler, so the steps below still run after this form closes.
        Me.Close()

        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then

            Dim frm As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()

        Else

            Dim frm As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()

        End If

        FrmPrincipalV2.PnlGlobal.Select()

        ' This resets the side menu: each section button gets its coloured icon, grey background
        ' and white text. Home is then marked active in red, and Config drops back to its dark
        ' icon on grey.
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

    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        ' The label and the small icon both use the same back path. The e argument is Nothing
        ' because the handler never reads it.
        PBVoltar_Click(PBVoltar, Nothing)
    End Sub

    Private Sub PBCancel_Click(sender As Object, e As EventArgs) Handles PBCancel.Click
        PBVoltar_Click(PBVoltar, Nothing)
    End Sub

    Private Sub LblConfig1_Click(sender As Object, e As EventArgs) Handles LblConfig1.Click
        FrmPrincipal.Close()
        CEmpresas()
        Dim nomes_forms() As String = {""}
        Dim cont As Integer = 0

        For Each c In FrmPrincipalV2.PnlGlobal.Controls

            ReDim Preserve nomes_forms(cont)
            nomes_forms(cont) = c.name
            cont += 1

        Next

        If cont > 0 Then
            For tt As Integer = LBound(nomes_forms) To UBound(nomes_forms)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(nomes_forms(tt), True).Length > 0 Then
                    Dim removido As Control = FrmPrincipalV2.PnlGlobal.Controls(nomes_forms(tt))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(nomes_forms(tt))
                    If TypeOf removido Is Form AndAlso removido IsNot Me Then removido.Dispose()
                End If

            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmConfigPrecos)) Then
            Dim frm As New FrmConfigPrecos With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        Else
            Dim frm As New FrmConfigPrecos With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        End If
    End Sub

    Private Sub LblConfig0_Click(sender As Object, e As EventArgs) Handles LblConfig0.Click
        FrmPrincipal.Close()
        CEmpresas()
        Dim nomes_forms() As String = {""}
        Dim cont As Integer = 0

        For Each c In FrmPrincipalV2.PnlGlobal.Controls

            ReDim Preserve nomes_forms(cont)
            nomes_forms(cont) = c.name
            cont += 1

        Next

        If cont > 0 Then
            For tt As Integer = LBound(nomes_forms) To UBound(nomes_forms)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(nomes_forms(tt), True).Length > 0 Then
                    Dim removido As Control = FrmPrincipalV2.PnlGlobal.Controls(nomes_forms(tt))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(nomes_forms(tt))
                    If TypeOf removido Is Form AndAlso removido IsNot Me Then removido.Dispose()
                End If

            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmUtilizadoresV2)) Then
            Dim frm As New FrmUtilizadoresV2 With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        Else
            Dim frm As New FrmUtilizadoresV2 With {.TopLevel = False, .AutoSize = True}
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        End If

    End Sub


End Class
