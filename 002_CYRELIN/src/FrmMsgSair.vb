Public Class FrmMsgSair

    Public idioma As String
    Private Sub FrmMsgSair_Load(sender As Object, e As EventArgs) Handles Me.Load
        idioma = My.Settings.Linguagem
        My.Settings.Save()

        ClsIdioma.Traducoes("")
        ClsRoundForms.ArredondaForm(Me)
        ClsRoundObjetos.ArredondaObjetos(BtnConfirmar)
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        Me.lblSuperior.Text = ClsIdioma.Traducoes("ATENÇÃO")
        lblMsg.Text = ClsIdioma.Traducoes("Deseja fechar o Software?")
        BtnConfirmar.Text = ClsIdioma.Traducoes("Confirmar")
        BtnCancelar.Text = ClsIdioma.Traducoes("Cancelar")
        BtnConfirmar.Select()
        Me.CenterToScreen()
        Me.CenterToParent()
    End Sub

    ''' <summary>
    ''' Both branches end the process with exit code 0.
    ''' </summary>
    Private Sub BtnConfirmar_Click(sender As Object, e As EventArgs) Handles BtnConfirmar.Click


        If My.Settings.BackupAuto = True Then
            ' Stopped so its ticks are not handled by the DoEvents calls during the backup.
            FrmPrincipalV2.TimerRelogio.Enabled = False
            lblSuperior.Text = ClsIdioma.Traducoes("A realizar cópia de segurança automática")
            Dim pic As New PictureBox
            pic.Image = New Bitmap(My.Resources.adicionar_dep_16x16)
            Me.Controls.Add(pic)
            ' DoEvents lets the new header text repaint before the backup calls block the UI
            ' thread.
            Application.DoEvents()
            Call ClsBackup.Verificar()
            Application.DoEvents()
            Call ClsBackup.CompressZipBD()

            ' Hide the tray icon first, because Environment.Exit skips normal form disposal and a
            ' visible icon can linger in the notification area.
            FrmPrincipalV2.IconSystemTray.Visible = False
            Me.Dispose()
            Environment.Exit(0)
        Else
            FrmPrincipalV2.IconSystemTray.Visible = False
            Me.Dispose()
            Environment.Exit(0)
        End If
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()

    End Sub
End Class
