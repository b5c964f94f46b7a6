Partial Public Class FrmServidores
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Translates the labels and fills the type combo (index 0 Balança, 1 POS), as FrmServidores3
    ''' does. This form has no save of its own.
    ''' </summary>
    Private Sub FrmServidores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        LblNome.Text = ClsIdioma.Traducoes("Servidores").ToUpper
        LblVoltar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Servidores")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione o servidor a editar")
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        LblServidoresEsq.Text = ClsIdioma.Traducoes("Servidores")
        LblIndic.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para criar o Servidor")
        LblTipoServidor.Text = ClsIdioma.Traducoes("Tipo Servidor")
        LblNomeServer.Text = ClsIdioma.Traducoes("Nome")
        LblIP.Text = ClsIdioma.Traducoes("IP Interno")
        LblPorta.Text = ClsIdioma.Traducoes("Porta Ligação Externa")
        LblTerminais.Text = ClsIdioma.Traducoes("Terminais")
        LblTipo.Text = ClsIdioma.Traducoes("Tipo de Terminal")
        LblNomeT.Text = ClsIdioma.Traducoes("Nome")
        LblCodigo.Text = ClsIdioma.Traducoes("Código")
        LblSemTerminais.Text = ClsIdioma.Traducoes("Não foram encontrados terminais. Deverá adicionar um Servidor.")

        CmbTipos.Items.Add(ClsIdioma.Traducoes("Balança"))
        CmbTipos.Items.Add(ClsIdioma.Traducoes("POS"))
        CmbTipos.SelectedIndex = 0
        TxtPorta.Text = "7878"

        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
    End Sub

    Private Sub FrmServidores_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ClsRoundObjetos.ArredondaObjetos(PnlEsqPrincipal)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)

        For Each row As DataGridViewRow In DGVTerminais.Rows
            row.Height = 45
        Next
    End Sub

    ''' <summary>
    ''' Removing a panel not in PnlGlobal has no effect, so hovering is harmless when no submenu is
    ''' open.
    ''' </summary>
    Private Sub Panel11_MouseHover(sender As Object, e As EventArgs) Handles Panel11.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' These five removals repeat in each hover handler; keep the lists in step.
    ''' </summary>
    Private Sub Panel9_MouseHover(sender As Object, e As EventArgs) Handles Panel9.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    Private Sub LblDaLoja_MouseHover(sender As Object, e As EventArgs) Handles LblDaLoja.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' KeyPress fires before the key reaches the box, so TxtNome.Text still holds the name as it
    ''' stood before this keystroke.
    ''' </summary>
    Private Sub TxtNome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNome.KeyPress
        ' Only a blank NomeAnte is replaced, so the first captured name stays through later
        ' keystrokes.
        If NomeAnte.Trim = "" Then
            NomeAnte = TxtNome.Text
        End If
    End Sub
End Class
