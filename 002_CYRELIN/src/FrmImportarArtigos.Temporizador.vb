Partial Public Class FrmImportarArtigos
    Inherits System.Windows.Forms.Form

#Region "VARIAVEIS DEMO"
#End Region

#Region "TEMPORIZADOR"

    Sub Lbl1_Click(sender As Object, e As EventArgs) Handles Lbl1.Click
        ' Interval clicks do nothing unless ChkAuto is checked, so no setting changes and no timer
        ' starts while automatic mode is off.
        If ChkAuto.Checked = True Then
            'INTERVAL OF 5 min
            TimerDemo.Stop()
            ' Both timers stop before new values are set. Otherwise a tick from the earlier choice
            ' could fire, or redraw the countdown against the old TargetDT, between these steps.
            TmrCountDown.Stop()

            Label1.Text = "00:00"

            'ABILITA A DEMO
            My.Settings.TempoDemos = "5"
            My.Settings.ChkDemo = True
            My.Settings.VCInformacao = True

            'PATHFILE
            If LblSelectFile.Text <> "" Then
                My.Settings.PathFileDemos = LblSelectFile.Text
            End If

            ' The settings are saved before the timers start, so the chosen interval and file are
            ' kept even if the form closes before the first run.
            My.Settings.Save()

            PBChkVer.Visible = True
            LblIndicatempo.Visible = True
            PnlTempo.Visible = False

            LblIndicatempo.Text = ClsIdioma.Traducoes("5 min. em 5 min.")

            ' CDbl("5") gives 5 minutes, which is 300,000 ms.
            TimerDemo.Interval = CInt(TimeSpan.FromMinutes(CDbl("5")).TotalMilliseconds)
            TimerDemo.Start()

            'COUNT
            TmrCountDown.Interval = 500
            ' CountDownFrom and TargetDT are set right after TimerDemo starts, so the countdown
            ' ends about when TimerDemo first ticks. For example, a click at 10:00:00 gives a
            ' TargetDT of 10:05:00.
            CountDownFrom = TimeSpan.FromMinutes(CDbl("5"))
            TargetDT = Date.Now.Add(CountDownFrom)
            TmrCountDown.Start()
        End If
    End Sub

    Sub Lbl2_Click(sender As Object, e As EventArgs) Handles Lbl2.Click
        If ChkAuto.Checked = True Then
            'INTERVAL OF 10 min
            TimerDemo.Stop()
            TmrCountDown.Stop()

            Label1.Text = "00:00"

            'ABILITA A DEMO
            My.Settings.TempoDemos = "10"
            My.Settings.ChkDemo = True
            My.Settings.VCInformacao = True

            'PATHFILE
            If LblSelectFile.Text <> "" Then
                My.Settings.PathFileDemos = LblSelectFile.Text
            End If

            My.Settings.Save()

            PBChkVer.Visible = True
            LblIndicatempo.Visible = True
            PnlTempo.Visible = False

            LblIndicatempo.Text = ClsIdioma.Traducoes("10 min. em 10 min.")

            TimerDemo.Interval = CInt(TimeSpan.FromMinutes(CDbl("10")).TotalMilliseconds)
            TimerDemo.Start()

            'COUNT
            TmrCountDown.Interval = 500
            CountDownFrom = TimeSpan.FromMinutes(CDbl("10"))
            TargetDT = Date.Now.Add(CountDownFrom)
            TmrCountDown.Start()
        End If
    End Sub

    Sub Lbl3_Click(sender As Object, e As EventArgs) Handles Lbl3.Click
        If ChkAuto.Checked = True Then
            'INTERVAL OF 30 MIN
            TimerDemo.Stop()
            TmrCountDown.Stop()

            Label1.Text = "00:00"

            'ABILITA A DEMO
            My.Settings.TempoDemos = "30"
            My.Settings.ChkDemo = True
            My.Settings.VCInformacao = True

            'PATHFILE
            If LblSelectFile.Text <> "" Then
                My.Settings.PathFileDemos = LblSelectFile.Text
            End If

            My.Settings.Save()

            PBChkVer.Visible = True
            LblIndicatempo.Visible = True
            PnlTempo.Visible = False

            LblIndicatempo.Text = ClsIdioma.Traducoes("30 min. em 30 min.")

            TimerDemo.Interval = CInt(TimeSpan.FromMinutes(CDbl("30")).TotalMilliseconds)
            TimerDemo.Start()

            'COUNT
            TmrCountDown.Interval = 500
            CountDownFrom = TimeSpan.FromMinutes(CDbl("30"))
            TargetDT = Date.Now.Add(CountDownFrom)
            TmrCountDown.Start()
        End If
    End Sub

    Sub Lbl4_Click(sender As Object, e As EventArgs) Handles Lbl4.Click
        If ChkAuto.Checked = True Then
            'INTERVAL OF 60 MIN
            TimerDemo.Stop()
            TmrCountDown.Stop()

            Label1.Text = "00:00"

            'ABILITA A DEMO
            My.Settings.TempoDemos = "60"
            My.Settings.ChkDemo = True
            My.Settings.VCInformacao = True

            'PATHFILE
            If LblSelectFile.Text <> "" Then
                My.Settings.PathFileDemos = LblSelectFile.Text
            End If

            My.Settings.Save()

            PBChkVer.Visible = True
            LblIndicatempo.Visible = True
            PnlTempo.Visible = False

            LblIndicatempo.Text = ClsIdioma.Traducoes("1 hora em 1 hora")

            TimerDemo.Interval = CInt(TimeSpan.FromMinutes(CDbl("60")).TotalMilliseconds)
            TimerDemo.Start()

            'COUNT
            TmrCountDown.Interval = 500
            CountDownFrom = TimeSpan.FromMinutes(CDbl("60"))
            TargetDT = Date.Now.Add(CountDownFrom)
            TmrCountDown.Start()
        End If
    End Sub

    Sub Lbl5_Click(sender As Object, e As EventArgs) Handles Lbl5.Click
        If ChkAuto.Checked = True Then
            'INTERVAL OF 2 HOURS
            TimerDemo.Stop()
            TmrCountDown.Stop()

            Label1.Text = "00:00"

            'ABILITA A DEMO
            My.Settings.TempoDemos = "2"
            My.Settings.ChkDemo = True
            My.Settings.VCInformacao = True

            'PATHFILE
            If LblSelectFile.Text <> "" Then
                My.Settings.PathFileDemos = LblSelectFile.Text
            End If

            My.Settings.Save()

            PBChkVer.Visible = True
            LblIndicatempo.Visible = True
            PnlTempo.Visible = False

            LblIndicatempo.Text = ClsIdioma.Traducoes("2 horas em 2 horas")

            ' Timer.Interval is an Integer of milliseconds, so CInt must fit in Int32. Two hours
            ' is 7,200,000 ms, far below the limit of about 24.8 days.
            TimerDemo.Interval = CInt(TimeSpan.FromHours(CDbl("2")).TotalMilliseconds)
            TimerDemo.Start()

            'COUNT
            TmrCountDown.Interval = 500
            CountDownFrom = TimeSpan.FromHours(CDbl("2"))
            TargetDT = Date.Now.Add(CountDownFrom)
            TmrCountDown.Start()
        End If
    End Sub

    Sub Lbl6_Click(sender As Object, e As EventArgs) Handles Lbl6.Click
        If ChkAuto.Checked = True Then
            'INTERVAL OF 1 MIN
            TimerDemo.Stop()
            TmrCountDown.Stop()

            Label1.Text = "00:00"

            'ABILITA A DEMO
            My.Settings.TempoDemos = "1"
            My.Settings.ChkDemo = True
            My.Settings.VCInformacao = True

            'PATHFILE
            If LblSelectFile.Text <> "" Then
                My.Settings.PathFileDemos = LblSelectFile.Text
            End If

            My.Settings.Save()

            PBChkVer.Visible = True
            LblIndicatempo.Visible = True
            PnlTempo.Visible = False

            LblIndicatempo.Text = ClsIdioma.Traducoes("1 min. em 1 min.")

            TimerDemo.Interval = CInt(TimeSpan.FromMinutes(CDbl("1")).TotalMilliseconds)
            TimerDemo.Start()

            'COUNT
            TmrCountDown.Interval = 500
            CountDownFrom = TimeSpan.FromMinutes(CDbl("1"))
            TargetDT = Date.Now.Add(CountDownFrom)
            TmrCountDown.Start()
        End If
    End Sub

    Private Sub Lbl1_MouseHover(sender As Object, e As EventArgs) Handles Lbl1.MouseHover
        ' The grey background set on hover is undone by the matching MouseLeave handler, which
        ' sets it back to white.
        ClsCores.CorFundo_Cinza(Lbl1)
    End Sub
    Private Sub Lbl2_MouseHover(sender As Object, e As EventArgs) Handles Lbl2.MouseHover
        ClsCores.CorFundo_Cinza(Lbl2)
    End Sub
    Private Sub Lbl3_MouseHover(sender As Object, e As EventArgs) Handles Lbl3.MouseHover
        ClsCores.CorFundo_Cinza(Lbl3)
    End Sub
    Private Sub Lbl4_MouseHover(sender As Object, e As EventArgs) Handles Lbl4.MouseHover
        ClsCores.CorFundo_Cinza(Lbl4)
    End Sub
    Private Sub Lbl5_MouseHover(sender As Object, e As EventArgs) Handles Lbl5.MouseHover
        ClsCores.CorFundo_Cinza(Lbl5)
    End Sub
    Private Sub Lbl6_MouseHover(sender As Object, e As EventArgs) Handles Lbl6.MouseHover
        ClsCores.CorFundo_Cinza(Lbl6)
    End Sub

    Private Sub Lbl1_MouseLeave(sender As Object, e As EventArgs) Handles Lbl1.MouseLeave
        ClsCores.CorFundo_Branco(Lbl1)
    End Sub
    Private Sub Lbl2_MouseLeave(sender As Object, e As EventArgs) Handles Lbl2.MouseLeave
        ClsCores.CorFundo_Branco(Lbl2)
    End Sub
    Private Sub Lbl3_MouseLeave(sender As Object, e As EventArgs) Handles Lbl3.MouseLeave
        ClsCores.CorFundo_Branco(Lbl3)
    End Sub
    Private Sub Lbl4_MouseLeave(sender As Object, e As EventArgs) Handles Lbl4.MouseLeave
        ClsCores.CorFundo_Branco(Lbl4)
    End Sub
    Private Sub Lbl5_MouseLeave(sender As Object, e As EventArgs) Handles Lbl5.MouseLeave
        ClsCores.CorFundo_Branco(Lbl5)
    End Sub
    Private Sub Lbl6_MouseLeave(sender As Object, e As EventArgs) Handles Lbl6.MouseLeave
        ClsCores.CorFundo_Branco(Lbl6)
    End Sub

    ''' <summary>
    ''' This turns automatic mode off. It clears the saved flags, stops both timers and hides the
    ''' interval controls.
    ''' </summary>
    Private Sub PBChkVer_Click(sender As Object, e As EventArgs) Handles PBChkVer.Click
        'MODO DEMO DESATIVO
        PBChkVer.Visible = False
        ChkAuto.Checked = False
        ' ChkAuto is enabled again so the user can switch automatic mode back on.
        ChkAuto.Enabled = True
        My.Settings.ChkDemo = False 'DISABLE DEMO
        My.Settings.TempoDemos = "9"
        My.Settings.VCInformacao = False

        ' This uses the default instance of FrmPrincipalV2, so the label is cleared on that
        ' instance only.
        FrmPrincipalV2.LblInformacao.Text = ""

        My.Settings.Save()

        LblIndicatempo.Visible = False
        PnlTempo.Visible = False
        TimerDemo.Stop()
        TmrCountDown.Stop()

        Label1.Text = "00:00:00"
        ' Focus moves to the form because PBChkVer, the control just clicked, is now hidden.
        MyBase.Select()

    End Sub
#End Region

End Class
