Public Class FrmEnviarOperadores3
    Public Idioma As String
    Public Count As Integer = 0
    Public increment As Integer = 0
    ''' <summary>
    ''' Evaluated when the form is constructed, so it runs before Load issues the UPDATE below. The
    ''' timer later shows this value as the sent count.
    ''' </summary>
    Public AEnviar As String = TOperadoresSend()

    Private Sub FrmEnviarOperadores3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        Traducoes("")

        LblNome.Text = Traducoes("Enviar Operadores").ToUpper()

        LblTexto.Text = Traducoes("Progresso do Envio")
        LblConcluir.Text = Traducoes("Concluir").ToUpper()
        LblSelecTaxas.Text = Traducoes("Selecionar Operadores")
        LblSelecionar.Text = Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = Traducoes("Progresso do Envio")
        LblTotal.Text = Traducoes("Total")
        LblAEnviarDados.Text = Traducoes("A enviar dados") & "..."
        LblDadosEnviados.Text = Traducoes("Dados Enviados")
        LblTotal.Text = Traducoes("Total")
        LblEnviados.Text = Traducoes("Enviados")
        LblNaoEnviados.Text = Traducoes("Não Enviados")
        LblConcluir.Text = Traducoes("Concluir")

        CorTextos_Vermelho(LblNome)
        CorFundo_Vermelho(OS3)
        CorFundo_Vermelho(Lbl3)
        CorTextos_Preto(LblConcluir)
        ArredondaObjetos(PnlSelecao)
        CorTextos_Preto(Lbl100)
        Lbl100.Visible = False
        LblCLoja.Text = Get_Nome1().ToUpper()
        Me.Cursor = Cursors.AppStarting

        Dim ips As String = IPS_Servidores()
        Dim Ip() As String
        Dim s As String
        ' With no server configured, nothing is sent and the timer never starts. The user is sent
        ' to the organisation screen instead.
        If IPS_Servidores() = "" Then
            MsgBox(Traducoes("Não existe nenhum Servidor criado"), MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Traducoes("INFORMAÇÃO"))

            Dim str() As String = {""}
            Dim i As Integer = 0
            ' Names are collected first and removed afterwards, because removing from Controls
            ' while enumerating it would break the loop. When the panel is empty, i stays 0 and
            ' nothing is removed.
            For Each ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve str(i)
                str(i) = ctrl.name
                i = i + 1
            Next
            If (i > 0) Then
                For o As Integer = LBound(str) To UBound(str)
                    If (FrmPrincipalV2.PnlGlobal.Controls.Find(str(o), True).Length > 0) Then
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(str(o))
                    End If
                Next
            End If
            If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then
                Dim Frm As New FrmOrganigramaV3 With {
                    .TopLevel = False,
                    .AutoSize = True
                }
                Frm.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(Frm)

                Frm.Show()
            Else
                Dim Frm As New FrmOrganigramaV3 With {
                    .TopLevel = False,
                    .AutoSize = True
                }
                Frm.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(Frm)

                Frm.Show()
            End If

        Else
            ips = IPS_Servidores()
            ' Servers are separated by ";". Empty entries, such as one left by a trailing
            ' separator, are skipped before sending.
            Ip = ips.Split(";")


            For Each s In Ip
                If Not (s = "") Then ClsEnviarOperadores.Send_Operadores(s, Porta_Servidores(), "/site/operadores")
            Next

            Me.Cursor = Cursors.Default
            ' When this control value is set, the progress animation and the database reset are
            ' both skipped. The screen goes straight to Concluir.
            If (Not (ClsEnviarOperadores.Controlo = "")) Then
                LblConcluir_Click(LblConcluir, Nothing)
            Else
                ' Runs once after every server has been tried. It clears ENVIAR and SELECTED for
                ' all users of the current company.
                Dim Cn = New SqlClient.SqlConnection(StrQueryLig)
                Dim Cmd = New SqlClient.SqlCommand("UPDATE UTILIZADORES SET ENVIAR = 0 , SELECTED = 0 WHERE CODEMPRESA = @CodEmpresa", Cn)
                Try
                    Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                    Cn.Open()
                    Cmd.ExecuteNonQuery()
                Finally
                    Cmd.Dispose()
                    Cn.Close()
                    Cn.Dispose()
                End Try
                TimerLojas.Enabled = True
            End If
        End If

    End Sub
    Private Sub LblConcluir_Click(sender As Object, e As EventArgs) Handles LblConcluir.Click
        Dim str() As String = {""}
        Dim i As Integer = 0
        ' Names are collected first and removed afterwards, so the Controls collection is not
        ' changed during the For Each.
        For Each ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve str(i)
            str(i) = ctrl.name
            i = i + 1
        Next
        If (i > 0) Then
            For o As Integer = LBound(str) To UBound(str)
                If (FrmPrincipalV2.PnlGlobal.Controls.Find(str(o), True).Length > 0) Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(str(o))
                End If
            Next
        End If


        If FormIsOpen(Application.OpenForms, GetType(FrmOperadoresV2)) Then
            Dim Frm As New FrmOperadoresV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Frm)

            Frm.Show()
        Else
            Dim Frm As New FrmOperadoresV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            Frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Frm)

            Frm.Show()
        End If
    End Sub
    ''' <summary>
    ''' Each tick adds 5, so it takes 20 ticks to reach 100. With the Timer's default 100 ms
    ''' interval, that is about 2 seconds. This animation is not tied to the actual sends, which
    ''' have already finished in Load.
    ''' </summary>
    Private Sub TimerLojas_Tick(sender As Object, e As EventArgs) Handles TimerLojas.Tick
        Me.ProgressBarLoja1.PerformStep()
        ProgressBarLoja1.Maximum = 100

        increment += 5


        ' Clamps the value at 100 and fills in the final counts. Because the step is 5, increment
        ' lands exactly on 100.
        If Not (increment < ProgressBarLoja1.Maximum) Then
            increment = ProgressBarLoja1.Maximum

            Me.CircularLoja1.ForeColor = Color.FromArgb(196, 34, 33)
            Me.CircularLoja1.RR = increment
            Me.CircularLoja1.Invalidate()
            Me.CircularLoja1.Update()
            Me.CircularLoja1.Refresh()
            Me.TxtLoja1OK.Text = AEnviar
            TxtEnviados.Text = AEnviar
            TxtLoja1NAOOK.Text = "0"
            TxtNEnviados.Text = "0"
            LblAEnviarDados.Visible = False
            Lbl100.Visible = True
            ' The timer is disabled before the modal MsgBox so that no further ticks run while the
            ' box is open.
            TimerLojas.Enabled = False
            MsgBox(Traducoes("Operadores enviados com sucesso") & "!", MsgBoxStyle.Information, "INFORMAÇÃO")
        End If
        CircularLoja1.RR = increment
        CircularLoja1.Invalidate()
        CircularLoja1.Update()
        CircularLoja1.Refresh()
    End Sub
    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        Me.PBEnviar.Visible = False
    End Sub
    Private Sub PBEnviar_MouseLeave(sender As Object, e As EventArgs) Handles PBEnviar.MouseLeave
        RSEnviarVer.Visible = False
        Me.PBEnviar.Visible = True
    End Sub
    Private Sub LblConcluir_MouseHover(sender As Object, e As EventArgs) Handles LblConcluir.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        Me.PBEnviar.Visible = False
    End Sub
    Private Sub LblConcluir_MouseLeave(sender As Object, e As EventArgs) Handles LblConcluir.MouseLeave
        RSEnviarVer.Visible = False
        Me.PBEnviar.Visible = True
    End Sub
    ''' <summary>
    ''' Hovering any part of this screen removes the V2 pop-out panels from the main host panel.
    ''' </summary>
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel4.MouseHover, PnlSuperiorBlack.MouseHover, PnlSelecao.MouseHover, PnlControlo.MouseHover, Panel7.MouseHover, Panel6.MouseHover, Panel5.MouseHover, Panel3.MouseHover, Panel10.MouseHover, Panel2.MouseHover, Panel1.MouseHover, PnlSuperior.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' The check icon and the button frame both act as the Concluir label.
    ''' </summary>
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
