Partial Public Class FrmArtigos
    Inherits System.Windows.Forms.Form

    Private Sub TxtPSIVA4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPSIVA4.KeyPress
        ' After closing, focus goes back to the main form's panel. Escape is not a digit, so the
        ' filter below also swallows the key.
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        ' Digits, backspace and the comma are the only keys let through. The comma is the
        ' only decimal separator accepted.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
    End Sub

    Private Sub TxtCodFornecedor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodFornecedor.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        Dim KeyNumber As Int16
        KeyNumber = Asc(e.KeyChar)
        ' A zero result from SoNumeros means the key is rejected.
        KeyNumber = SoNumeros(KeyNumber)
        If KeyNumber = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub DGVFamilias_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DGVFamilias.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub DGVArtigos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DGVArtigos.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub DGVCBarras_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DGVCBarras.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub TxtNutrientes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNutrientes.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        Dim KeyNumber As Int16
        KeyNumber = Asc(e.KeyChar)
        KeyNumber = SoNumeros(KeyNumber)
        If KeyNumber = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtIngredientes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtIngredientes.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        Dim KeyNumber As Int16
        KeyNumber = Asc(e.KeyChar)
        KeyNumber = SoNumeros(KeyNumber)
        If KeyNumber = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtBalanca_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtBalanca.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        Dim KeyNumber As Int16
        KeyNumber = Asc(e.KeyChar)
        KeyNumber = SoNumeros(KeyNumber)
        If KeyNumber = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtTara_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtTara.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
    End Sub

    Private Sub TxtQtdmin_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtQtdmin.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
    End Sub

    Private Sub TxtQtdDef_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtQtdDef.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
    End Sub

    Private Sub TxtQtdMax_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtQtdMax.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
    End Sub

    Private Sub TxtEtiqueta_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtEtiqueta.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        Dim KeyNumber As Int16
        KeyNumber = Asc(e.KeyChar)
        KeyNumber = SoNumeros(KeyNumber)
        If KeyNumber = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtValidade1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtValidade1.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        Dim KeyNumber As Int16
        KeyNumber = Asc(e.KeyChar)
        KeyNumber = SoNumeros(KeyNumber)
        If KeyNumber = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtValidade2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtValidade2.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        Dim KeyNumber As Int16
        KeyNumber = Asc(e.KeyChar)
        KeyNumber = SoNumeros(KeyNumber)
        If KeyNumber = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtDescCodBarras_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescCodBarras.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub TxtCodBarras_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodBarras.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        Dim KeyNumber As Int16
        KeyNumber = Asc(e.KeyChar)
        KeyNumber = SoNumeros(KeyNumber)
        If KeyNumber = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtTaraPercentagem_TextChanged(sender As Object, e As EventArgs) Handles TxtTaraPercentagem.TextChanged
        ' Assigning Text raises TextChanged again. The second pass settles because Val reads only
        ' the leading digits: "15" becomes 0.15, which shows as "15%", and Val("15%") gives 15
        ' again. An empty field becomes "0%". Val stops at a comma, so "12,5" is treated as 12.
        TxtTaraPercentagem.Text = Format(Val(TxtTaraPercentagem.Text) / 100, "#0%")
        ' This keeps the caret just before the trailing "%", so the next digit joins the number.
        ' For example, typing 5 into "15%" gives "155%".
        TxtTaraPercentagem.SelectionStart = Len(TxtTaraPercentagem.Text) - 1
    End Sub

    Private Sub TxtDesconto_TextChanged(sender As Object, e As EventArgs) Handles TxtDesconto.TextChanged
        TxtDesconto.Text = Format(Val(TxtDesconto.Text) / 100, "#0%")
        TxtDesconto.SelectionStart = Len(TxtDesconto.Text) - 1
    End Sub

    Private Sub TxtPreco1_Leave(sender As Object, e As EventArgs) Handles TxtPreco1.Leave
        Dim iva As String = ""
        Dim Pr As String
        If Trim(LblValorIva.Text) <> "" Then
            ' Only the last character of the label is dropped before CInt reads the rate.
            iva = LblValorIva.Text.Substring(0, Me.LblValorIva.Text.Length - 1)
        End If
        If (iva <> "") And (Me.TxtPreco1.Text <> "") Then
            ' Dots become commas before the implicit string-to-number conversion, which reads a
            ' comma as the decimal separator. Net = gross / (1 + rate/100): 12,30 at rate 23 gives
            ' 12,30 / 1,23 = 10,00.
            Pr = (Me.TxtPreco1.Text.Replace(".", ",") / ((CInt(iva) / 100) + 1))
            ' The net price is rounded to the number of decimals EmprCDecimais returns.
            Pr = FormatNumber(CDbl(Pr), EmprCDecimais())
            TxtPreco1.Text = TxtPreco1.Text
            BtnMargem1.Text = TxtPreco1.Text
            TxtPSIVA1.Text = Pr
        Else
            TxtPreco1.Text = TxtPreco1.Text
            BtnMargem1.Text = TxtPreco1.Text
            If (iva <> "") And (Me.TxtPreco1.Text <> "") Then
                Pr = (Me.TxtPreco1.Text / ((CInt(iva) / 100) + 1))
            Else
                Pr = Me.TxtPreco1.Text
            End If
            TxtPSIVA1.Text = Pr
        End If
        ' This field is left Gainsboro whichever branch ran.
        TxtPreco1.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' This runs on every text change, not on leaving the field as tier 1 does. Each keystroke
    ''' therefore rewrites the net price and the button.
    ''' </summary>
    Private Sub TxtPreco2_TextChanged(sender As Object, e As EventArgs) Handles TxtPreco2.TextChanged
        Dim iva As String = ""
        Dim Pr As String
        If Trim(LblValorIva.Text) <> "" Then
            iva = LblValorIva.Text.Substring(0, Me.LblValorIva.Text.Length - 1)
        End If
        If (iva <> "") And (Me.TxtPreco2.Text <> "") Then
            Pr = (Me.TxtPreco2.Text.Replace(".", ",") / ((CInt(iva) / 100) + 1))
            Pr = FormatNumber(CDbl(Pr), EmprCDecimais())
            TxtPreco2.Text = TxtPreco2.Text
            BtnMargem2.Text = TxtPreco2.Text
            TxtPSIVA2.Text = Pr
        Else
            TxtPreco2.Text = TxtPreco2.Text
            BtnMargem2.Text = TxtPreco2.Text
            If (iva <> "") And (Me.TxtPreco2.Text <> "") Then
                Pr = (Me.TxtPreco2.Text / ((CInt(iva) / 100) + 1))
            Else
                Pr = Me.TxtPreco2.Text
            End If
            TxtPSIVA2.Text = Pr
        End If
        TxtPreco2.BackColor = Color.Gainsboro
    End Sub

    Private Sub TxtPreco3_TextChanged(sender As Object, e As EventArgs) Handles TxtPreco3.TextChanged
        Dim iva As String = ""
        Dim Pr As String

        If Trim(LblValorIva.Text) <> "" Then
            iva = LblValorIva.Text.Substring(0, Me.LblValorIva.Text.Length - 1)
        End If

        If (iva <> "") And (Me.TxtPreco3.Text <> "") Then
            Pr = (Me.TxtPreco3.Text.Replace(".", ",") / ((CInt(iva) / 100) + 1))
            Pr = FormatNumber(CDbl(Pr), EmprCDecimais())
            TxtPreco3.Text = TxtPreco3.Text
            BtnMargem3.Text = TxtPreco3.Text
            TxtPSIVA3.Text = Pr
        Else
            TxtPreco3.Text = TxtPreco3.Text
            BtnMargem3.Text = TxtPreco3.Text
            If (iva <> "") And (Me.TxtPreco3.Text <> "") Then
                Pr = (Me.TxtPreco3.Text / ((CInt(iva) / 100) + 1))
            Else
                Pr = Me.TxtPreco3.Text
            End If
            TxtPSIVA3.Text = Pr
        End If
        TxtPreco3.BackColor = Color.Gainsboro
    End Sub
    Private Sub TxtPreco4_TextChanged(sender As Object, e As EventArgs) Handles TxtPreco4.TextChanged
        Dim iva As String = ""
        Dim Pr As String
        If Trim(LblValorIva.Text) <> "" Then
            iva = LblValorIva.Text.Substring(0, Me.LblValorIva.Text.Length - 1)
        End If
        If (iva <> "") And (Me.TxtPreco4.Text <> "") Then
            Pr = (Me.TxtPreco4.Text.Replace(".", ",") / ((CInt(iva) / 100) + 1))
            Pr = FormatNumber(CDbl(Pr), EmprCDecimais())
            TxtPreco4.Text = TxtPreco4.Text
            BtnMargem4.Text = TxtPreco4.Text
            TxtPSIVA4.Text = Pr
        Else
            TxtPreco4.Text = TxtPreco4.Text
            BtnMargem4.Text = TxtPreco4.Text
            If (iva <> "") And (Me.TxtPreco4.Text <> "") Then
                Pr = (Me.TxtPreco4.Text / ((CInt(iva) / 100) + 1))
            Else
                Pr = Me.TxtPreco4.Text
            End If
            TxtPSIVA4.Text = Pr
        End If
        TxtPreco4.BackColor = Color.Gainsboro
    End Sub

    Private Sub TxtPSIVA1_Leave(sender As Object, e As EventArgs) Handles TxtPSIVA1.Leave
        Dim iva As String = ""
        If Trim(LblValorIva.Text) <> "" Then
            iva = LblValorIva.Text.Substring(0, Me.LblValorIva.Text.Length - 1)
        End If
        If (iva <> "") And (Me.TxtPSIVA1.Text <> "") Then
            Dim V As String = TxtPSIVA1.Text
            V = FormatNumber(CDbl(V), EmprCDecimais())
            TxtPSIVA1.Text = V
            ' Gross = net × (1 + rate/100): 10,00 at rate 23 gives 12,30. The net value has
            ' already been rounded to EmprCDecimais decimals at this point, so the gross price is
            ' computed from that rounded figure.
            Dim V2 As String = V * ((CInt(iva) / 100) + 1)
            V2 = FormatNumber(CDbl(V2), EmprCDecimais())
            ' The button and the price field both receive the same rounded price with VAT.
            BtnMargem1.Text = V2
            TxtPreco1.Text = V2
        Else
            ' With no rate or an empty net price, the price field is restored from the button,
            ' which holds the last price with VAT.
            TxtPreco1.Text = BtnMargem1.Text
            TxtPSIVA1.Text = TxtPSIVA1.Text
        End If
        TxtPSIVA1.BackColor = Color.Gainsboro
    End Sub

    Private Sub TxtPSIVA2_Leave(sender As Object, e As EventArgs) Handles TxtPSIVA2.Leave
        Dim iva As String = ""
        If Trim(LblValorIva.Text) <> "" Then
            iva = LblValorIva.Text.Substring(0, Me.LblValorIva.Text.Length - 1)
        End If
        If (iva <> "") And (Me.TxtPSIVA2.Text <> "") Then
            Dim V As String = TxtPSIVA2.Text
            V = FormatNumber(CDbl(V), EmprCDecimais())
            TxtPSIVA2.Text = V
            Dim V2 As String = V * ((CInt(iva) / 100) + 1)
            V2 = FormatNumber(CDbl(V2), EmprCDecimais())
            BtnMargem2.Text = V2
            TxtPreco2.Text = V2
        Else
            TxtPreco2.Text = BtnMargem2.Text
            TxtPSIVA2.Text = TxtPSIVA2.Text
        End If
        TxtPSIVA2.BackColor = Color.Gainsboro
    End Sub
    Private Sub TxtPSIVA3_Leave(sender As Object, e As EventArgs) Handles TxtPSIVA3.Leave
        Dim iva As String = ""
        If Trim(LblValorIva.Text) <> "" Then
            iva = LblValorIva.Text.Substring(0, Me.LblValorIva.Text.Length - 1)
        End If
        If (iva <> "") And (Me.TxtPSIVA3.Text <> "") Then
            Dim V As String = TxtPSIVA3.Text
            V = FormatNumber(CDbl(V), EmprCDecimais())
            TxtPSIVA3.Text = V
            Dim V2 As String = V * ((CInt(iva) / 100) + 1)
            V2 = FormatNumber(CDbl(V2), EmprCDecimais())
            BtnMargem3.Text = V2
            TxtPreco3.Text = V2
        Else
            ' Here the price field takes the net text itself, not the button's value as tiers 1
            ' and 2 do.
            TxtPreco3.Text = TxtPSIVA3.Text
            TxtPSIVA3.Text = TxtPSIVA3.Text
        End If
        TxtPSIVA3.BackColor = Color.Gainsboro
    End Sub
    Private Sub TxtPSIVA4_Leave(sender As Object, e As EventArgs) Handles TxtPSIVA4.Leave
        Dim iva As String = ""
        If Trim(LblValorIva.Text) <> "" Then
            iva = LblValorIva.Text.Substring(0, Me.LblValorIva.Text.Length - 1)
        End If
        If (iva <> "") And (Me.TxtPSIVA4.Text <> "") Then
            Dim V As String = TxtPSIVA4.Text
            V = FormatNumber(CDbl(V), EmprCDecimais())
            TxtPSIVA4.Text = V
            Dim V2 As String = V * ((CInt(iva) / 100) + 1)
            V2 = FormatNumber(CDbl(V2), EmprCDecimais())
            BtnMargem4.Text = V2
            TxtPreco4.Text = V2
        Else
            TxtPreco4.Text = TxtPSIVA4.Text
            TxtPSIVA4.Text = TxtPSIVA4.Text
        End If
        TxtPSIVA4.BackColor = Color.Gainsboro
    End Sub

    ''' <summary>
    ''' This derives the tier-1 prices from cost and margin. Example: cost 8,00 at margin 25 gives a
    ''' profit of 2,00 and a net price of 10,00. At rate 23 that becomes 12,30 with VAT.
    ''' </summary>
    Private Sub TxtMargem1_Leave(sender As Object, e As EventArgs) Handles TxtMargem1.Leave
        ' TxtMargem1_TextChanged keeps the margin as "10%"; the number is what is left without the "%".
        Dim Margem As String = TxtMargem1.Text.TrimEnd("%"c)
        Dim Custo As String = TxtCusto.Text
        Dim iva As String = ""
        If Trim(LblValorIva.Text) <> "" Then
            iva = LblValorIva.Text.Substring(0, Me.LblValorIva.Text.Length - 1)
        End If
        ' All three inputs must be non-blank. When this holds, iva has already been filled from
        ' the label.
        If (Trim(LblValorIva.Text) <> "") And (Margem <> "") And (Custo <> "") Then
            ' Margin and cost are rounded to EmprCDecimais decimals before use. The profit is
            ' therefore computed from the rounded cost.
            Margem = FormatNumber(CDbl(Margem), EmprCDecimais())
            Custo = FormatNumber(CDbl(Custo), EmprCDecimais())
            ' CInt rounds the margin to a whole percent, with halves going to the even number, so
            ' 12,5 becomes 12. Any fractional part of the margin is lost here.
            Dim LucroEuros As String = Custo * (CInt(Margem) / 100)
            LucroEuros = FormatNumber(CDbl(LucroEuros), EmprCDecimais())
            ' Both operands are converted with CDbl so that + adds them as numbers. The strings
            ' would otherwise risk being joined as text.
            Dim PVDIva As String = CDbl(Custo) + CDbl(LucroEuros)
            ' Only the net field is written on this path.
            TxtPSIVA1.Text = FormatNumber(CDbl(PVDIva), EmprCDecimais())
            Dim PVDIvaIncluido As String
            If iva <> "" Then
                PVDIvaIncluido = PVDIva * ((CInt(iva) / 100) + 1)
            Else
                PVDIvaIncluido = PVDIva
            End If
            ' The price with VAT goes to the button only. TxtPreco1 keeps its previous text on
            ' this path.
            BtnMargem1.Text = FormatNumber(CDbl(PVDIvaIncluido), EmprCDecimais())
        Else
            TxtPSIVA1.Text = TxtPSIVA1.Text
            BtnMargem1.Text = BtnMargem1.Text
            ' When an input is blank, the price field takes the button's last price with VAT.
            TxtPreco1.Text = BtnMargem1.Text
        End If
        TxtMargem1.BackColor = Color.Gainsboro
    End Sub

End Class
