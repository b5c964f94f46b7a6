Partial Public Class FrmArtigosV2
    Inherits System.Windows.Forms.Form


    Private Sub LblEnviar_Click(sender As Object, e As EventArgs) Handles LblEnviar.Click

        ' Starts with one element so the ReDim Preserve below can grow it. If PnlGlobal has no
        ' controls, cnt stays 0 and the removal pass never reads this element.
        Dim cntList() As String = {""}

        Dim cnt As Integer = 0
        ' Names are collected first and removed in a second pass, so PnlGlobal.Controls is never
        ' changed while the For Each is enumerating it.
        For Each y As Object In FrmPrincipalV2.PnlGlobal.Controls
            ' Grows the array to cnt + 1 elements and keeps earlier entries. For example, 3 child
            ' controls give indices 0 to 2.
            ReDim Preserve cntList(cnt)
            ' y is typed Object, so .name is resolved at run time.
            cntList(cnt) = y.name
            cnt += 1
        Next


        If cnt > 0 Then
            For cnt = LBound(cntList) To UBound(cntList)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(cntList(cnt), True).Length > 0 Then
                    ' RemoveByKey removes only the first direct child with that name. Two children
                    ' that share a name appear twice in the list, so each entry removes one of
                    ' them.
                    Dim oldCtl As Control = FrmPrincipalV2.PnlGlobal.Controls(cntList(cnt))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(cntList(cnt))
                    If TypeOf oldCtl Is Form AndAlso oldCtl IsNot Me Then oldCtl.Dispose()
                End If
            Next
        End If


        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarArtigos)) = True Then

            ' TopLevel must be False before the form is added to a panel's Controls. Adding a
            ' top-level form as a child control raises an ArgumentException.
            Dim newform As New FrmEnviarArtigos With {
                .TopLevel = False,
                .AutoSize = True
                }
            ' Fill makes the embedded form take up all of PnlGlobal, which the loop above has just
            ' emptied.
            newform.Dock = DockStyle.Fill

            FrmPrincipalV2.PnlGlobal.Controls.Add(newform)

            ' A form added as a child control stays hidden until Show is called.
            newform.Show()
        Else

            Dim newform As New FrmEnviarArtigos With {
                .TopLevel = False,
                .AutoSize = True
                }
            newform.Dock = DockStyle.Fill

            FrmPrincipalV2.PnlGlobal.Controls.Add(newform)
            newform.Show()

        End If
    End Sub


    Private Sub LblReceber_Click(sender As Object, e As EventArgs) Handles LblReceber.Click

        ' Same two-pass clearing as LblEnviar_Click: names are gathered first and removed
        ' afterwards, so the collection is not changed during enumeration.
        Dim cntList() As String = {""}

        Dim cnt As Integer = 0
        For Each y As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve cntList(cnt)
            cntList(cnt) = y.name
            cnt += 1
        Next


        If cnt > 0 Then
            For cnt = LBound(cntList) To UBound(cntList)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(cntList(cnt), True).Length > 0 Then
                    Dim oldCtl As Control = FrmPrincipalV2.PnlGlobal.Controls(cntList(cnt))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(cntList(cnt))
                    If TypeOf oldCtl Is Form AndAlso oldCtl IsNot Me Then oldCtl.Dispose()
                End If
            Next
        End If


        If FormIsOpen(Application.OpenForms, GetType(FrmReceberArtigos)) = True Then

            ' TopLevel = False is required to host the form inside PnlGlobal. Dock Fill sizes it
            ' to the panel.
            Dim newform As New FrmReceberArtigos With {
                .TopLevel = False,
                .AutoSize = True
                }

            newform.Dock = DockStyle.Fill

            FrmPrincipalV2.PnlGlobal.Controls.Add(newform)

            newform.Show()
        Else
            Dim newform As New FrmReceberArtigos With {
                .TopLevel = False,
                .AutoSize = True
                    }
            newform.Dock = DockStyle.Fill

            FrmPrincipalV2.PnlGlobal.Controls.Add(newform)
            newform.Show()

        End If
    End Sub


    ''' <summary>
    ''' Hovering any part of this screen closes the main menu's pop-up panels. Controls.Remove does
    ''' nothing for a panel that is not currently in PnlGlobal, so repeated hovers are harmless.
    ''' Remove does not dispose the panels, so they can be added back later.
    ''' </summary>
    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover

        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)

        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel3.MouseHover

        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    Private Sub Panel5_MouseHover(sender As Object, e As EventArgs) Handles Panel5.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub PnlSuperiorBlack_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub Panel9_MouseHover(sender As Object, e As EventArgs) Handles Panel9.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub Panel12_MouseHover(sender As Object, e As EventArgs) Handles Panel12.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub PnlDireito_MouseHover(sender As Object, e As EventArgs) Handles PnlDireito.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub PnlEsqPrincipal_MouseHover(sender As Object, e As EventArgs) Handles PnlEsqPrincipal.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub Panel7_MouseHover(sender As Object, e As EventArgs) Handles Panel7.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    ''' <summary>
    ''' CellMouseMove fires on every pointer movement over the grid, so these removals run often.
    ''' Once the panels are gone, each call does nothing.
    ''' </summary>
    Private Sub DGVFamilias_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVFamilias.CellMouseMove

        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub
    Private Sub DGVArtigos_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVArtigos.CellMouseMove

        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    ''' <summary>
    ''' MouseHover fires only after the pointer rests on the control, so the highlight appears with
    ''' a short delay. MouseLeave below undoes it at once.
    ''' </summary>
    Private Sub PictureBox9_MouseHover(sender As Object, e As EventArgs) Handles PictureBox9.MouseHover
        ' The red outline RSEnviarVer replaces the PBEnviar image while hovered. The two are
        ' toggled in opposite directions, so exactly one shows.
        ClsCores.CorBorder_Vermelho(RSEnviarVer)

        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    ''' <summary>
    ''' Restores the resting state set up by the hover handler.
    ''' </summary>
    Private Sub PictureBox9_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox9.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub PictureBox8_MouseHover(sender As Object, e As EventArgs) Handles PictureBox8.MouseHover

        ' Same swap as the Enviar hover, using RSReceberVer and PBReceber.
        ClsCores.CorBorder_Vermelho(RSReceberVer)

        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub
    Private Sub PictureBox8_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox8.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover

        ' Same swap as the Enviar hover, using RSCancelarVer and PBCancelar.
        ClsCores.CorBorder_Vermelho(RSCancelarVer)

        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    Private Sub PictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox4.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub RSCancelarVer_MouseHover(sender As Object, e As EventArgs) Handles RSCancelarVer.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)

        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        LblCancelar_Click(LblCancelar, Nothing)

    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    ''' <summary>
    ''' The picture boxes forward to the label handlers so that image and label behave the same.
    ''' LblReceber_Click and LblEnviar_Click read neither sender nor e, so Nothing works for e.
    ''' </summary>
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        LblReceber_Click(LblReceber, Nothing)
    End Sub

    Private Sub PBReceber_Click(sender As Object, e As EventArgs) Handles PBReceber.Click
        LblReceber_Click(LblReceber, Nothing)
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    ''' <summary>
    ''' Puts the article record into edit mode: a red header, the save controls shown, white input
    ''' fields, the edit outlines and pickers shown, and the cancel controls hidden. It declares no
    ''' return type and always returns Nothing.
    ''' </summary>
    Private Function EditAllIn()
        ' The caption comes from the translation table, so the key "Editar" must exist there.
        LblArtigoEsq.Text = ClsIdioma.Traducoes("Editar")

        ClsCores.CorFundo_Vermelho(LblArtigoEsq)
        ClsCores.CorFundo_Vermelho(PnlSuperiorArtigo)

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(TxtCodigo)

        ClsCores.CorFundo_Branco(TxtCodEAN)

        ClsCores.CorFundo_Branco(TxtDescricao)

        ClsCores.CorFundo_Branco(TxtDescricao2)

        ClsCores.CorFundo_Branco(TxtFam)

        ClsCores.CorFundo_Branco(TxtIva)

        ClsCores.CorFundo_Branco(TxtUnidades)

        ClsCores.CorFundo_Branco(TxtPreco1)

        ClsCores.CorFundo_Branco(TxtPreco2)

        ClsCores.CorFundo_Branco(TxtPreco3)

        ClsCores.CorFundo_Branco(TxtPreco4)

        ' Each field has two outlines, and edit mode shows the second set. The pairs are
        ' RSCodigo/RSCodigo2, RSCodEan/RSCodEan2, RSDescricao/RSDescricao2,
        ' RSDescricao2_1/RSDescricao2_2, RSFam/RSFam2, RSIva/RSIva2, RSUnidadades/RSUnidades2 and
        ' RSPreco1..4/RSPreco1..4_2. Hiding one of a pair without showing the other leaves that
        ' field with no outline.
        RSCodigo.Visible = False
        RSCodEan.Visible = False
        RSDescricao.Visible = False
        RSDescricao2_1.Visible = False
        RSFam.Visible = False
        RSIva.Visible = False
        RSUnidadades.Visible = False

        RSPreco1.Visible = False
        RSPreco2.Visible = False
        RSPreco3.Visible = False
        RSPreco4.Visible = False

        RSCodigo2.Visible = True
        RSCodEan2.Visible = True
        RSDescricao2.Visible = True
        RSDescricao2_2.Visible = True
        RSFam2.Visible = True
        RSIva2.Visible = True
        RSUnidades2.Visible = True
        RSPreco1_2.Visible = True
        RSPreco2_2.Visible = True
        RSPreco3_2.Visible = True
        RSPreco4_2.Visible = True

        ' The grey picker images are swapped for the Ver ones so that family, VAT and unit
        ' selection look active.
        PBFamGrey.Visible = False

        PBIVAGrey.Visible = False

        PBUnidadesGrey.Visible = False

        PBFamVer.Visible = True
        PBIVAVer.Visible = True
        PBUnidadesVer.Visible = True

        ' Of the fields, only TxtCodigo has its Enabled state changed here.
        TxtCodigo.Enabled = True

        RSCancelar.Visible = False
        PBCancela.Visible = False
        LblCancela.Visible = False
        PictureBox1.Visible = False

        ' The text colour is set while LblCancela is hidden, so it already has this colour
        ' whenever it is shown again.
        ClsCores.CorTextos_Branco(LblCancela)


        Return Nothing
    End Function

    ''' <summary>
    ''' Loads the article of the current row into the editor. The cancel handlers call it with
    ''' Nothing as e, so it reads only CurrentRow. With unsaved edits (BCancelar) it asks first, and
    ''' No keeps the edits.
    ''' </summary>
    Private Sub DGVArtigos_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVArtigos.CellEnter

        Try

            If DGVArtigos.RowCount > 0 Then

                If BCancelar Then

                    If MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") + "?", MsgBoxStyle.Information Or MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO")) = MsgBoxResult.No Then
                        BCancelar = True
                        Exit Sub
                    Else
                        BCancelar = False
                    End If

                End If

                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True
                ClsCores.CorTextos_Preto(LblNovo)
                ClsCores.CorFundo_Branco(LblNovo)
                PBDelete.Enabled = True

                Dim conn1 As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                conn1.Open()
                Dim Cmd As New SqlClient.SqlCommand("SELECT * FROM ARTIGOS WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo", conn1)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Cmd.Parameters.AddWithValue("@Codigo", DGVArtigos.CurrentRow.Cells("Codigo").Value.ToString)
                Dim DR As SqlClient.SqlDataReader = Cmd.ExecuteReader
                ' A missing row, or a NULL column, shows as an empty field or an unticked box.
                Dim Campo = Function(Nome As String) If(DR.HasRows AndAlso Not IsDBNull(DR.Item(Nome)), DR.Item(Nome).ToString, "")
                If DR.HasRows Then DR.Read()
                TxtCodigo.Text = Campo("Codigo")
                TxtCodEAN.Text = Campo("Codigo2")
                TxtDescricao.Text = Campo("Designacao")
                TxtDescricao2.Text = Campo("Designacao2")
                TxtFam.Text = Campo("Familia")
                TxtIva.Text = Campo("N_IVA")
                TxtUnidades.Text = Campo("Num_unidades")
                ' Unidades holds the unit description that the save takes from TxtDescUnidades.
                TxtDescUnidades.Text = Campo("Unidades")
                TxtCDecimais.Text = ClsIdioma.NumberDecimalSeparator
                TxtPreco1.Text = Campo("Preco1")
                TxtPreco2.Text = Campo("Preco2")
                TxtPreco3.Text = Campo("Preco3")
                TxtPreco4.Text = Campo("Preco4")
                ChkEnviar.Checked = (Campo("Enviar") = "True")
                ChkEnviarPreco.Checked = (Campo("Flg_preco") = "True")
                conn1.Close()

                ' The family and VAT descriptions come from their tables, as when the codes are
                ' typed.
                TxtFam_Leave(TxtFam, Nothing)
                TxtIVA_Leave(TxtIva, Nothing)

                EditAllIn()
            Else
                TxtCodigo.Text = ""
                TxtCodEAN.Text = ""
                TxtDescricao.Text = ""
                TxtDescricao2.Text = ""
                TxtFam.Text = ""
                TxtDescFamilia.Text = ""
                TxtIva.Text = ""
                TxtDescIva.Text = ""
                TxtUnidades.Text = ""
                TxtDescUnidades.Text = ""
                TxtPreco1.Text = ""
                TxtPreco2.Text = ""
                TxtPreco3.Text = ""
                TxtPreco4.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub

    ''' <summary>
    ''' LblCancela, PBCancela and RSCancelar all cancel the same way. The flag must be set before
    ''' DGVArtigos_CellEnter runs.
    ''' </summary>
    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click

        BCancelar = True

        ' e is Nothing on this path, so DGVArtigos_CellEnter must not read anything from e when
        ' called from here.
        DGVArtigos_CellEnter(DGVArtigos, Nothing)

    End Sub

    Private Sub PBCancela_Click(sender As Object, e As EventArgs) Handles PBCancela.Click

        BCancelar = True

        DGVArtigos_CellEnter(DGVArtigos, Nothing)

    End Sub

    Private Sub RSCancelar_Click(sender As Object, e As EventArgs) Handles RSCancelar.Click

        BCancelar = True

        DGVArtigos_CellEnter(DGVArtigos, Nothing)

    End Sub

    Private Sub PBGravarBranco_Click(sender As Object, e As EventArgs) Handles PBGravarBranco.Click
        LblNovo_Click(LblNovo, Nothing)
    End Sub

End Class
