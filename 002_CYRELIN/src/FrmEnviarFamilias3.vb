Public Class FrmEnviarFamilias3
    Public Idioma As String
    Public Count As Integer = 0
    Public increment As Integer = 0
    ''' <summary>
    ''' Evaluated once when the form is constructed, before Load sends anything or runs the UPDATE
    ''' below. The timer later shows this value as both the store's and the overall sent total.
    ''' </summary>
    Public AEnviar As String = ToTalFamEdit()
    Private Sub FrmEnviarFamilias3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        Traducoes("")
        LblNome.Text = Traducoes("Enviar Famílias").ToUpper
        LblTexto.Text = Traducoes("Progresso do Envio")
        LblConcluir.Text = Traducoes("Concluir").ToUpper
        LblSelecTaxas.Text = Traducoes("Selecionar Famílias")
        LblSelecionar.Text = Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = Traducoes("Progresso do Envio")
        LblTotal.Text = Traducoes("Total")
        LblAEnviarDados.Text = Traducoes("A enviar dados") + "..."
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

        LblCLoja.Text = Get_Nome1().ToUpper

        Cursor = Cursors.AppStarting

        Dim Array_ips As String = IPS_Servidores()
        ' An empty list means no server is configured. In that case the user is warned and the
        ' organisation chart is shown instead of sending.
        If IPS_Servidores() = "" Then

            MsgBox(Traducoes("Não existe nenhum Servidor criado"), MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))

            ' Names are collected first and removed in a second pass, so Controls is not changed
            ' while it is being enumerated. If PnlGlobal is empty, i stays 0 and arr keeps its
            ' single empty entry, so nothing is removed.
            Dim arr As String() = {""}
            Dim i As Integer = 0
            For Each Ctl As Object In FrmPrincipalV2.PnlGlobal.Controls 'Esta funcao remove todos os paineis contidos na forma principal 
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

            ' Both branches add a new organigram to PnlGlobal, whether or not one is already open.
            If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) = True Then
                Dim FrmOrg As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
                FrmOrg.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmOrg)
                FrmOrg.Show()
            Else
                Dim FrmOrg As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
                FrmOrg.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmOrg)
                FrmOrg.Show()
            End If

        Else
            Array_ips = IP()
            Dim array() As String

            array = Array_ips.Split(";")
            For Each Ip_Servidor In array
                ' Empty entries are skipped. For example, "a;b;" splits into "a", "b" and "", and
                ' only two sends are made.
                If Not Ip_Servidor = "" Then
                    ClsEnviarFamilias.Send_Familia(Ip_Servidor, Porta_Servidores, "Familias")
                End If
            Next
            Cursor = Cursors.Default
            ' A non-empty ClsEnviarFamilias.Controlo skips the flag reset and the animation. The
            ' screen goes straight back to the families list.
            If Not ClsEnviarFamilias.Controlo = "" Then

                LblConcluir_Click(LblConcluir, Nothing)

            Else
                Dim ConLitesFam As New SqlClient.SqlConnection(StrQueryLig)
                ' This is reached only after every server has been called. It clears ENVIAR and
                ' FAMILIASELECT for every family of the company, not just the ones selected.
                Dim Update As New SqlClient.SqlCommand("UPDATE FAMILIAS SET ENVIAR = 0 , FAMILIASELECT = 0 WHERE CODEMPRESA = @CODEMPRESA", ConLitesFam)
                Update.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                ConLitesFam.Open()
                Update.ExecuteNonQuery()
                ConLitesFam.Close()
                ConLitesFam.Dispose()
                ' The progress animation starts only after the UPDATE has completed.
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

        If FormIsOpen(Application.OpenForms, GetType(FrmFamiliasV3)) = True Then
            Dim FrmFam As New FrmFamiliasV3 With {.TopLevel = False, .AutoSize = True}
            FrmFam.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFam)
            FrmFam.Show()
        Else
            Dim FrmFam As New FrmFamiliasV3 With {.TopLevel = False, .AutoSize = True}
            FrmFam.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmFam)
            FrmFam.Show()
        End If

    End Sub
    Private Sub TimerLojas_Tick(sender As Object, e As EventArgs) Handles TimerLojas.Tick

        ProgressBarLoja1.PerformStep()
        ProgressBarLoja1.Maximum = 100

        ' Steps of 5 reach 100 after 20 ticks. The value is then clamped to Maximum and the tick
        ' shows the final totals.
        increment += 5
        If Not increment < (ProgressBarLoja1.Maximum) Then
            increment = (ProgressBarLoja1.Maximum)
            CircularLoja1.ForeColor = Color.FromArgb(196, 34, 33)
            CircularLoja1.RR = (increment)
            CircularLoja1.Invalidate()
            CircularLoja1.Update()
            CircularLoja1.Refresh()
            TxtLoja1OK.Text = AEnviar
            TxtEnviados.Text = AEnviar
            TxtLoja1NAOOK.Text = "0"
            TxtNEnviados.Text = "0"
            LblAEnviarDados.Visible = False
            Lbl100.Visible = True
            ' The timer is stopped before the modal MsgBox. A Windows Forms timer keeps ticking
            ' while a message box is open, so stopping it later would open repeated boxes.
            TimerLojas.Enabled = False
            MsgBox(Traducoes("Familias enviadas com sucesso!"), MsgBoxStyle.Information, "INFORMAÇÃO")
        End If

        CircularLoja1.RR = (increment)
        CircularLoja1.Invalidate()
        CircularLoja1.Update()
        CircularLoja1.Refresh()

    End Sub
    ''' <summary>
    ''' The hover effect shows the red outline and hides the button image. Leaving swaps them back.
    ''' </summary>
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
    ''' <summary>
    ''' Hovering any panel of this screen removes the submenu panels of the main form from
    ''' PnlGlobal.
    ''' </summary>
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover, Panel4.MouseHover, Panel1.MouseHover, PnlSelecao.MouseHover, PnlSuperiorBlack.MouseHover, PnlSuperior.MouseHover, Panel3.MouseHover, Panel5.MouseHover, PnlControlo.MouseHover, Panel6.MouseHover, Panel7.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub
    ''' <summary>
    ''' The check icon and the button image both act like the CONCLUIR label.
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
