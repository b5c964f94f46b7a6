Imports System.Data.SqlClient
Partial Public Class FrmFamiliasV3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the family whose code is in TxtCodigo for the current company, then reloads the grid
    ''' and refills the detail fields from the current row. If no family matches, it recolours the
    ''' header and tells the user there is nothing to delete.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        '_______________________to delete fam____________________________________________________

        Dim con2 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        con2.Open()
        ' The existence check and the delete both filter on company, so a family with the same
        ' code in another company is never touched.
        Dim cmd2 As New SqlCommand("SELECT * FROM FAMILIAS WITH(NOLOCK) WHERE CODFAMILIA = @CodFamilia AND CODEMPRESA = " & MdlGeral.NEmpresa(), con2)
        cmd2.Parameters.AddWithValue("@CodFamilia", TxtCodigo.Text)
        Dim dr2 As SqlDataReader
        dr2 = cmd2.ExecuteReader
        Dim Tabela2 As String
        Tabela2 = "FAMILIAS"

        If dr2.HasRows Then
            ' The match is only tested with HasRows, and the delete then runs on a separate
            ' connection.
            con2.Close()

            Dim con3 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            ' Tabela2 is always the constant "FAMILIAS". The delete removes every row with this
            ' code for the company, not just one.
            Dim cmd3 As New SqlCommand("DELETE FROM " & Tabela2 & " WHERE CODFAMILIA = @CodFamilia AND CODEMPRESA = " & MdlGeral.NEmpresa(), con3)
            cmd3.Parameters.AddWithValue("@CodFamilia", TxtCodigo.Text)
            con3.Open()
            cmd3.ExecuteNonQuery()
            con3.Close()
            cmd3.Dispose()

            Dim Conn As SqlConnection = New SqlConnection(ClsLigacaoSql.StrQueryLig)
            Conn.Open()
            ' The cast sorts codes numerically, so "10" follows "9" rather than "1"; every family
            ' code for the company must convert to INT or the fill fails.
            Dim Filho As String = "SELECT CODFAMILIA, NOMEFAMILIA FROM " & Tabela2 & " WITH (NOLOCK) WHERE CODEMPRESA = " & MdlGeral.NEmpresa() & " ORDER BY Cast(CODFAMILIA AS INT)"
            Dim SCFilho As SqlCommand = New SqlCommand(Filho, Conn)
            Dim DAFilho As SqlDataAdapter = New SqlDataAdapter(SCFilho)
            Dim SCBFilho As SqlCommandBuilder = New SqlCommandBuilder(DAFilho)
            Dim DSFilho As DataSet = New DataSet
            Dim DTFilho As DataTable
            DAFilho.Fill(DSFilho, Tabela2)
            DTFilho = DSFilho.Tables(Tabela2)
            Conn.Close()
            Conn.Dispose()
            '--------------------- Verificar contagem de Registos das Familias ---------------------
            DGVFamilias.DataSource = DSFilho.Tables(Tabela2)
            DGVFamilias.ReadOnly = True
            DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            Count = DGVFamilias.Rows.Count
            ' The count is built from translated words, for example "Total de 12 Famílias" for
            ' twelve rows.
            LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & Count & " " & ClsIdioma.Traducoes("Famílias")

            'Apresentar dados Ecrã
            '-------------------------------------------------------------------
            If DGVFamilias.RowCount > 0 Then
                Dim n_codigo As String = ""
                Dim n_nome As String = ""
                Dim n_desc2 As String = ""
                Dim n_tipo As String = ""
                Dim n_cat As String = ""
                Dim n_sec As String = ""
                Dim n_sec2 As String = ""
                Dim n_dep As String
                Dim n_imagem As String = ""


                Dim cone2 As New SqlConnection
                cone2.ConnectionString = ClsLigacaoSql.StrQueryLig
                cone2.Open()
                ' The grid column is looked up by the translated text of "CodFamilia", so the
                ' column name must match that translation. The code is appended without quotes, so
                ' SQL compares it as a number.
                Dim strcomando As String = "SELECT * FROM " & Tabela2 & " WITH(NOLOCK) WHERE CODEMPRESA = " & MdlGeral.NEmpresa() & " AND CODFAMILIA = " & DGVFamilias.CurrentRow.Cells(ClsIdioma.Traducoes("CodFamilia")).Value.ToString
                Dim Cmd As New SqlCommand(strcomando, cone2)
                Dim Drr As SqlDataReader
                Drr = Cmd.ExecuteReader
                ' If the row is gone, the detail fields keep the empty defaults set above.
                If Drr.HasRows Then
                    Drr.Read()

                    n_codigo = CStr(Drr.Item("CodFamilia"))
                    If Not IsDBNull(Drr.Item("NomeFamilia")) Then n_nome = CStr(Drr.Item("NomeFamilia")) Else n_nome = ""
                    If Not IsDBNull(Drr.Item("Descricao2")) Then n_desc2 = CStr(Drr.Item("Descricao2")) Else n_desc2 = ""
                    If Not IsDBNull(Drr.Item("Tipo_produto")) Then n_tipo = CStr(Drr.Item("Tipo_produto")) Else n_tipo = ""
                    If Not IsDBNull(Drr.Item("Categoria")) Then n_cat = CStr(Drr.Item("Categoria")) Else n_cat = ""
                    If Not IsDBNull(Drr.Item("Seccao")) Then n_sec = CStr(Drr.Item("Seccao")) Else n_sec = ""
                    If Not IsDBNull(Drr.Item("Seccao2")) Then n_sec2 = CStr(Drr.Item("Seccao2")) Else n_sec2 = ""
                    If Not IsDBNull(Drr.Item("Departamento")) Then n_dep = CStr(Drr.Item("Departamento")) Else n_dep = ""
                    ' A missing image shows the translated "Escolher Imagem" prompt instead of an
                    ' empty box.
                    If Not IsDBNull(Drr.Item("ImagemFamilia")) Then n_imagem = CStr(Drr.Item("ImagemFamilia")) Else n_imagem = ClsIdioma.Traducoes("Escolher Imagem")
                End If
                cone2.Close()

                TxtCodigo.Text = n_codigo
                TxtDescricao.Text = n_nome
                TxtDescricao2.Text = n_desc2
                CmbTipo.Text = n_tipo
                CmbCategoria.Text = n_cat
                TxtSeccao.Text = n_sec
                TxtSeccao2.Text = n_sec2
                TxtEscolherImagem.Text = n_imagem
            Else
                ' With no families left, the detail fields are cleared rather than keeping the
                ' deleted family's values.
                TxtCodigo.Text = ""
                TxtDescricao.Text = ""
                TxtDescricao2.Text = ""
                CmbTipo.Text = ""
                CmbCategoria.Text = ""
                TxtSeccao.Text = ""
                TxtSeccao2.Text = ""
            End If
            ' Rows are fixed at 30 pixels, and user resizing is turned off afterwards so that
            ' height stays.
            For i As Integer = 0 To DGVFamilias.Rows.Count - 1
                Dim Row As DataGridViewRow = DGVFamilias.Rows(i)
                Row.Height = 30
            Next
            DGVFamilias.AllowUserToResizeRows = False

        Else
            ' This branch runs when no family with this code exists for the company.
            dr2.Close()
            con2.Close()
            LblFamiliaEsq.BackColor = Color.Silver
            ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
            ClsCores.CorTextos_Branco(LblFamiliaEsq)
            ClsCores.CorTextos_CinzaEscuro(LblIndicacao)

            PnlMsg.Visible = False
            DGVFamilias.AllowUserToResizeRows = False
            For i As Integer = 0 To DGVFamilias.Rows.Count - 1
                Dim Row As DataGridViewRow = DGVFamilias.Rows(i)
                Row.Height = 30
            Next

            LblFamiliaEsq.BackColor = Color.Silver
            ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
            ClsCores.CorTextos_Branco(LblFamiliaEsq)
            ClsCores.CorTextos_CinzaEscuro(LblIndicacao)

            MsgBox(ClsIdioma.Traducoes("Não existem registos para eliminar!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If

        ' This check runs after both branches, so the detail fields are always empty when the grid
        ' has no rows.
        If DGVFamilias.RowCount = 0 Then
            TxtCodigo.Text = ""
            TxtDescricao.Text = ""
            TxtDescricao2.Text = ""
            CmbTipo.Text = ""
            CmbCategoria.Text = ""
            TxtSeccao.Text = ""
            TxtSeccao2.Text = ""
        End If
        PnlMsg.Visible = False
        ' Puts the translated "Pesquisar" placeholder back in the search box.
        TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")
    End Sub

    Private Sub DGVFamilias_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellMouseEnter
        ' Only the delete column (Column1) shows a hand cursor; every other cell restores the default
        ' cursor.
        If e.ColumnIndex >= 0 AndAlso DGVFamilias.Columns(e.ColumnIndex).Name = "Column1" Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Hovering anywhere on this form removes the six submenu panels from the main window's
    ''' PnlGlobal, which closes any open dropdown. Removing a panel that is not there has no effect.
    ''' </summary>
    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    Private Sub DGVTaxas_MouseHover(sender As Object, e As EventArgs)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    Private Sub Panel1_MouseHover(sender As Object, e As EventArgs) Handles Panel1.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    Private Sub Panel6_MouseHover(sender As Object, e As EventArgs) Handles Panel6.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    Private Sub PnlEsquerdo_MouseHover(sender As Object, e As EventArgs) Handles PnlEsquerdo.MouseHover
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

    Private Sub PnlSuperiorBlack_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    Private Sub DGVFamilias_MouseHover(sender As Object, e As EventArgs) Handles DGVFamilias.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    ''' <summary>
    ''' The picture and its label share one highlight rectangle, so hovering either one swaps the
    ''' picture for the red-bordered rectangle.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBReceberVer_MouseHover(sender As Object, e As EventArgs) Handles PBReceber.MouseHover
        ClsCores.CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub PBEnviar_MouseHover(sender As Object, e As EventArgs) Handles PBEnviar.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs) Handles LblCancelar.MouseHover
        ClsCores.CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblReceber_MouseHover(sender As Object, e As EventArgs) Handles LblReceber.MouseHover
        ClsCores.CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub LblEnviar_MouseHover(sender As Object, e As EventArgs) Handles LblEnviar.MouseHover
        ClsCores.CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    ''' <summary>
    ''' Leaving the picture or the label hides the rectangle and shows the picture again.
    ''' </summary>
    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PBReceber_MouseLeave(sender As Object, e As EventArgs) Handles PBReceber.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub PBEnviar_MouseLeave(sender As Object, e As EventArgs) Handles PBEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs) Handles LblCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblReceber_MouseLeave(sender As Object, e As EventArgs) Handles LblReceber.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub LblEnviar_MouseLeave(sender As Object, e As EventArgs) Handles LblEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    ''' <summary>
    ''' Clicking a cell while the search box is empty puts the placeholder text back.
    ''' </summary>
    Private Sub DGVFamilias_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellContentClick
        Dim texto As String = TxtProcurarFamilias.Text
        If texto.Length = 0 Then
            TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")
        End If
    End Sub

    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click
        ' The deletion choice dialog opens only when ToTalFamiliasDEL returns more than zero.
        If ToTalFamiliasDEL() > 0 Then
            'Mostrar Ecra Escolha
            FrmEliminarTFamilias.ShowDialog()
        End If
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        PnlMsg.Visible = False
    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        PnlMsg.Visible = False

    End Sub

    ''' <summary>
    ''' Clamps the section to 0–9; typing 1 then 2 gives "12", which becomes "9". Setting Text
    ''' raises TextChanged again, but the new value is in range, so it stops after one pass.
    ''' Non-numeric text makes CInt throw, so input must stay digits only.
    ''' </summary>
    Private Sub TxtSeccao_TextChanged(sender As Object, e As EventArgs) Handles TxtSeccao.TextChanged
        If TxtSeccao.Text.Length = 0 Then Exit Sub
        If CInt(TxtSeccao.Text) < 0 Then
            TxtSeccao.Text = 0
        ElseIf CInt(TxtSeccao.Text) > 9 Then
            TxtSeccao.Text = 9
        End If
    End Sub

    Private Sub TxtSeccao2_TextChanged(sender As Object, e As EventArgs) Handles TxtSeccao2.TextChanged
        If TxtSeccao2.Text.Length = 0 Then Exit Sub
        If CInt(TxtSeccao2.Text) < 0 Then
            TxtSeccao2.Text = 0
        ElseIf CInt(TxtSeccao2.Text) > 9 Then
            TxtSeccao2.Text = 9
        End If
    End Sub

    ''' <summary>
    ''' A SoNumeros result of 0 or 32 drops the key; any accepted key goes on to VerificaAlteracoes.
    ''' </summary>
    Private Sub TxtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodigo.KeyPress
        Dim charac As Short = Asc(e.KeyChar)
        charac = SoNumeros(charac)
        If charac = 0 Or charac = 32 Then e.Handled = True Else VerificaAlteracoes(sender)
    End Sub

    Private Sub TxtSeccao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSeccao.KeyPress
        Dim charac As Short = Asc(e.KeyChar)
        charac = SoNumeros(charac)
        ' Section fields also drop character code 48, the digit '0', so only 1–9 can be typed; the
        ' TextChanged clamp still keeps pasted or assigned values within 0–9.
        If charac = 0 Or charac = 32 Or charac = 48 Then e.Handled = True Else VerificaAlteracoes(sender)
    End Sub

    Private Sub TxtSeccao2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSeccao2.KeyPress
        Dim charac As Short = Asc(e.KeyChar)
        charac = SoNumeros(charac)
        If charac = 0 Or charac = 32 Or charac = 48 Then e.Handled = True Else VerificaAlteracoes(sender)
    End Sub

    ''' <summary>
    ''' Every control hosted in PnlGlobal is removed before a new FrmEnviarFamilias is embedded, so
    ''' no two children with the same name are ever left in that panel together.
    ''' </summary>
    Private Sub LblEnviar_Click(sender As Object, e As EventArgs) Handles LblEnviar.Click
        '+-+-+-+-+-+ Previnir o erro duplicate name-+-+-+-+-+-
        Dim stringArray As String() = {""}
        Dim index As Integer = 0
        ' Names are collected first and removed in a second pass, because removing controls while
        ' enumerating the same Controls collection would change it during the loop.
        For Each tbx In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve stringArray(index)
            stringArray(index) = tbx.name
            index = index + 1
        Next
        ' An empty panel leaves stringArray as its initial single empty name, and this check skips
        ' looking that up.
        If index > 0 Then
            Dim lowerBound As Integer = LBound(stringArray)
            Dim upperBound As Integer = UBound(stringArray)
            index = lowerBound
            Do While index <= upperBound
                ' Find searches nested children as well, but RemoveByKey only removes a direct
                ' child of PnlGlobal with that name.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(stringArray(index), True).Length > 0 Then FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(stringArray(index))
                index += 1
            Loop
        End If
        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarFamilias)) Then
            ' TopLevel must be False before the form is added to PnlGlobal.Controls, because
            ' Windows Forms refuses to add a top-level control as a child.
            Dim FrmEfam As New FrmEnviarFamilias With {
                .TopLevel = False,
                .AutoSize = True
            }
            FrmEfam.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmEfam)
            FrmEfam.Show()
        Else
            Dim FrmEfam As New FrmEnviarFamilias With {
                .TopLevel = False,
                .AutoSize = True
            }
            FrmEfam.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmEfam)
            FrmEfam.Show()
        End If

    End Sub
End Class
