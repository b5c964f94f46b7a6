Imports System.Data.SqlClient

Public Class FrmEnviarTaxas3
    Public Idioma As String
    Public Count As Integer = 0
    Public increment As Integer = 0
    ''' <summary>
    ''' Field initialisers run when the form is constructed, so this count is taken before Load
    ''' clears ENVIAR and SELECTED. The finished gauge shows it as the sent total.
    ''' </summary>
    Public AEnviar As String = ToTalTaxasIva()
    Private Sub FrmEnviarTaxas3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'IDIOMA
        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        ClsIdioma.Traducoes("")

        'LABELS
        LblNome.Text = ClsIdioma.Traducoes("Enviar Taxas").ToUpper
        LblTexto.Text = ClsIdioma.Traducoes("Progresso do Envio")
        LblConcluir.Text = ClsIdioma.Traducoes("Concluir").ToUpper
        LblSelecTaxas.Text = ClsIdioma.Traducoes("Selecionar Taxas")
        LblSelecionar.Text = ClsIdioma.Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = ClsIdioma.Traducoes("Progresso do Envio")
        LblTotal.Text = ClsIdioma.Traducoes("Total")
        LblAEnviarDados.Text = ClsIdioma.Traducoes("A enviar dados") & "..."
        LblDadosEnviados.Text = ClsIdioma.Traducoes("Dados Enviados")
        LblTotal.Text = ClsIdioma.Traducoes("Total")
        LblEnviados.Text = ClsIdioma.Traducoes("Enviados")
        LblNaoEnviados.Text = ClsIdioma.Traducoes("Não Enviados")
        LblConcluir.Text = ClsIdioma.Traducoes("Concluir")

        'CORES
        ClsCores.CorTextos_Vermelho(LblNome)

        'FUNDO DAS SELEÇÕES
        ClsCores.CorFundo_Vermelho(OS3)

        'TEXTOS DAS SELEÇÕES
        ClsCores.CorFundo_Vermelho(Lbl3)

        'CONCLUIR 
        ClsCores.CorTextos_Preto(LblConcluir)

        'ARREDONDADOS
        ClsRoundObjetos.ArredondaObjetos(PnlSelecao)

        ClsCores.CorTextos_Preto(Lbl100)
        Lbl100.Visible = False
        LblCLoja.Text = Get_Nome1().ToUpper

        Cursor = Cursors.AppStarting

        'INICIAR VERIFICAÇÕES DE LIGAÇÕES DISPONIVEIS
        Dim StrIps As String = IPS_Servidores()
        If IPS_Servidores() = "" Then
            MsgBox(ClsIdioma.Traducoes("Não existe nenhum Servidor criado"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

            Dim CONTROLOo As Integer = 0
            Dim ASS() As String = {""}
            ' Names are copied first so the removals do not change PnlGlobal.Controls while it is
            ' being enumerated.
            For Each Ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve ASS(CONTROLOo)
                ASS(CONTROLOo) = Ctrl.name
                CONTROLOo += 1
            Next
            If CONTROLOo > 0 Then
                Dim X As Integer
                For X = LBound(ASS) To UBound(ASS)
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(ASS(X), True).Length > 0 Then
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ASS(X))
                    End If
                Next
            End If

            If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then
                Dim FRM As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
                FRM.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FRM)
                FRM.Show()
            Else
                Dim FRM As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
                FRM.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FRM)
                FRM.Show()
            End If

        Else 'EXISTE SERVIDOR
            StrIps = IP()

            'ENVIAR PEDIDO REGISTO ZONA FISCAL
            Dim ips() As String = StrIps.Split(";"c)
            For Each IpZona As String In ips
                If IpZona <> "" Then ClsReceberZonaFiscal.Recebe_pedido(IpZona, 7878, "year/empresas")
            Next

            Dim ipss() As String = StrIps.Split(";"c)
            For Each IpTaxas As String In ipss
                If IpTaxas <> "" Then ClsEnviarIvas.Send_IVAS(IpTaxas, Porta_Servidores(), "TAXAS")
            Next

            If ClsEnviarIvas.Controlo <> "" Then
            End If

            Cursor = Cursors.Default

            ' A non-empty Controlo skips the UPDATE and the gauge and returns to the rates screen,
            ' so the rows keep their ENVIAR and SELECTED flags.
            If ClsEnviarIvas.Controlo <> "" Then
                LblConcluir_Click(LblConcluir, Nothing)
            Else
                Dim Conexao As SqlConnection
                Conexao = New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim Cmd As SqlCommand
                ' Clears the flags on every rate of the current company, and runs only after every
                ' Send_IVAS call has returned.
                Cmd = New SqlCommand("UPDATE TAXAS SET ENVIAR = 0 , SELECTED = 0 WHERE CODEMPRESA = @CODEMPRESA", Conexao)
                Cmd.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                Conexao.Open()
                Cmd.ExecuteNonQuery()
                Conexao.Close()
                Conexao.Dispose()

                ' The gauge is a timed animation started after the sends and the UPDATE; it does
                ' not follow transfer progress.
                TimerLojas.Enabled = True
            End If
        End If

    End Sub

    Private Sub LblConcluir_Click(sender As Object, e As EventArgs) Handles LblConcluir.Click
        'TIRAR PNLS
        Dim CONTROLO As Integer = 0
        Dim LISTA() As String = {""}
        For Each Ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve LISTA(CONTROLO)
            LISTA(CONTROLO) = Ctrl.name
            CONTROLO += 1
        Next
        If CONTROLO > 0 Then
            Dim X As Integer
            For X = LBound(LISTA) To UBound(LISTA)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(LISTA(X), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(LISTA(X))
                End If
            Next
        End If
        'TIRAR PNLS
        If FormIsOpen(Application.OpenForms, GetType(FrmTaxasV2)) Then
            Dim FRM As New FrmTaxasV2 With {.TopLevel = False, .AutoSize = True}
            FRM.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FRM)
            FRM.Show()
        Else
            Dim FRM As New FrmTaxasV2 With {.TopLevel = False, .AutoSize = True}
            FRM.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FRM)
            FRM.Show()
        End If

    End Sub


    Private Sub TimerLojas_Tick(sender As Object, e As EventArgs) Handles TimerLojas.Tick
        ProgressBarLoja1.PerformStep()
        ProgressBarLoja1.Maximum = 100
        ' Each tick adds 5, so 20 ticks reach 100. With the default 100 ms timer interval that
        ' takes about two seconds.
        increment += 5
        If increment >= ProgressBarLoja1.Maximum Then
            increment = ProgressBarLoja1.Maximum
            CircularLoja1.ForeColor = Color.FromArgb(196, 34, 33)
            CircularLoja1.RR = increment
            CircularLoja1.Invalidate()
            CircularLoja1.Update()
            CircularLoja1.Refresh()
            ' When the gauge completes, the sent counts always show AEnviar and the not-sent
            ' counts always show 0.
            TxtLoja1OK.Text = AEnviar
            TxtEnviados.Text = AEnviar
            TxtLoja1NAOOK.Text = "0"
            TxtNEnviados.Text = "0"
            LblAEnviarDados.Visible = False
            Lbl100.Visible = True
            ' The timer is stopped before the message box because MsgBox is modal and keeps
            ' pumping messages, so ticks would otherwise keep firing and could open more boxes.
            TimerLojas.Enabled = False

            MsgBox(ClsIdioma.Traducoes("Taxas enviadas com sucesso!"), MsgBoxStyle.Information, "INFORMAÇÃO")
        End If
        CircularLoja1.RR = increment
        CircularLoja1.Invalidate()
        CircularLoja1.Update()
        CircularLoja1.Refresh()
    End Sub
    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover
        ' The red outline replaces PBEnviar while the pointer is over it. The label and
        ' PictureBox2 share these handlers, so the button reacts as one.
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub PBEnviar_MouseLeave(sender As Object, e As EventArgs) Handles PBEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub LblConcluir_MouseHover(sender As Object, e As EventArgs) Handles LblConcluir.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblConcluir_MouseLeave(sender As Object, e As EventArgs) Handles LblConcluir.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel9.MouseHover, PnlSuperiorBlack.MouseHover, PnlSuperior.MouseHover, PnlSelecao.MouseHover, Panel8.MouseHover, Panel7.MouseHover, Panel6.MouseHover, Panel5.MouseHover, Panel4.MouseHover, Panel3.MouseHover, PnlControlo.MouseHover, Panel2.MouseHover
        ' Remove does nothing for a control that is not in the collection, so each call is a no-op
        ' when that panel is not shown.
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    'CONCLUIR
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        LblConcluir_Click(LblConcluir, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblConcluir_Click(LblConcluir, Nothing)
    End Sub

    Private Sub PictureBox2_MouseHover(sender As Object, e As EventArgs) Handles PictureBox2.MouseHover
        LblConcluir_MouseHover(LblConcluir, Nothing)
    End Sub

    Private Sub PictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox2.MouseLeave
        LblConcluir_MouseLeave(LblConcluir, Nothing)
    End Sub
End Class
