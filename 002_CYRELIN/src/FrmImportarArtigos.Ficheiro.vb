Imports System.IO

Partial Public Class FrmImportarArtigos
    Inherits System.Windows.Forms.Form

    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click

        FrmPrincipal.Close()

        'Get all controls from PnlGlobal.
        Dim count As Integer = 0
        Dim strArray() As String = {""}
        ' Names are gathered first and removed in a second pass, so the Controls collection is not
        ' changed while it is being enumerated.
        For Each ctr In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve strArray(count)
            strArray(count) = ctr.name
            count += 1
        Next

        'Remover todos os Uc do Pnl.
        If count > 0 Then
            For i As Integer = LBound(strArray) To UBound(strArray)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(strArray(i), True).Length > 0 Then
                    Dim ctl As Control = FrmPrincipalV2.PnlGlobal.Controls(strArray(i))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(strArray(i))
                    If TypeOf ctl Is Form AndAlso ctl IsNot Me Then ctl.Dispose()
                End If
            Next
        End If


        If MdlGeral.FormIsOpen(My.Application.OpenForms, GetType(FrmOrganigramaV3)) = True Then
            ' A Form must have TopLevel False before it can be added to a control collection;
            ' otherwise Add throws.
            Dim NewChildform As New FrmOrganigramaV3
            NewChildform.TopLevel = False
            NewChildform.AutoSize = True
            NewChildform.Dock = DockStyle.Fill

            FrmPrincipalV2.PnlGlobal.Controls.Add(NewChildform)
            NewChildform.Show()
        Else

            Dim NewChildform As New FrmOrganigramaV3
            NewChildform.TopLevel = False
            NewChildform.AutoSize = True
            NewChildform.Dock = DockStyle.Fill

            FrmPrincipalV2.PnlGlobal.Controls.Add(NewChildform)
            NewChildform.Show()
        End If

        ' Returns the main navigation bar to its home state, with Home in red and Empresa and
        ' Config in grey.
        FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
        ClsCores.CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)
        FrmPrincipalV2.PBConfig.Image = My.Resources.Config_dark
        ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBConfig)
        FrmPrincipal.Close()
    End Sub

    'Cancelamento do Form
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        ' The picture handlers reuse the label handler; its EventArgs is not read, so Nothing is
        ' passed.
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    'Tooltips.
    Private Sub TimerPopUps_Tick(sender As Object, e As EventArgs) Handles TimerPopUps.Tick
        TTInfo.SetToolTip(PBOpenFile, ClsIdioma.Traducoes("Importar ficheiro"))

        ' While the load label has this red background, the load outline stays hidden even if the
        ' mouse passes over it.
        If LblCarregarFicheiro.BackColor = Color.FromArgb(196, 34, 33) Then
            RSCarregarFicheiro.Visible = False
        End If
    End Sub

    'Leitura do ficheiro.
    Private Sub LblCarregarFicheiro_Click(sender As Object, e As EventArgs) Handles LblCarregarFicheiro.Click
        ' The check trims, so a separator made only of spaces counts as empty and cannot be used.
        If TxtSeparador.Text.Trim = "" Then
            MsgBox(ClsIdioma.Traducoes("Indique qual o separador a usar") + "!", vbInformation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
            TxtSeparador.Text = ""
            TxtSeparador.Select()
            Exit Sub
        End If

        If LblSelectFile.Text.Trim = "" Then
            MsgBox(ClsIdioma.Traducoes("Indique qual o ficheiro a importar") + "!", vbInformation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
            Me.Select()

            Exit Sub
        End If

        If TxtSeparador.Text.Trim <> "" And LblSelectFile.Text.Trim <> "" Then
            My.Settings.PathFile = LblSelectFile.Text.Trim
            My.Settings.Save()
            PnlMeio.Visible = True
            DGVArtigos.Visible = True
            ClsCores.CorFundo_Vermelho(LblCarregarFicheiro)
            ClsCores.CorTextos_Branco(LblCarregarFicheiro)
            RSCarregarFicheiro.Visible = False
            PBImportarNormal.Visible = True
            PBImportar.Visible = True
            LblImportar.Visible = True
            ' Clearing first keeps a second load from appending to the rows of the previous one.
            DGVArtigos.Rows.Clear()

            Dim count As Long = 0

            Dim TextLine As String = ""

            ' The file read is the dialog's last choice; the label text only gates entry and is
            ' what gets saved to settings.
            If File.Exists(OpenFileDialog1.FileName) Then

                Dim fs As FileStream
                Try
                    ' Opening with FileShare.None fails with IOException while any other process
                    ' holds the file open, so this probe detects a locked file before reading. The
                    ' stream is closed at once so the reader below can open the file.
                    fs = File.Open(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read, FileShare.None)
                    fs.Close()
                    fs.Dispose()
                    fs = Nothing
                Catch ex As Exception
                    ' A locked file, or one that cannot be opened, puts the window back in its pre-load
                    ' state: grid and import buttons hidden, load label white again.
                    PBImportarNormal.Visible = False
                    PBImportar.Visible = False
                    LblImportar.Visible = False
                    PnlMeio.Visible = False
                    DGVArtigos.Visible = False
                    ClsCores.CorFundo_Branco(LblCarregarFicheiro)
                    ClsCores.CorTextos_Preto(LblCarregarFicheiro)
                    RSCarregarFicheiro.Visible = False
                    If TypeOf ex Is IOException Then
                        MsgBox(ClsIdioma.Traducoes("O ficheiro indicado encontra-se aberto por outro processo") + "!", vbInformation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
                    Else
                        MsgBox(ex.Message, vbExclamation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
                    End If
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End Try


                LblContadorDesi.Visible = True
                LblContador.Visible = True
                Me.Cursor = Cursors.WaitCursor
                My.Application.DoEvents()

                ' StreamReader uses UTF-8 by default and switches encoding only if the file starts
                ' with a byte order mark.
                Dim Ler As StreamReader = New StreamReader(OpenFileDialog1.FileName)

                Dim StrArray() As String
                'Adicionado no DGV onde estará Label.
                Dim count2 As Integer

                ' Peek returns -1 only at end of stream, so a final newline does not produce an
                ' extra empty line.
                While Ler.Peek <> -1

                    count += 1
                    TextLine = Ler.ReadLine()
                    ' DoEvents lets the counter and grid repaint during a long read, and also lets
                    ' clicks run before the loop ends.
                    My.Application.DoEvents()

                    ' Every line must contain the separator. The first line without it, a blank
                    ' line included, stops the whole load. Rows already added stay in the grid
                    ' until the next load clears it.
                    If TextLine.Contains(TxtSeparador.Text) Then
                        ' Each piece fills the grid columns left to right, so "123;Caneta;2.5"
                        ' split on ";" gives three cells.
                        StrArray = Split(TextLine.Trim, TxtSeparador.Text.Trim)
                        DGVArtigos.Rows.Add(StrArray)
                        count2 = count2 + 1
                        LblContador.Text = count2
                        My.Application.DoEvents()
                    Else
                        Ler.Close()
                        PnlMeio.Visible = False
                        DGVArtigos.Visible = False
                        PBImportarNormal.Visible = False
                        PBImportar.Visible = False
                        LblImportar.Visible = False
                        ClsCores.CorFundo_Branco(LblCarregarFicheiro)
                        ClsCores.CorTextos_Preto(LblCarregarFicheiro)
                        ' The separator is cleared so the user must enter it again before
                        ' retrying.
                        TxtSeparador.Text = ""
                        LblContadorDesi.Visible = False
                        LblContador.Visible = False
                        MsgBox(ClsIdioma.Traducoes("O separador indicado, não corresponde ao separador existente no ficheiro") + "!", vbInformation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        ' count is the 1-based number of the offending line. In a file whose third
                        ' line lacks the separator, this reports Linha: 3 after two rows were
                        ' added.
                        MsgBox(ClsIdioma.Traducoes("Verifique os dados presentes no ficheiro na Linha") + ": " & count, vbExclamation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                    DGVArtigos.Select()
                    TxtNumeros.Text = "1 " & ClsIdioma.Traducoes("a") & " 8"
                    LblContador.Visible = True

                End While
                Ler.Close()
                Me.Cursor = Cursors.Default
            Else
                MsgBox(ClsIdioma.Traducoes("O ficheiro indicado não existe") + "!", vbInformation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
                DGVArtigos.Visible = False
                Me.Cursor = Cursors.Default
            End If
        Else
            MsgBox(ClsIdioma.Traducoes("O ficheiro indicado não existe") + "!", vbInformation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
            Me.Cursor = Cursors.Default
        End If
    End Sub

    'Combos 1,2,3,4.
    Private Sub PBMostrarColuna1_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna1.Click
        CmbColuna1.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna2_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna2.Click
        CmbColuna2.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna3_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna3.Click
        CmbColuna3.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna4_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna4.Click
        CmbColuna4.DroppedDown = True
    End Sub

    'Ir para pasta para seleccionar o ficheiro a ser carregado.
    Private Sub PBOpenFile_Click(sender As Object, e As EventArgs) Handles PBOpenFile.Click
        ' GetFullPath of "\" gives the root of the current drive. If the current directory is
        ' C:\App, the dialog starts at C:\.
        Dim DirecDefault As String = "\"
        Dim DirecAtual As String = ""
        If My.Settings.PathFile = "" Then
            DirecAtual = IO.Path.GetFullPath(DirecDefault)
        Else
            ' The saved value is the full path of the last loaded file; its folder is used as the
            ' dialog's starting point.
            DirecAtual = IO.Path.GetDirectoryName(My.Settings.PathFile)
        End If
        OpenFileDialog1.InitialDirectory = DirecAtual
        OpenFileDialog1.Filter = ClsIdioma.Traducoes("Ficheiros de Texto") & " |*.txt;*.csv"
        ' The process current directory is restored after the dialog closes. That keeps the drive
        ' root used above stable.
        OpenFileDialog1.RestoreDirectory = True
        ' Any result other than Cancel replaces the selected file name.
        If OpenFileDialog1.ShowDialog <> DialogResult.Cancel Then
            LblSelectFile.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub PBCarregarFicheiro_Click(sender As Object, e As EventArgs) Handles PBCarregarFicheiro.Click
        LblCarregarFicheiro_Click(LblCarregarFicheiro, Nothing)
    End Sub
    'Cancelar.
    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs) Handles LblCancelar.MouseHover
        ' Hovering swaps the plain icon for the red outline; MouseLeave swaps them back.
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs) Handles LblCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs)

    End Sub

    'Importar.
    Private Sub LblImportar_MouseHover(sender As Object, e As EventArgs) Handles LblImportar.MouseHover
        ClsCores.CorBorder_Vermelho(RSImportarVer)
        RSImportarVer.Visible = True
        PBImportarNormal.Visible = False
    End Sub

    Private Sub PictureBox9_MouseHover(sender As Object, e As EventArgs) Handles PBImportar.MouseHover
        ClsCores.CorBorder_Vermelho(RSImportarVer)
        RSImportarVer.Visible = True
        PBImportarNormal.Visible = False
    End Sub

    Private Sub PBImportarVer_MouseHover(sender As Object, e As EventArgs) Handles RSImportarVer.MouseHover
        ClsCores.CorBorder_Vermelho(RSImportarVer)
        RSImportarVer.Visible = True
        PBImportarNormal.Visible = False
    End Sub

    Private Sub LblImportar_MouseLeave(sender As Object, e As EventArgs) Handles LblImportar.MouseLeave
        RSImportarVer.Visible = False
        PBImportarNormal.Visible = True
    End Sub

    Private Sub PictureBox9_MouseLeave(sender As Object, e As EventArgs) Handles PBImportar.MouseLeave
        RSImportarVer.Visible = False
        PBImportarNormal.Visible = True
    End Sub

    Private Sub PBReceber_MouseHover(sender As Object, e As EventArgs) Handles PBImportarNormal.MouseHover
        ClsCores.CorBorder_Vermelho(RSImportarVer)
        RSImportarVer.Visible = True
        PBImportarNormal.Visible = False
    End Sub

    Private Sub PBReceber_MouseLeave(sender As Object, e As EventArgs) Handles PBImportarNormal.MouseLeave
        RSImportarVer.Visible = False
        PBImportarNormal.Visible = True
    End Sub

End Class
