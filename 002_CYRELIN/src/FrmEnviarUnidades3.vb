Public Class FrmEnviarUnidades3

    Public Idioma As String

    Public Count As Integer = 0
    Public increment As Integer = 0
    ''' <summary>
    ''' Set when the form is constructed, so it is read before Load clears the ENVIAR flags and
    ''' keeps the value from before the send.
    ''' </summary>
    Public AEnviar As String = ToTalUnidades()

    Private Sub FrmEnviarUnidades3_Load(sender As Object, e As EventArgs) Handles Me.Load

        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        ClsIdioma.Traducoes("")

        LblNome.Text = ClsIdioma.Traducoes("Enviar Unidades").ToUpper
        LblTexto.Text = ClsIdioma.Traducoes("Progresso do Envio")
        LblConcluir.Text = ClsIdioma.Traducoes("Concluir").ToUpper
        LblSelecTaxas.Text = ClsIdioma.Traducoes("Selecionar Unidades")
        LblSelecionar.Text = ClsIdioma.Traducoes("Selecionar Lojas")
        LblProgressoEnvio.Text = ClsIdioma.Traducoes("Progresso do Envio")
        LblTotal.Text = ClsIdioma.Traducoes("Total")
        LblAEnviarDados.Text = ClsIdioma.Traducoes("A enviar dados") + "..."
        LblDadosEnviados.Text = ClsIdioma.Traducoes("Dados Enviados")


        LblTotal.Text = ClsIdioma.Traducoes("Total")
        LblEnviados.Text = ClsIdioma.Traducoes("Enviados")
        LblNaoEnviados.Text = ClsIdioma.Traducoes("Não Enviados")

        LblConcluir.Text = ClsIdioma.Traducoes("Concluir")

        ClsCores.CorTextos_Vermelho(LblNome)

        ClsCores.CorFundo_Vermelho(OS3)
        ClsCores.CorFundo_Vermelho(Lbl3)

        ClsCores.CorTextos_Preto(LblConcluir)

        ClsRoundObjetos.ArredondaObjetos(PnlSelecao)

        ClsCores.CorTextos_Preto(Lbl100)
        Lbl100.Visible = False

        LblCLoja.Text = Get_Nome1.ToUpper

        Me.Cursor = Cursors.AppStarting
        Dim IP_Servidor As String = IPS_Servidores()
        Dim IPS() As String
        ' An empty result means no server exists. The form then shows the organisation chart in
        ' the host panel instead of sending.
        If IPS_Servidores() = "" Then
            MsgBox(ClsIdioma.Traducoes("Não existe nenhum Servidor criado"), 64, ClsIdioma.Traducoes("INFORMAÇÃO"))

            'Fecha o form aberto
            Dim Forms1() As String = {""}
            ' The names are gathered first and removed in a second loop, so the Controls
            ' collection is not changed while it is being enumerated. When the panel is empty, C
            ' stays 0 and nothing is removed.
            Dim C As Integer = 0
            For Each CTL5 As Object In My.Forms.FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve Forms1(C)
                Forms1(C) = CTL5.name
                C += 1
            Next
            If C > 0 Then
                For C = LBound(Forms1) To UBound(Forms1)
                    If My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Find(Forms1(C), True).Length > 0 Then
                        My.Forms.FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Forms1(C))
                    End If
                Next
            End If

            If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) = True Then
                Dim FrmOrganigrama As FrmOrganigramaV3 = New FrmOrganigramaV3
                With FrmOrganigrama
                    .TopLevel = False
                    .AutoSize = True
                    .Dock = DockStyle.Fill
                    My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Add(FrmOrganigrama)
                    .Show()
                End With
            Else
                Dim FrmOrganigrama2 As FrmOrganigramaV3 = New FrmOrganigramaV3
                With FrmOrganigrama2
                    .TopLevel = False
                    .AutoSize = True
                    .Dock = DockStyle.Fill
                    My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Add(FrmOrganigrama2)
                    .Show()
                End With
            End If
        Else
            IP_Servidor = IP()

            ' Empty entries from the split are skipped. For example, "a;b;" gives three items and
            ' only two sends.
            IPS = IP_Servidor.Split(";")
            For Each ipss As String In IPS
                If ipss <> "" Then
                    ' Each server is sent to in turn, on the UI thread, before Load returns.
                    ClsEnviarUnidades.Send_Unidades(ipss, Porta_Servidores(), "UNIDADES")
                End If
            Next

            If ClsEnviarUnidades.Controlo <> "" Then

            End If

            Me.Cursor = Cursors.Default
            ' A non-empty Controlo after the sends leaves the ENVIAR and SELECTED flags set and
            ' never starts the timer. It goes straight back to the units list.
            If ClsEnviarUnidades.Controlo <> "" Then
                LblConcluir_Click(LblConcluir, Nothing)
            Else
                Using cn3 As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' Runs only after every server send and only when Controlo is empty. It is limited
                ' to the current company's rows.
                Dim DeleteUnidades As New SqlClient.SqlCommand("UPDATE UNIDADES SET ENVIAR = 0 , SELECTED = 0 WHERE CODEMPRESA = @CODEMPRESA", cn3)
                DeleteUnidades.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                cn3.Open()
                DeleteUnidades.ExecuteNonQuery()
                cn3.Close()
                cn3.Dispose()
                End Using

                'Mostrar os dados a enviar
                TimerLojas.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empties the host panel and docks a new units list form in it. Both branches do the same
    ''' thing.
    ''' </summary>
    Private Sub LblConcluir_Click(sender As Object, e As EventArgs) Handles LblConcluir.Click
        Dim Forms1() As String = {""}
        Dim C As Integer = 0
        For Each CTL5 As Object In My.Forms.FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Forms1(C)
            Forms1(C) = CTL5.name
            C += 1
        Next
        If C > 0 Then
            For C = LBound(Forms1) To UBound(Forms1)
                If My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Find(Forms1(C), True).Length > 0 Then
                    My.Forms.FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Forms1(C))
                End If
            Next

        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmUnidadesV2)) = True Then
            Dim FrmA As FrmUnidadesV2 = New FrmUnidadesV2
            With FrmA
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
                My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Add(FrmA)
                .Show()
            End With
        Else
            Dim FrmC As FrmUnidadesV2 = New FrmUnidadesV2
            With FrmC
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
                My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Add(FrmC)
                .Show()
            End With
        End If
    End Sub

    Private Sub TimerLojas_Tick(sender As Object, e As EventArgs) Handles TimerLojas.Tick
        ProgressBarLoja1.PerformStep()
        ProgressBarLoja1.Maximum = 100

        ' Adds 5 per tick, so it reaches 100 after 20 ticks. With the default 100 ms interval,
        ' that is about two seconds.
        increment += 5
        If increment >= ProgressBarLoja1.Maximum Then
            ' Clamped so RR never goes past 100.
            increment = ProgressBarLoja1.Maximum

            CircularLoja1.ForeColor = Color.FromArgb(196, 34, 33)
            CircularLoja1.RR = increment
            CircularLoja1.Invalidate()
            CircularLoja1.Update()
            CircularLoja1.Refresh()
            ' The per-store and overall counts both come from AEnviar. The not-sent counts are set
            ' to zero because this tick only runs when Controlo was empty.
            TxtLoja1OK.Text = AEnviar
            TxtEnviados.Text = AEnviar
            TxtLoja1NAOOK.Text = "0"
            TxtNEnviados.Text = "0"
            LblAEnviarDados.Visible = False
            Lbl100.Visible = True

            TimerLojas.Enabled = False

            MsgBox(ClsIdioma.Traducoes("Unidades enviadas com sucesso!"), 64, "INFORMAÇÃO")
        End If

        CircularLoja1.RR = increment
        CircularLoja1.Invalidate()
        CircularLoja1.Update()
        CircularLoja1.Refresh()
    End Sub

    ''' <summary>
    ''' The rectangle takes the place of the button image while the mouse is over it. MouseLeave
    ''' puts the image back.
    ''' </summary>
    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover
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

    ''' <summary>
    ''' Hovering any layout panel closes the open submenu panels in the host form.
    ''' </summary>
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover, PnlSuperior.MouseHover, Panel9.MouseHover, Panel8.MouseHover, Panel7.MouseHover, Panel6.MouseHover, Panel5.MouseHover, Panel4.MouseHover, Panel3.MouseHover, PnlSelecao.MouseHover, PnlControlo.MouseHover, Panel2.MouseHover, Panel1.MouseHover
        My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Remove(My.Forms.FrmPrincipalV2.PnlArtigosV2)
        My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Remove(My.Forms.FrmPrincipalV2.PnlFamiliasV2)
        My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Remove(My.Forms.FrmPrincipalV2.PnlUnidadesV2)
        My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Remove(My.Forms.FrmPrincipalV2.PnlTaxasV2)
        My.Forms.FrmPrincipalV2.PnlGlobal.Controls.Remove(My.Forms.FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' The icon and the button image forward to the label handlers, so all of them act as the same
    ''' Concluir button.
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
