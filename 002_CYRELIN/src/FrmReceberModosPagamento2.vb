''' <summary>
''' Step two of the receive-payment-modes wizard, laid out like the FrmEnviar*3 progress steps.
''' On Load it asks every server for its payment modes (ClsReceberModosPagamento) and writes
''' them into MODOSPAGAMENTO.
''' </summary>
Public Class FrmReceberModosPagamento2
    ''' <summary>
    ''' The open step-2 form, set on Load. ClsReceberModosPagamento writes the received count
    ''' into its TxtLoja1OK.
    ''' </summary>
    Friend Shared MyInstance As FrmReceberModosPagamento2
    Public Idioma As String
    Public Count As Integer = 0
    Public increment As Integer = 0
    Private Sub FrmReceberModosPagamento2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MyInstance = Me
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        Traducoes("")
        LblNome.Text = Traducoes("Receber Modos de pagamento").ToUpper
        LblTexto.Text = Traducoes("Progresso da Receção")
        LblConcluir.Text = Traducoes("Concluir").ToUpper
        LblSelecTaxas.Text = Traducoes("Selecionar Lojas")
        LblSelecionar.Text = Traducoes("Receber Modos de pagamento")
        LblTotal.Text = Traducoes("Total")
        LblAEnviarDados.Text = Traducoes("A receber dados") + "..."
        LblDadosEnviados.Text = Traducoes("Dados Recebidos")
        LblEnviados.Text = Traducoes("Recebidos")
        LblNaoEnviados.Text = Traducoes("Não Recebidos")
        LblConcluir.Text = Traducoes("Concluir")

        ' The receive wizards have two steps, so the third circle of this layout is hidden and the
        ' second one is the current step.
        OS3.Visible = False
        Lbl3.Visible = False
        LblProgressoEnvio.Visible = False
        CorTextos_Vermelho(LblNome)
        CorFundo_Vermelho(OS2)
        CorFundo_Vermelho(Lbl2)
        CorTextos_Preto(LblConcluir)
        ArredondaObjetos(PnlSelecao)

        CorTextos_Preto(Lbl100)
        Lbl100.Visible = False

        LblCLoja.Text = Get_Nome1().ToUpper
        TxtLoja1OK.Text = "0"

        Cursor = Cursors.AppStarting

        ' With no server configured nothing is received, and the organisation chart is shown
        ' instead, as in the other receive steps.
        If IPS_Servidores() = "" Then

            MsgBox(Traducoes("Não existe nenhum Servidor criado"), MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))

            Dim arr As String() = {""}
            Dim i As Integer = 0
            For Each Ctl As Object In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve arr(i)
                arr(i) = Ctl.name
                i += 1
            Next
            If i > 0 Then
                For i = LBound(arr) To UBound(arr)
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(arr(i), True).Length > 0 Then
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(arr(i))
                    End If
                Next
            End If

            Dim FrmOrg As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            FrmOrg.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmOrg)
            FrmOrg.Show()

        Else
            Dim array() As String = IP().Split(";")
            ClsReceberModosPagamento.Controlo = ""
            For Each Ip_Servidor In array
                ' Empty entries, such as the one a trailing ";" leaves, are skipped.
                If Not Ip_Servidor = "" Then
                    ClsReceberModosPagamento.Recebe_pedido(Ip_Servidor, Porta_Servidores(), "MODOSPAGAMENTO")
                End If
            Next
            Cursor = Cursors.Default
            ' A non-empty Controlo means a server could not be read (the receive class has already
            ' shown why). The screen goes straight back to the list; rows written before the
            ' failure stay in the table.
            If Not ClsReceberModosPagamento.Controlo = "" Then
                LblConcluir_Click(LblConcluir, Nothing)
            Else
                TimerLojas.Enabled = True
            End If
        End If

    End Sub
    Private Sub LblConcluir_Click(sender As Object, e As EventArgs) Handles LblConcluir.Click

        Dim arr As String() = {""}
        Dim i As Integer = 0
        For Each Ctl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve arr(i)
            arr(i) = Ctl.name
            i += 1
        Next

        If i > 0 Then
            For i = LBound(arr) To UBound(arr)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(arr(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(arr(i))
                End If
            Next
        End If

        Dim FrmLista As New FrmModosPagamentoV2 With {.TopLevel = False, .AutoSize = True}
        FrmLista.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(FrmLista)
        FrmLista.Show()

    End Sub
    ''' <summary>
    ''' The same 5-per-tick animation as the other receive steps, started once every server has
    ''' been read. At 100 it shows the count the receiving class left in TxtLoja1OK as the total.
    ''' </summary>
    Private Sub TimerLojas_Tick(sender As Object, e As EventArgs) Handles TimerLojas.Tick

        ProgressBarLoja1.PerformStep()
        ProgressBarLoja1.Maximum = 100

        increment += 5
        If Not increment < (ProgressBarLoja1.Maximum) Then
            increment = (ProgressBarLoja1.Maximum)
            CircularLoja1.ForeColor = Color.FromArgb(196, 34, 33)
            CircularLoja1.RR = (increment)
            CircularLoja1.Invalidate()
            CircularLoja1.Update()
            CircularLoja1.Refresh()
            TxtEnviados.Text = TxtLoja1OK.Text
            TxtLoja1NAOOK.Text = "0"
            TxtNEnviados.Text = "0"
            LblAEnviarDados.Visible = False
            Lbl100.Visible = True
            TimerLojas.Enabled = False
            MsgBox(Traducoes("Modos de pagamento recebidos com sucesso!"), MsgBoxStyle.Information, "INFORMAÇÃO")
        End If

        CircularLoja1.RR = (increment)
        CircularLoja1.Invalidate()
        CircularLoja1.Update()
        CircularLoja1.Refresh()

    End Sub
    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub PBEnviar_MouseLeave(sender As Object, e As EventArgs) Handles PBEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub
    Private Sub LblConcluir_MouseHover(sender As Object, e As EventArgs) Handles LblConcluir.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblConcluir_MouseLeave(sender As Object, e As EventArgs) Handles LblConcluir.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover, Panel4.MouseHover, Panel1.MouseHover, PnlSelecao.MouseHover, PnlSuperiorBlack.MouseHover, PnlSuperior.MouseHover, Panel3.MouseHover, Panel5.MouseHover, PnlControlo.MouseHover, Panel6.MouseHover, Panel7.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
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
