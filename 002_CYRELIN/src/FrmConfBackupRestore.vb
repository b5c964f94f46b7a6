Imports System.Data.SqlClient
Public Class FrmConfBackupRestore
    Public Idioma As String
    ''' <summary>
    ''' Handlers that loop declare their own local Count, which hides this field.
    ''' </summary>
    Public Count As Integer = 0
    Private Sub FrmConfBackupRestore_Load(sender As Object, e As EventArgs) Handles Me.Load
        FrmPrincipal.Close() 'fecha qualquer formulario principal improvisado, está oculto,mas pode ficar aberto por trás
        Idioma = My.Settings.Linguagem

        Call ClsRoundObjetos.ArredondaObjetos(PnlBarraBotoes)
        Call ClsRoundObjetos.ArredondaObjetos(PnlRestauro)
        Call ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        Call ClsRoundObjetos.ArredondaObjetos(BtnSim)
        Call ClsRoundObjetos.ArredondaObjetos(BtnCancelar2)
        Call ClsRoundObjetos.ArredondaObjetos(BtnSim2)

        'TRADUZ PAINEL MENSAGENS

        LblNome.Text = ClsIdioma.Traducoes("Configurações").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper

        LblGeral.Text = ClsIdioma.Traducoes("Perfis")
        LblConfig0.Text = ClsIdioma.Traducoes("Utilizadores")
        LblConfig1.Text = ClsIdioma.Traducoes("Preços")
        LblConfig2.Text = ClsIdioma.Traducoes("Favoritos")
        LblConfig3.Text = ClsIdioma.Traducoes("Tarefas")
        LblConfig4.Text = ClsIdioma.Traducoes("Backup e Restauro")
        LblConfig5.Text = ClsIdioma.Traducoes("Base de Dados")

        LblTexto.Text = ClsIdioma.Traducoes("Gerir backup's e definições de fábrica")
        LblIndicacao.Text = ClsIdioma.Traducoes("Faça backup's dos seus dados")
        ' The leading spaces keep the text apart from the icon drawn before it.
        BtnRepor.Text = "   " + ClsIdioma.Traducoes("Repor definições de fábrica").ToUpper
        LblUltimoBackup.Text = ClsIdioma.Traducoes("Último backup")

        LblNomeBK.Text = ClsIdioma.Traducoes("Nome").ToLower
        LblData.Text = ClsIdioma.Traducoes("Data").ToLower
        LblHora.Text = ClsIdioma.Traducoes("Hora").ToLower
        LblUser.Text = ClsIdioma.Traducoes("Utilizador").ToLower

        'LblNomeDesi,LblDataDesi,LblHoraDesi e LblUserDesi são opolado no LOAD COM OS DADOS DO ULTIMO BK FEITO.

        LblNovoBackup.Text = ClsIdioma.Traducoes("Realizar um novo backup")
        ' Same padding as BtnRepor, so the text clears the icon.
        BtnNovoBK.Text = "   " + ClsIdioma.Traducoes("Novo Backup").ToUpper

        LblRestaurar.Text = ClsIdioma.Traducoes("Restaurar backup")
        BtnRBk.Text = "   " + ClsIdioma.Traducoes("Restaurar backup").ToUpper


        ' The current tab and the title are coloured red to mark this screen as active.
        Call ClsCores.CorTextos_Vermelho(LblConfig4)
        Call ClsCores.CorTextos_Vermelho(LblNome)

        Dim BKNeme As String = ""
        Dim BKData As String = ""
        Dim BKHora As String = ""
        Dim BKUser As String = ""

        Dim CNBK As New SqlConnection()  'GET DA ULTIMA BK DA LISTA
        CNBK.ConnectionString = ClsLigacaoSql.StrQueryLig
        CNBK.Open()
        ' DataBK is stored as text in dd/MM/yyyy form, so it is converted with style 103 before
        ' sorting. Sorting the raw text would order by day first and pick the wrong backup as the
        ' latest. HoraBK can be sorted as text only because it is written as zero-padded 24-hour
        ' "HH:mmh".
        Dim strsqlrBK As String = "SELECT TOP 1 * FROM BACKUPS WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY CONVERT(DATETIME, DATABK, 103) DESC, HORABK DESC"

        Dim sqlCmdrBK As SqlCommand
        Dim rsSqlrBK As SqlDataReader

        sqlCmdrBK = New SqlCommand(strsqlrBK, CNBK)
        ' Only backups of the current company from NEmpresa() are considered, so other companies'
        ' rows never appear here.
        sqlCmdrBK.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        rsSqlrBK = sqlCmdrBK.ExecuteReader

        ' With no rows, all four labels show "NA". A row with a null column shows "NA" only for
        ' that column.
        If rsSqlrBK.HasRows = True Then
            rsSqlrBK.Read()

            If Not IsDBNull(rsSqlrBK("NomeBK")) Then
                BKNeme = rsSqlrBK("NomeBK")
            Else
                BKNeme = "NA"
            End If

            If Not IsDBNull(rsSqlrBK("DataBK")) Then
                BKData = rsSqlrBK("DataBK")
            Else
                BKData = "NA"
            End If

            If Not IsDBNull(rsSqlrBK("HoraBK")) Then
                BKHora = rsSqlrBK("HoraBK")
            Else
                BKHora = "NA"
            End If

            If Not IsDBNull(rsSqlrBK("UserBK")) Then
                BKUser = rsSqlrBK("UserBK")
            Else
                BKUser = "NA"
            End If
        Else
            BKNeme = "NA"
            BKData = "NA"
            BKHora = "NA"
            BKUser = "NA"
        End If

        ' The labels are filled from the local strings after the connection is closed, so they do
        ' not depend on the reader.
        CNBK.Close()

        LblNomeDesi.Text = BKNeme  'TXTBOXes e LABEL com info da ulrima Bk
        LblDataDesi.Text = BKData
        LblHoraDesi.Text = BKHora
        LblUserDesi.Text = BKUser


        ' The free edition keeps the prices tab disabled. Any other value turns it back on on
        ' every load.
        If My.Settings.VrsFREE = True Then
            LblConfig1.Enabled = False
        Else
            LblConfig1.Enabled = True
        End If
    End Sub
    Private Sub LblGeral_Click(sender As Object, e As EventArgs) Handles LblGeral.Click
        FrmPrincipal.Close()

        CEmpresas()

        Dim MontaChars() As String = {""}
        Dim Count As Integer = 0

        ' Names are gathered first and removed afterwards, because removing controls while
        ' enumerating PnlGlobal.Controls would break the For Each. If the panel is empty, Count
        ' stays 0 and the removal loop is skipped.
        For Each ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve MontaChars(Count)
            MontaChars(Count) = ctrl.name
            Count += 1
        Next

        If Count > 0 Then
            ' Count is reused here as the index, running over every collected name.
            For Count = LBound(MontaChars) To UBound(MontaChars)
                ' Find searches nested controls too. Only names still present are passed to
                ' RemoveByKey. Each removed control is disposed except this form, whose handler is
                ' still running.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(MontaChars(Count), True).Length > 0 Then
                    Dim Filho As Control = FrmPrincipalV2.PnlGlobal.Controls(MontaChars(Count))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(MontaChars(Count))
                    If TypeOf Filho Is Form AndAlso Filho IsNot Me Then Filho.Dispose()
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmConfPerfis)) Then
            Dim FrmFilho As New FrmConfPerfis With {.TopLevel = False, .AutoSize = True}
            FrmFilho.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
            FrmFilho.Show()
        Else
            Dim FrmFilho As New FrmConfPerfis With {.TopLevel = False, .AutoSize = True}
            FrmFilho.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
            FrmFilho.Show()
        End If
    End Sub

    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        ' Clicking the label or the back icon goes through the same handler as the picture box.
        PBCancelar_Click(PBCancelar, Nothing)

    End Sub
    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        ' The handler keeps running after Close. It docks a new organigram form and resets the
        ' main menu's look.
        Close()
        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then
            Dim FrmFilho As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            FrmFilho.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
            FrmFilho.Show()
        Else
            Dim FrmFilho As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            FrmFilho.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
            FrmFilho.Show()
        End If

        FrmPrincipalV2.PnlGlobal.Select()

        'BOTOES
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50

        ' Every side-menu button is drawn in the unselected grey with white text, so none appears
        ' active after leaving settings.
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

        'BUTOES INF
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ' The home button is drawn as the active one in red, and the config button returns to
        ' grey.
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)
        FrmPrincipalV2.PBConfig.Image = My.Resources.Config_dark
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBConfig)
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        PBCancelar_Click(PBCancelar, Nothing)
    End Sub
    Private Sub LblConfig0_Click(sender As Object, e As EventArgs) Handles LblConfig0.Click
        FrmPrincipal.Close()
        CEmpresas()

        Dim MontaChars() As String = {""}
        Dim Count As Integer = 0

        ' Same gather-then-remove sequence as in LblGeral_Click, before the users screen is docked
        ' into PnlGlobal.
        For Each ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve MontaChars(Count)
            MontaChars(Count) = ctrl.name
            Count += 1
        Next

        If Count > 0 Then
            For Count = LBound(MontaChars) To UBound(MontaChars)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(MontaChars(Count), True).Length > 0 Then
                    Dim Filho As Control = FrmPrincipalV2.PnlGlobal.Controls(MontaChars(Count))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(MontaChars(Count))
                    If TypeOf Filho Is Form AndAlso Filho IsNot Me Then Filho.Dispose()
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmUtilizadoresV2)) Then
            Dim FrmFilho As New FrmUtilizadoresV2 With {.TopLevel = False, .AutoSize = True}
            FrmFilho.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
            FrmFilho.Show()
        Else
            Dim FrmFilho As New FrmUtilizadoresV2 With {.TopLevel = False, .AutoSize = True}
            FrmFilho.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
            FrmFilho.Show()
        End If

    End Sub
    Private Sub LblConfig1_Click(sender As Object, e As EventArgs) Handles LblConfig1.Click
        FrmPrincipal.Close()
        CEmpresas()

        Dim MontaChars() As String = {""}
        Dim Count As Integer = 0

        ' Same gather-then-remove sequence as in LblGeral_Click, before the prices screen is
        ' docked into PnlGlobal.
        For Each ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve MontaChars(Count)
            MontaChars(Count) = ctrl.name
            Count += 1
        Next

        If Count > 0 Then
            For Count = LBound(MontaChars) To UBound(MontaChars)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(MontaChars(Count), True).Length > 0 Then
                    Dim Filho As Control = FrmPrincipalV2.PnlGlobal.Controls(MontaChars(Count))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(MontaChars(Count))
                    If TypeOf Filho Is Form AndAlso Filho IsNot Me Then Filho.Dispose()
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmConfigPrecos)) Then
            Dim FrmFilho As New FrmConfigPrecos With {.TopLevel = False, .AutoSize = True}
            FrmFilho.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
            FrmFilho.Show()
        Else
            Dim FrmFilho As New FrmConfigPrecos With {.TopLevel = False, .AutoSize = True}
            FrmFilho.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFilho)
            FrmFilho.Show()
        End If
    End Sub
    Private Sub LblConfig2_Click(sender As Object, e As EventArgs) Handles LblConfig2.Click
    End Sub
    Private Sub LblRepor_Click(sender As Object, e As EventArgs)

        PnlMsg.Visible = True
        lblSuperior.Text = ClsIdioma.Traducoes("Repor definições de fábrica") + "?"
        lblMsg.Text = ClsIdioma.Traducoes("Ao repor as definições de fábrica, todos os dados serão apagados") + ". "
        lblMsg.Text += ClsIdioma.Traducoes("Esta ação é IRREVERSÍVEL") + ". " + ClsIdioma.Traducoes("Pretende, mesmo assim, continuar") + "?"

        BtnCancelar.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
        BtnSim.Text = "       " + ClsIdioma.Traducoes("Confirmar").ToUpper
    End Sub
    ''' <summary>
    ''' Runs the factory reset, waits for the user to dismiss the message, then ends the whole
    ''' process with exit code 0. Nothing after Environment.Exit runs.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        'FZ OQ HÁ A FZR E DA EXIT NA APLICAÇÃO.
        Call ClsBackup.ReporFabrica()
        MsgBox(ClsIdioma.Traducoes("O CYRELIN vai ser encerrado para finalizar a operação") + "!", vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        Me.Dispose()

        Environment.Exit(0)
    End Sub
    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        PnlMsg.Visible = False
    End Sub
    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        PnlMsg.Visible = False
    End Sub
    ''' <summary>
    ''' Hovering swaps the picture for the red outline. The picture box has no MouseLeave handler:
    ''' once it is hidden, the pointer is over BtnNovoBK, whose MouseLeave brings the picture back.
    ''' </summary>
    Private Sub LblNovoBK_MouseHover(sender As Object, e As EventArgs) Handles PBNovoBackup.MouseHover
        ClsCores.CorBorder_Vermelho(RSNBkVer)
        RSNBkVer.Visible = True
        PBNovoBackup.Visible = False
    End Sub
    ''' <summary>
    ''' Same swap as for the new-backup picture, restored by BtnRBk_MouseLeave.
    ''' </summary>
    Private Sub LblRestaurarBK_MouseHover(sender As Object, e As EventArgs) Handles PBRestaurarBackup.MouseHover
        ClsCores.CorBorder_Vermelho(RSRBkVer)
        RSRBkVer.Visible = True
        PBRestaurarBackup.Visible = False
    End Sub
    ''' <summary>
    ''' Same swap, restored by BtnRepor_MouseLeave.
    ''' </summary>
    Private Sub LblRepor_MouseHover(sender As Object, e As EventArgs) Handles PBRepor.MouseHover
        ClsCores.CorBorder_Vermelho(RSRepor)
        RSRepor.Visible = True
        PBRepor.Visible = False
    End Sub

    Private Sub BtnNovoBK_Click(sender As Object, e As EventArgs) Handles BtnNovoBK.Click
        ' Confirming in this panel runs BtnSim2_Click, which records the new backup.
        PnlMsg2.Visible = True
        lblSuperior2.Text = ClsIdioma.Traducoes("Novo Backup")

        lblMsg2.Text = ClsIdioma.Traducoes("Deseja realizar uma cópia de segurança da base de dados") + "?"


        BtnCancelar2.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
        BtnSim2.Text = "       " + ClsIdioma.Traducoes("Confirmar").ToUpper
    End Sub
    Private Sub BtnRBk_Click(sender As Object, e As EventArgs) Handles BtnRBk.Click
        ' Restore runs straight away with no confirmation panel. Both panels are hidden first so a
        ' stale prompt does not stay on screen.
        PnlMsg.Visible = False  'fechar paineis de confirmação
        PnlMsg2.Visible = False

        ClsBackup.Restore()
    End Sub
    'BTNS MOUSE HOVER
    Private Sub BtnNovoBK_MouseLeave(sender As Object, e As EventArgs) Handles BtnNovoBK.MouseLeave
        RSNBkVer.Visible = False
        PBNovoBackup.Visible = True
    End Sub

    Private Sub BtnNovoBK_MouseHover(sender As Object, e As EventArgs) Handles BtnNovoBK.MouseHover
        ClsCores.CorBorder_Vermelho(RSNBkVer)
        RSNBkVer.Visible = True
        PBNovoBackup.Visible = False
    End Sub
    Private Sub BtnRBk_MouseHover(sender As Object, e As EventArgs) Handles BtnRBk.MouseHover
        ClsCores.CorBorder_Vermelho(RSRBkVer)
        RSRBkVer.Visible = True
        PBRestaurarBackup.Visible = False
    End Sub

    Private Sub BtnRBk_MouseLeave(sender As Object, e As EventArgs) Handles BtnRBk.MouseLeave
        RSRBkVer.Visible = False
        PBRestaurarBackup.Visible = True
    End Sub

    Private Sub BtnRepor_Click(sender As Object, e As EventArgs) Handles BtnRepor.Click
        ' PnlMsg2 is hidden so that only one confirmation panel shows at a time.
        PnlMsg2.Visible = False
        PnlMsg.Visible = True
        lblSuperior.Text = ClsIdioma.Traducoes("Repor definições de fábrica") + "?"
        lblMsg.Text = ClsIdioma.Traducoes("Ao repor as definições de fábrica, todos os dados serão apagados") + ". "
        lblMsg.Text += ClsIdioma.Traducoes("Esta ação é IRREVERSÍVEL") + ". " + ClsIdioma.Traducoes("Pretende, mesmo assim, continuar") + "?"

        BtnCancelar.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
        BtnSim.Text = "       " + ClsIdioma.Traducoes("Confirmar").ToUpper
    End Sub

    Private Sub BtnRepor_MouseHover(sender As Object, e As EventArgs) Handles BtnRepor.MouseHover
        ClsCores.CorBorder_Vermelho(RSRepor)
        RSRepor.Visible = True
        PBRepor.Visible = False
    End Sub

    Private Sub BtnRepor_MouseLeave(sender As Object, e As EventArgs) Handles BtnRepor.MouseLeave
        RSRepor.Visible = False
        PBRepor.Visible = True
    End Sub

    Private Sub BtnSim2_Click(sender As Object, e As EventArgs) Handles BtnSim2.Click
        PnlMsg2.Visible = False

        'DT DO DIA EM STRING PARA MONTAR NOME DO BK
        'NA BASE DE DADOS

        Dim StrCon As String
        Dim Con As New SqlConnection

        StrCon = ClsLigacaoSql.StrQueryLig
        Con = New SqlConnection(StrCon)

        ' A row is inserted only when ClsBackup.BK comes back empty after Verificar. Otherwise
        ' nothing is recorded and no message is shown.
        Call ClsBackup.Verificar()

        If ClsBackup.BK = "" Then
            'INSERIR NA TABELA

            Dim Insert As New SqlCommand("INSERT INTO BACKUPS (CodEmpresa,NomeBK,DataBK,HoraBK,UserBK) Values (@CodEmpresa,@NomeBK,@DataBK,@HoraBK,@UserBK) ", Con)

            'TBL BACKUPS
            Insert.Parameters.Add("CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
            Insert.Parameters.Add("NomeBK", SqlDbType.NVarChar).Value = ClsBackup.NomeBK 'GERAR AUTO
            ' This dd/MM/yyyy layout has to stay in step with the CONVERT style 103 in the Load
            ' query, or that conversion fails or misorders rows.
            Insert.Parameters.Add("DataBK", SqlDbType.NVarChar).Value = DateTime.Now.ToString("dd") + "/" + DateTime.Now.ToString("MM") + "/" + DateTime.Now.ToString("yyyy")
            ' "HH" is zero-padded 24-hour, so 2:05 pm becomes "14:05h" and text order matches time
            ' order within a day.
            Insert.Parameters.Add("HoraBK", SqlDbType.NVarChar).Value = DateTime.Now.ToString("HH") + ":" + DateTime.Now.ToString("mm") + "h"
            ' The user recorded is the uppercased text of the main window's welcome label.
            Insert.Parameters.Add("UserBK", SqlDbType.NVarChar).Value = FrmPrincipalV2.LblBemVindo.Text.ToUpper 'VER DO LOGIN
            Con.Open()
            ' The error handler only takes effect from here on, so a failure in Con.Open above is
            ' not caught by ErroSQL.
            On Error GoTo ErroSQL
            Insert.ExecuteNonQuery()
            Call Con.Close()
            Call Con.Dispose()
            ' Re-running Load refreshes the last-backup labels from the new row. It also repeats
            ' the translations, the corner rounding and the FrmPrincipal.Close call.
            FrmConfBackupRestore_Load(Me, Nothing)
            Exit Sub
ErroSQL:
            MsgBox(Err.Number & " " & Err.Description)
            Call Con.Dispose()

        End If

    End Sub
    Private Sub PBClose2_Click(sender As Object, e As EventArgs) Handles PBClose2.Click
        PnlMsg2.Visible = False
    End Sub
    Private Sub BtnCancelar2_Click(sender As Object, e As EventArgs) Handles BtnCancelar2.Click
        PnlMsg2.Visible = False
    End Sub
    ''' <summary>
    ''' The back button's picture, label and icon all drive the same RSCancelarVer outline, so the
    ''' whole back area reacts as one.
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

End Class
