''' <summary>
''' Confirmation dialog shown before the program shuts down. On load it reads the language setting,
''' rounds and colours its controls, and fills the labels and button texts through
''' ClsIdioma.Traducoes. BtnSim, PBEliminar and PictureBox1 hide the main form's tray icon and end
''' the whole process. BtnNao, PBClose and PictureBox2 set FrmPrincipalV2's opacity back to 1 and
''' close only this dialog.
''' </summary>
Public Class FrmFecharSoftware

    Public Idioma As String

    Private Sub FrmFecharSoftware_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        'TRADUÇÕES
        Call ClsIdioma.Traducoes("")

        'BORDAS
        Call ClsRoundForms.ArredondaForm(Me)
        Call ClsRoundObjetos.ArredondaObjetos(BtnNao)
        Call ClsRoundObjetos.ArredondaObjetos(PBNao)
        Call ClsRoundObjetos.ArredondaObjetos(PBEliminar)

        'CORES PREDEFINIDAS
        Call ClsCores.CorFundo_Vermelho(BtnNao)
        Call ClsCores.CorFundo_Branco(BtnSim)
        Call ClsCores.CorTextos_CinzaEscuro(lblMsg)
        Call ClsCores.CorTextos_Preto(lblSuperior)

        'TEXTOS
        lblSuperior.Text = ClsIdioma.Traducoes("Fechar o Software CYRELIN") & "?"
        lblMsg.Text = ClsIdioma.Traducoes("Pretende realmente fechar o software") & "?"
        ' The leading spaces push the NÃO text to the right inside the button.
        BtnNao.Text = "       " + ClsIdioma.Traducoes("Não").ToUpper
        BtnSim.Text = ClsIdioma.Traducoes("Sim").ToUpper

        Me.CenterToScreen()
        ' CenterToParent runs last, so its placement is the one that stays.
        Me.CenterToParent()

    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        FrmPrincipalV2.Opacity = 1

        Me.Close()
    End Sub

    Private Sub BtnNao_Click(sender As Object, e As EventArgs) Handles BtnNao.Click
        FrmPrincipalV2.Opacity = 1
        Me.Close()
    End Sub

    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        ' The tray icon is hidden first because Environment.Exit ends the process without the
        ' normal form closing, so the icon could otherwise stay in the notification area.
        FrmPrincipalV2.IconSystemTray.Visible = False
        MyBase.Dispose()
        Environment.Exit(0)
    End Sub

    ''' <summary>
    ''' Same exit path as BtnSim.
    ''' </summary>
    Private Sub PBEliminar_Click(sender As Object, e As EventArgs) Handles PBEliminar.Click
        FrmPrincipalV2.IconSystemTray.Visible = False
        MyBase.Dispose()
        Environment.Exit(0)
    End Sub

    Private Sub PBNao_Click(sender As Object, e As EventArgs) Handles PBNao.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same exit path as BtnSim.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        FrmPrincipalV2.IconSystemTray.Visible = False
        MyBase.Dispose()
        Environment.Exit(0)
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        FrmPrincipalV2.Opacity = 1
        Me.Close()
    End Sub
End Class
