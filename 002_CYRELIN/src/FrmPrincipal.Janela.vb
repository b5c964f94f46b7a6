Imports System.Drawing.Drawing2D
Imports System.Runtime.CompilerServices
Imports System.Security.Cryptography

Partial Public Class FrmPrincipal


    ''' <summary>
    ''' Panel2 is the hover marker of the article submenu and follows the hovered button. Panel11,
    ''' Panel10 and Panel12 do the same for families, others and stocks.
    ''' </summary>
    Private Sub BtnArtigosOp_MouseHover(sender As Object, e As EventArgs) Handles BtnArtigosOp.MouseHover
        Panel2.Height = BtnArtigosOp.Height
        Panel2.Top = BtnArtigosOp.Top
    End Sub

    Private Sub BtnPCMC_MouseHover(sender As Object, e As EventArgs) Handles BtnPCMC.MouseHover
        Panel2.Height = BtnPCMC.Height
        Panel2.Top = BtnPCMC.Top

    End Sub

    Private Sub BtnTeclas_MouseHover(sender As Object, e As EventArgs) Handles BtnTeclas.MouseHover
        Panel2.Height = BtnTeclas.Height
        Panel2.Top = BtnTeclas.Top

    End Sub

    Private Sub BtnPreco_MouseHover(sender As Object, e As EventArgs) Handles BtnPreco.MouseHover
        Panel2.Height = BtnPreco.Height
        Panel2.Top = BtnPreco.Top

    End Sub

    Private Sub BtnFamiliasOp_MouseHover(sender As Object, e As EventArgs) Handles BtnFamiliasOp.MouseHover
        Panel11.Height = BtnFamiliasOp.Height
        Panel11.Top = BtnFamiliasOp.Top

    End Sub

    Private Sub BtnFamTeclas_MouseHover(sender As Object, e As EventArgs) Handles BtnFamTeclas.MouseHover
        Panel11.Height = BtnFamTeclas.Height
        Panel11.Top = BtnFamTeclas.Top

    End Sub

    Private Sub BtnFamAtalhoArt_MouseHover(sender As Object, e As EventArgs) Handles BtnFamAtalhoArt.MouseHover
        Panel11.Height = BtnFamAtalhoArt.Height
        Panel11.Top = BtnFamAtalhoArt.Top

    End Sub

    Private Sub BtnPrecoDetalhe_MouseHover(sender As Object, e As EventArgs) Handles BtnPrecoDetalhe.MouseHover
        Panel2.Height = BtnPrecoDetalhe.Height
        Panel2.Top = BtnPrecoDetalhe.Top
    End Sub

    Private Sub BtnPCMV_MouseHover(sender As Object, e As EventArgs) Handles BtnPCMV.MouseHover
        Panel2.Height = BtnPCMV.Height
        Panel2.Top = BtnPCMV.Top
    End Sub

    'Voltar a desenhar elementos esquerda 

    Private Sub PnlEsquerdo_MouseHover(sender As Object, e As EventArgs) Handles PnlEsquerdo.MouseHover
        ' Leaving the menus hides only the article submenu buttons and marker. The other submenus
        ' disappear because their panels are removed from PnlGlobal.
        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False
        Panel2.Visible = False
        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub PnlStatus_MouseHover(sender As Object, e As EventArgs) Handles PnlStatus.MouseHover
        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False
        Panel2.Visible = False
        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub PnlGlobal_MouseHover(sender As Object, e As EventArgs) Handles PnlGlobal.MouseHover
        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False
        Panel2.Visible = False
        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub PnlSuperiorOp_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorOp.MouseHover
        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False
        Panel2.Visible = False
        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover
        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False
        Panel2.Visible = False
        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    Private Sub BtnArtigos_MouseHover(sender As Object, e As EventArgs) Handles BtnArtigos.MouseHover

        PnlArtigos.Visible = True

        ' Removing a panel that is not in PnlGlobal does nothing. Removing all four and adding
        ' back one keeps exactly one submenu attached, and BringToFront puts it above the other
        ' children.
        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)

        BtnPreco.Visible = True
        BtnPCMC.Visible = True
        BtnPCMV.Visible = True
        BtnTeclas.Visible = True
        BtnPrecoDetalhe.Visible = True
        BtnArtigosOp.Visible = True

        ' PnlBarraBotoes is the marker beside the active side-bar button. It takes that button's
        ' height and top.
        PnlBarraBotoes.Height = BtnArtigos.Height
        PnlBarraBotoes.Top = BtnArtigos.Top

        Panel2.Visible = True
        Panel2.Height = BtnArtigosOp.Height
        Panel2.Top = BtnArtigosOp.Top

        PnlGlobal.Controls.Add(PnlArtigos)
        PnlArtigos.BringToFront()

    End Sub


    Private Sub BtnFamilias_MouseHover(sender As Object, e As EventArgs) Handles BtnFamilias.MouseHover

        PnlFamilias.Visible = True

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)

        BtnFamiliasOp.Visible = True
        BtnFamTeclas.Visible = True
        BtnFamAtalhoArt.Visible = True

        PnlBarraBotoes.Height = BtnFamilias.Height
        PnlBarraBotoes.Top = BtnFamilias.Top

        Panel11.Visible = True
        Panel11.Height = BtnFamiliasOp.Height
        Panel11.Top = BtnFamiliasOp.Top
        PnlGlobal.Controls.Add(PnlFamilias)
        PnlFamilias.BringToFront()

    End Sub

    Private Sub BtnOutros_MouseHover(sender As Object, e As EventArgs) Handles BtnOutros.MouseHover

        PnlOutros.Visible = True

        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)

        BtnIngredientes.Visible = True
        BtnNutrientes.Visible = True
        BtnUnidades.Visible = True
        BtnVendedores.Visible = True
        BtnApagarDados.Visible = True
        BtnStocks.Visible = True

        PnlBarraBotoes.Height = BtnOutros.Height
        PnlBarraBotoes.Top = BtnOutros.Top


        Panel10.Visible = True
        Panel10.Height = BtnIngredientes.Height
        Panel10.Top = BtnIngredientes.Top
        PnlGlobal.Controls.Add(PnlOutros)
        PnlOutros.BringToFront()

    End Sub

    Private Sub FrmPrincipal_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        IconSystemTray.Visible = False
        ' Environment.Exit ends the whole process with code 0, including the hidden login form.
        ' The tray icon is hidden first so it does not stay in the notification area after the
        ' process is gone.
        Environment.Exit(0)

    End Sub

    Private Sub FrmPrincipal_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim tipBoxWindow As String

        ' When minimised, the form is hidden from the taskbar and only the tray icon remains. The
        ' message is a translation key passed to ClsIdioma, not the final text.
        If Me.WindowState = FormWindowState.Minimized Then
            IconSystemTray.Visible = True

            Me.Hide()
            tipBoxWindow = "O CYRELIN foi minimizado!"
            IconSystemTray.BalloonTipText = ClsIdioma.Traducoes(tipBoxWindow)
            IconSystemTray.ShowBalloonTip(500)
        End If
    End Sub

    ' Pequena barra de baixo

    Private Sub PBMinimizar_Click(sender As Object, e As EventArgs) Handles PBMinimizar.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PBFechar_Click(sender As Object, e As EventArgs) Handles PBFechar.Click
        ' Focus is moved to PnlGlobal before the modal exit dialog opens.
        PnlGlobal.Select()

        FrmMsgSair.ShowDialog()
    End Sub

    Private Sub PBMaximizar_Click(sender As Object, e As EventArgs) Handles PBMaximizar.Click
        WindowState = FormWindowState.Maximized
        PBMaximizar.Visible = False
        PBRestaurar.Visible = True
        ' The scrolling label is kept as wide as PnlGlobal after each maximise or restore.
        lblrolante.Width = PnlGlobal.Width
    End Sub

    Private Sub PBRestaurar_Click(sender As Object, e As EventArgs) Handles PBRestaurar.Click

        Me.WindowState = FormWindowState.Normal
        Me.CenterToScreen()
        Me.CenterToParent()

        PBMaximizar.Visible = True
        PBRestaurar.Visible = False
        lblrolante.Width = PnlGlobal.Width


    End Sub

    Private Sub PBMin_Click(sender As Object, e As EventArgs) Handles PBMin.Click
        ' The top-bar controls are hidden while the side bar resizes and are shown again after the
        ' loop. PBFrente is visible only during that time.
        PBFrente.Visible = True
        PBMinimizar.Visible = False
        PBFechar.Visible = False
        PBSobre.Visible = False
        PBUtilizadores.Visible = False
        LblUserName.Visible = False
        LblBemVindo.Visible = False
        PBFoto.Visible = False
        LblEmpresa.Visible = False
        LblNomeEmpresa.Visible = False
        PBEmpresas.Visible = False
        Panel7.Visible = False
        Panel8.Visible = False
        PBTerminarSessao.Visible = False
        PBConfiguracoes.Visible = False



        ' A side-bar width of 60 is the collapsed state. TimerRelogio_Tick tests the same value to
        ' decide whether the side buttons get tooltips.
        If PnlEsquerdo.Width = 60 Then

            While PnlEsquerdo.Width <> 230
                ' DoEvents lets each 40-pixel step be painted before the next one, so the panel
                ' visibly slides.
                Application.DoEvents()
                PnlEsquerdo.Width += 40
                PnlGlobal.Width += 40
                Application.DoEvents()
            End While
            ' Expanded buttons show translated text at width 201. Collapsed ones below are blank
            ' at width 40 and rely on the tooltips set by the clock timer.
            BtnFornecedores.Text = ClsIdioma.Traducoes("Fornecedores")
            BtnOutros.Text = ClsIdioma.Traducoes("Outros")
            BtnArtigos.Text = ClsIdioma.Traducoes("Artigos")
            BtnFamilias.Text = ClsIdioma.Traducoes("Famílias")
            BtnClientes.Text = ClsIdioma.Traducoes("Clientes")
            BtnIP.Text = ClsIdioma.Traducoes("IP")
            BtnMapas.Text = ClsIdioma.Traducoes("Mapas")
            BtnOperadores.Text = ClsIdioma.Traducoes("Operadores")
            BtnTiposDocumentos.Text = ClsIdioma.Traducoes("T. Documentos")
            BtnIVA.Text = ClsIdioma.Traducoes("IVA")
            BtnTarefas.Text = ClsIdioma.Traducoes("M. Pagamentos")
            BtnTarefasAll.Text = ClsIdioma.Traducoes("Tarefas")
            BtnFornecedores.Width = 201
            BtnOutros.Width = 201
            BtnArtigos.Width = 201
            BtnFamilias.Width = 201
            BtnClientes.Width = 201
            BtnIP.Width = 201
            BtnMapas.Width = 201
            BtnOperadores.Width = 201
            BtnTiposDocumentos.Width = 201
            BtnIVA.Width = 201
            BtnTarefas.Width = 201
            BtnTarefasAll.Width = 201

        Else
            While PnlEsquerdo.Width <> 60
                Application.DoEvents()
                PnlEsquerdo.Width -= 40
                PnlGlobal.Width -= 40
                Application.DoEvents()
            End While
            BtnFornecedores.Text = ""
            BtnOutros.Text = ""
            BtnArtigos.Text = ""
            BtnFamilias.Text = ""
            BtnClientes.Text = ""
            BtnIP.Text = ""
            BtnMapas.Text = ""
            BtnOperadores.Text = ""
            BtnTiposDocumentos.Text = ""
            BtnIVA.Text = ""
            BtnTarefas.Text = ""
            BtnTarefasAll.Text = ""
            BtnFornecedores.Width = 40
            BtnOutros.Width = 40
            BtnArtigos.Width = 40
            BtnFamilias.Width = 40
            BtnClientes.Width = 40
            BtnIP.Width = 40
            BtnMapas.Width = 40
            BtnOperadores.Width = 40
            BtnTiposDocumentos.Width = 40
            BtnIVA.Width = 40
            BtnTarefas.Width = 40
            BtnTarefasAll.Width = 40

        End If



        ' Restores the top-bar controls hidden before the animation. PBMaximizar and PBRestaurar
        ' keep their state.
        PBMinimizar.Visible = True
        PBFechar.Visible = True
        PBSobre.Visible = True
        PBUtilizadores.Visible = True
        LblUserName.Visible = True
        LblBemVindo.Visible = True
        PBFoto.Visible = True
        LblEmpresa.Visible = True
        LblNomeEmpresa.Visible = True
        PBEmpresas.Visible = True
        Panel7.Visible = True
        Panel8.Visible = True
        PBTerminarSessao.Visible = True
        PBFrente.Visible = False
        PBConfiguracoes.Visible = True

        ClsRoundForms.ArredondaForm(Me)

    End Sub

    'Terminar Sessao 

    Private Sub PBTerminarSessao_Click(sender As Object, e As EventArgs) Handles PBTerminarSessao.Click

        CEmpresas()

        ' An empty setting gets the default 1 and is saved once. Later calls find it set and skip
        ' the save.
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = 1

            ' Guardando...
            My.Settings.Save()
        End If
        ' The array starts with one empty slot. When PnlGlobal has no controls, the counter stays
        ' 0 and the removal loop below is skipped. With 3 controls the array grows to indexes 0..2
        ' and the counter ends at 3.
        Dim array(0) As String
        Dim iArraySizeMinusOne As Integer = 0

        ' Names are copied out first and removed in a second pass, because removing controls
        ' inside For Each would change PnlGlobal.Controls while it is being enumerated.
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve array(iArraySizeMinusOne)
            array(iArraySizeMinusOne) = ctrl.name
            iArraySizeMinusOne = iArraySizeMinusOne + 1
        Next

        If iArraySizeMinusOne > 0 Then
            For i = LBound(array) To UBound(array)
                ' Find with True also searches nested children. RemoveByKey then removes the first
                ' direct child with that name.
                If PnlGlobal.Controls.Find(array(i), True).Length > 0 Then
                    Dim removido As Control = PnlGlobal.Controls(array(i))
                    PnlGlobal.Controls.RemoveByKey(array(i))
                    If TypeOf removido Is Form Then removido.Dispose()
                End If
            Next i
        End If

        ' The main form is only hidden, not closed. Closing it would run FormClosing and exit the
        ' application, so logout goes back to the login form instead.
        Me.Hide()
        FrmLogin.Show()
        FrmLogin.TxtUtilizador.Select()

        FrmLogin.TxtPassword.Text = ""

    End Sub

    'Hora e Data

    Private Sub TimerRelogio_Tick(sender As Object, e As EventArgs) Handles TimerRelogio.Tick
        lblRelogio.Text = DateTime.Now.ToString("T")
        LblData.Text = Today.Day & "/" & GetMonthName(DateTime.Now.ToString) & "/" & Today.Year

        ' Tooltips are only needed while the side bar is collapsed and the buttons have no text.
        ' Otherwise they are cleared, along with those of the article submenu buttons. Because
        ' this runs on every tick, a language change is picked up without restarting.
        If PnlEsquerdo.Width = 60 Then
            ToolTip1.SetToolTip(PBRelogio, DateTime.Now.ToString("T"))
            ToolTip1.SetToolTip(BtnFornecedores, ClsIdioma.Traducoes("Fornecedores"))
            ToolTip1.SetToolTip(BtnOutros, ClsIdioma.Traducoes("Outros"))
            ToolTip1.SetToolTip(BtnArtigos, ClsIdioma.Traducoes("Artigos"))
            ToolTip1.SetToolTip(BtnFamilias, ClsIdioma.Traducoes("Famílias"))
            ToolTip1.SetToolTip(BtnClientes, ClsIdioma.Traducoes("Clientes"))
            ToolTip1.SetToolTip(BtnIP, ClsIdioma.Traducoes("IP"))
            ToolTip1.SetToolTip(BtnMapas, ClsIdioma.Traducoes("Mapas"))
            ToolTip1.SetToolTip(BtnOperadores, ClsIdioma.Traducoes("Operadores"))
            ToolTip1.SetToolTip(BtnTiposDocumentos, ClsIdioma.Traducoes("T. Documentos"))
            ToolTip1.SetToolTip(BtnIVA, ClsIdioma.Traducoes("IVA"))
            ToolTip1.SetToolTip(BtnTarefas, ClsIdioma.Traducoes("M. Pagamentos"))
            ToolTip1.SetToolTip(BtnTarefasAll, ClsIdioma.Traducoes("Tarefas"))


        Else
            ToolTip1.SetToolTip(PBRelogio, "")
            ToolTip1.SetToolTip(BtnFornecedores, "")
            ToolTip1.SetToolTip(BtnOutros, "")
            ToolTip1.SetToolTip(BtnArtigos, "")
            ToolTip1.SetToolTip(BtnPCMC, "")
            ToolTip1.SetToolTip(BtnPCMV, "")
            ToolTip1.SetToolTip(BtnTeclas, "")
            ToolTip1.SetToolTip(BtnPreco, "")
            ToolTip1.SetToolTip(BtnPrecoDetalhe, "")
            ToolTip1.SetToolTip(BtnFamilias, "")
            ToolTip1.SetToolTip(BtnClientes, "")
            ToolTip1.SetToolTip(BtnIP, "")
            ToolTip1.SetToolTip(BtnMapas, "")
            ToolTip1.SetToolTip(BtnOperadores, "")
            ToolTip1.SetToolTip(BtnTiposDocumentos, "")
            ToolTip1.SetToolTip(BtnIVA, "")
            ToolTip1.SetToolTip(BtnTarefas, "")
            ToolTip1.SetToolTip(BtnTarefasAll, "")
        End If


        ToolTip1.SetToolTip(PBTerminarSessao, ClsIdioma.Traducoes("Terminar Sessão"))

        ToolTip1.SetToolTip(PBMinimizar, ClsIdioma.Traducoes("Minimizar"))
        ToolTip1.SetToolTip(PBMaximizar, ClsIdioma.Traducoes("Maximizar"))
        ToolTip1.SetToolTip(PBFechar, ClsIdioma.Traducoes("Fechar"))

        ToolTip1.SetToolTip(PBConfiguracoes, ClsIdioma.Traducoes("Configurações"))
        ToolTip1.SetToolTip(PBSobre, ClsIdioma.Traducoes("Sobre"))
        ToolTip1.SetToolTip(PBUtilizadores, ClsIdioma.Traducoes("Utilizadores"))
        ToolTip1.SetToolTip(PBEmpresas, ClsIdioma.Traducoes("Lojas"))

    End Sub

    Private Sub TimerTextoRolante_Tick(sender As Object, e As EventArgs) Handles TimerTextoRolante.Tick

        ' The text is rebuilt on every tick, so BackupData is called each time and a new backup
        ' result shows without a restart.
        lblrolante.Text = ClsIdioma.Traducoes("Cópia de segurança da base de dados realizado ") & BackupData()

        ' The label moves 3 pixels left per tick. Once its right edge passes the left edge, it
        ' restarts at X equal to its own width. For a 400-pixel label starting at X 400, that
        ' takes 267 ticks, reaching X -401.
        If (lblrolante.Location.X + (lblrolante.Width)) < 0 Then

            lblrolante.Location = New Point(lblrolante.Width, lblrolante.Location.Y)

        Else

            lblrolante.Location = New Point(lblrolante.Location.X - 3, lblrolante.Location.Y)

        End If
    End Sub

    Private Sub PBSobre_Click(sender As Object, e As EventArgs) Handles PBSobre.Click

        VEmail = True

        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = 1

            ' Guardando...
            My.Settings.Save()
        End If

        PnlGlobal.Select()

        VEmail = False


    End Sub

    ''' <summary>
    ''' Show must come before setting WindowState. The form was hidden on minimise, so changing the
    ''' state alone would not bring it back.
    ''' </summary>
    Private Sub IconSystemTray_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles IconSystemTray.MouseDoubleClick
        Show()
        WindowState = FormWindowState.Normal
        IconSystemTray.Visible = False
    End Sub


    Private Sub PBUtilizadores_Click(sender As Object, e As EventArgs) Handles PBUtilizadores.Click

        CEmpresas()

        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = 1

            ' Guardando...
            My.Settings.Save()
        End If
        Dim array(0) As String
        Dim iArraySizeMinusOne As Integer = 0

        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve array(iArraySizeMinusOne)
            array(iArraySizeMinusOne) = ctrl.name
            iArraySizeMinusOne = iArraySizeMinusOne + 1
        Next

        VEmail = True
        If iArraySizeMinusOne > 0 Then
            For i = LBound(array) To UBound(array)
                If PnlGlobal.Controls.Find(array(i), True).Length > 0 Then
                    Dim removido As Control = PnlGlobal.Controls(array(i))
                    PnlGlobal.Controls.RemoveByKey(array(i))
                    If TypeOf removido Is Form Then removido.Dispose()
                End If
            Next i
        End If

        VEmail = False

        ' A new FrmUtilizadoresV2 is embedded whichever way this test goes, after the article,
        ' others, families and stocks panels are removed.
        If FormIsOpen(Application.OpenForms, GetType(FrmUtilizadoresV2)) Then

            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)


            ' TopLevel must be False before a Form can be added to another control's Controls.
            ' Dock Fill makes the embedded form take the whole of PnlGlobal.
            Dim FrmUtil = New FrmUtilizadoresV2 With {.TopLevel = False, .AutoSize = True}
            FrmUtil.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmUtil)
            FrmUtil.Show()
        Else
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)


            Dim FrmUtil = New FrmUtilizadoresV2 With {.TopLevel = False, .AutoSize = True}
            FrmUtil.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmUtil)
            FrmUtil.Show()

        End If


    End Sub

    Private Sub BtnIP_Click(sender As Object, e As EventArgs) Handles BtnIP.Click

        CEmpresas()

        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = 1

            ' Guardando...
            My.Settings.Save()
        End If
        Dim array(0) As String
        Dim iArraySizeMinusOne As Integer = 0

        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve array(iArraySizeMinusOne)
            array(iArraySizeMinusOne) = ctrl.name
            iArraySizeMinusOne = iArraySizeMinusOne + 1
        Next

        If iArraySizeMinusOne > 0 Then
            For i = LBound(array) To UBound(array)
                If PnlGlobal.Controls.Find(array(i), True).Length > 0 Then
                    Dim removido As Control = PnlGlobal.Controls(array(i))
                    PnlGlobal.Controls.RemoveByKey(array(i))
                    If TypeOf removido Is Form Then removido.Dispose()
                End If
            Next i
        End If


    End Sub

    ''' <summary>
    ''' This handler is attached to BtnTarefasAll, not BtnTarefas.
    ''' </summary>
    Private Sub BtnTarefas_Click(sender As Object, e As EventArgs) Handles BtnTarefasAll.Click
        CEmpresas()

        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = 1

            ' Guardando...
            My.Settings.Save()
        End If
        Dim array(0) As String
        Dim iArraySizeMinusOne As Integer = 0

        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve array(iArraySizeMinusOne)
            array(iArraySizeMinusOne) = ctrl.name
            iArraySizeMinusOne = iArraySizeMinusOne + 1
        Next

        If iArraySizeMinusOne > 0 Then
            For i = LBound(array) To UBound(array)
                If PnlGlobal.Controls.Find(array(i), True).Length > 0 Then
                    Dim removido As Control = PnlGlobal.Controls(array(i))
                    PnlGlobal.Controls.RemoveByKey(array(i))
                    If TypeOf removido Is Form Then removido.Dispose()
                End If
            Next i
        End If

    End Sub

    Private Sub BtnIngredientes_MouseHover(sender As Object, e As EventArgs) Handles BtnIngredientes.MouseHover
        Panel10.Height = BtnIngredientes.Height
        Panel10.Top = BtnIngredientes.Top

        ' Moving to another Outros button hides the stocks submenu but leaves it attached to
        ' PnlGlobal. BtnStocks_MouseHover makes it visible again.
        PnlStocks.Visible = False
    End Sub

    Private Sub BtnNutrientes_MouseHover(sender As Object, e As EventArgs) Handles BtnNutrientes.MouseHover
        Panel10.Height = BtnNutrientes.Height
        Panel10.Top = BtnNutrientes.Top
        PnlStocks.Visible = False
    End Sub

    Private Sub BtnUnidades_MouseHover(sender As Object, e As EventArgs) Handles BtnUnidades.MouseHover
        Panel10.Height = BtnUnidades.Height
        Panel10.Top = BtnUnidades.Top
        PnlStocks.Visible = False
    End Sub

    Private Sub BtnVendedores_MouseHover(sender As Object, e As EventArgs) Handles BtnVendedores.MouseHover
        Panel10.Height = BtnVendedores.Height
        Panel10.Top = BtnVendedores.Top
        PnlStocks.Visible = False
    End Sub

    Private Sub BtnApagarDados_MouseHover(sender As Object, e As EventArgs) Handles BtnApagarDados.MouseHover
        Panel10.Height = BtnApagarDados.Height
        Panel10.Top = BtnApagarDados.Top
        PnlStocks.Visible = False
    End Sub

    Private Sub BtnStocks_MouseHover(sender As Object, e As EventArgs) Handles BtnStocks.MouseHover

        PnlStocks.Visible = True

        ' PnlOutros is left in place because BtnStocks sits on it. The stocks submenu opens on top
        ' of the Outros menu instead of replacing it.
        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)

        BtnStocksInOut.Visible = True
        BtnStocksInventario.Visible = True
        BtnStocksHistorico.Visible = True

        Panel10.Height = BtnStocks.Height
        Panel10.Top = BtnStocks.Top

        Panel12.Visible = True
        Panel12.Height = BtnStocksInOut.Height
        Panel12.Top = BtnStocksInOut.Top
        PnlGlobal.Controls.Add(PnlStocks)
        PnlStocks.BringToFront()

    End Sub
End Class
