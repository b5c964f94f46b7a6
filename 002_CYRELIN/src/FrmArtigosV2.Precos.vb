Imports System.ComponentModel.Design
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class FrmArtigosV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On leaving, the text is parsed and rewritten with the configured number of decimals. Empty
    ''' text, or text that does not parse such as a lone comma, counts as 0, so it is shown as zero.
    ''' For example, 12,5 with two decimals becomes 12,50 under the current culture.
    ''' </summary>
    Private Sub TxtPreco3_Leave(sender As Object, e As EventArgs) Handles TxtPreco3.Leave
        Dim v_preco As Double = 0
        If Not TxtPreco3.Text = "" Then
            ' A dot becomes the culture's decimal mark when the text has none, so 12.5 reads as
            ' 12,5 where the culture uses a comma and stays 12.5 where it uses a dot.
            Double.TryParse(TextoPreco(TxtPreco3.Text), v_preco)
        End If

        ' Values of 999 or more keep the text as typed. A NumberDecimalSeparator outside 0 to 5
        ' also leaves the text unchanged.
        If v_preco < 999 Then
            Select Case ClsIdioma.NumberDecimalSeparator
                Case 0
                    TxtPreco3.Text = v_preco.ToString("N0")
                Case 1
                    TxtPreco3.Text = v_preco.ToString("N1")
                Case 2
                    TxtPreco3.Text = v_preco.ToString("N2")
                Case 3
                    TxtPreco3.Text = v_preco.ToString("N3")
                Case 4
                    TxtPreco3.Text = v_preco.ToString("N4")
                Case 5
                    TxtPreco3.Text = v_preco.ToString("N5")
            End Select
        End If

    End Sub

    Private Sub TxtPreco4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPreco4.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not CStr(e.KeyChar) = Chr(Keys.Back) And Not CStr(e.KeyChar) = "," Then
            e.Handled = True
        End If
        ' Any key other than a second comma, including one rejected above, switches the form into
        ' edit mode.
        If CStr(e.KeyChar) = "," And (InStr(TxtPreco4.Text, ",") > 0) Then
            e.Handled = True
        Else
            ' A new item keeps its own label and is not switched to edit mode.
            If LblArtigoEsq.Text <> ClsIdioma.Traducoes("Novo Artigo") Then
                LblArtigoEsq.Text = ClsIdioma.Traducoes("Editar")
                ClsCores.CorFundo_VermelhoEditar(LblArtigoEsq)
                ClsCores.CorFundo_VermelhoEditar(PnlSuperiorArtigo)
                RSGravar.Visible = True
                PBGrava.Visible = True
                LblGravar.Visible = True
                ChkEnviarPreco.Checked = True
                PBFamGrey.Visible = False
                PBIVAGrey.Visible = False
                PBUnidadesGrey.Visible = False
                PBFamVer.Visible = True
                PBIVAVer.Visible = True
                PBUnidadesVer.Visible = True
            End If
        End If

        ' KeyPress fires before the character reaches the text, so this sees the text without the
        ' key just typed.
        VerificaAlteracoes(sender)
    End Sub

    ''' <summary>
    ''' Prices 1 to 3 take the same keys as price 4: digits, Backspace and one comma.
    ''' </summary>
    Private Sub TxtPreco1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPreco1.KeyPress, TxtPreco2.KeyPress, TxtPreco3.KeyPress
        If Not Char.IsNumber(e.KeyChar) And Not CStr(e.KeyChar) = Chr(Keys.Back) And Not CStr(e.KeyChar) = "," Then
            e.Handled = True
        End If
        If CStr(e.KeyChar) = "," And (InStr(CType(sender, Control).Text, ",") > 0) Then
            e.Handled = True
        Else
            If LblArtigoEsq.Text <> ClsIdioma.Traducoes("Novo Artigo") Then
                LblArtigoEsq.Text = ClsIdioma.Traducoes("Editar")
                ClsCores.CorFundo_VermelhoEditar(LblArtigoEsq)
                ClsCores.CorFundo_VermelhoEditar(PnlSuperiorArtigo)
                RSGravar.Visible = True
                PBGrava.Visible = True
                LblGravar.Visible = True
                ChkEnviarPreco.Checked = True
                PBFamGrey.Visible = False
                PBIVAGrey.Visible = False
                PBUnidadesGrey.Visible = False
                PBFamVer.Visible = True
                PBIVAVer.Visible = True
                PBUnidadesVer.Visible = True
            End If
        End If

        VerificaAlteracoes(sender)
    End Sub

    ''' <summary>
    ''' Prices 1 and 2 are reformatted on leaving, as price 3 is.
    ''' </summary>
    Private Sub TxtPreco1_Leave(sender As Object, e As EventArgs) Handles TxtPreco1.Leave, TxtPreco2.Leave
        Dim TxtPreco As Control = CType(sender, Control)
        Dim v_preco As Double = 0
        If Not TxtPreco.Text = "" Then
            Double.TryParse(TextoPreco(TxtPreco.Text), v_preco)
        End If

        If v_preco < 999 Then
            Select Case ClsIdioma.NumberDecimalSeparator
                Case 0
                    TxtPreco.Text = v_preco.ToString("N0")
                Case 1
                    TxtPreco.Text = v_preco.ToString("N1")
                Case 2
                    TxtPreco.Text = v_preco.ToString("N2")
                Case 3
                    TxtPreco.Text = v_preco.ToString("N3")
                Case 4
                    TxtPreco.Text = v_preco.ToString("N4")
                Case 5
                    TxtPreco.Text = v_preco.ToString("N5")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Enter and Down move to the next field, Up to the previous one.
    ''' </summary>
    Private Sub TxtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodigo.KeyDown, TxtCodEAN.KeyDown,
        TxtDescricao.KeyDown, TxtDescricao2.KeyDown, TxtFam.KeyDown, TxtIva.KeyDown, TxtUnidades.KeyDown,
        TxtPreco1.KeyDown, TxtPreco2.KeyDown, TxtPreco3.KeyDown, TxtPreco4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        End If
        If e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

    Private Sub TxtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodigo.KeyPress, TxtCodEAN.KeyPress,
        TxtDescricao.KeyPress, TxtDescricao2.KeyPress
        VerificaAlteracoes(sender)
    End Sub

    ''' <summary>
    ''' Family, VAT and unit are numeric codes: a SoNumeros result of 0 or 32 drops the key.
    ''' </summary>
    Private Sub TxtFam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtFam.KeyPress, TxtIva.KeyPress, TxtUnidades.KeyPress
        Dim charac As Short = Asc(e.KeyChar)
        charac = SoNumeros(charac)
        If charac = 0 Or charac = 32 Then e.Handled = True Else VerificaAlteracoes(sender)
    End Sub

    Private Sub TxtPreco4_Leave(sender As Object, e As EventArgs) Handles TxtPreco4.Leave
        Dim v_preco As Double = 0
        If Not TxtPreco4.Text = "" Then
            Double.TryParse(TextoPreco(TxtPreco4.Text), v_preco)
        End If

        If v_preco < 999 Then
            Select Case ClsIdioma.NumberDecimalSeparator
                Case 0
                    TxtPreco4.Text = v_preco.ToString("N0")
                Case 1
                    TxtPreco4.Text = v_preco.ToString("N1")
                Case 2
                    TxtPreco4.Text = v_preco.ToString("N2")
                Case 3
                    TxtPreco4.Text = v_preco.ToString("N3")
                Case 4
                    TxtPreco4.Text = v_preco.ToString("N4")
                Case 5
                    TxtPreco4.Text = v_preco.ToString("N5")
            End Select
        End If
    End Sub

    Private Shared Function TextoPreco(texto As String) As String
        Dim vsep As String = Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
        If Not texto.Contains(vsep) Then texto = texto.Replace(".", vsep)
        Return texto
    End Function

End Class
