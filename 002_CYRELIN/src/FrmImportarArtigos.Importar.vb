Imports System.Data.OleDb

Partial Public Class FrmImportarArtigos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes Nothing as the event arguments, so LblImportar_Click must not read e.
    ''' </summary>
    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PBImportar.Click
        LblImportar_Click(LblImportar, Nothing)
    End Sub

    ''' <summary>
    ''' The shape is a second click target for the same import action and also passes Nothing as e.
    ''' </summary>
    Private Sub RectangleShape4_Click(sender As Object, e As EventArgs) Handles RSImportarVer.Click
        LblImportar_Click(LblImportar, Nothing)
    End Sub

    ''' <summary>
    ''' Imports the previewed rows into ARTIGOS as ImpData imports a file. Each combo names the field
    ''' of its file column (CmbColuna1 is the first), rows are upserted by code for the current
    ''' company, rows without a code are skipped, and the same fix-ups run afterwards. The mapping,
    ''' separator, file and extension are kept in the settings ImpData reads, and automatic mode
    ''' can then be switched on. PBImportar and RSImportarVer call it with Nothing as e.
    ''' </summary>
    Private Sub LblImportar_Click(sender As Object, e As EventArgs) Handles LblImportar.Click
        Dim Combos() As ComboBox = {CmbColuna1, CmbColuna2, CmbColuna3, CmbColuna4, CmbColuna5, CmbColuna6, CmbColuna7, CmbColuna8,
                                    CmbColuna9, CmbColuna10, CmbColuna11, CmbColuna12, CmbColuna13, CmbColuna14, CmbColuna15, CmbColuna16}
        ' The same texts PBRedefinir_Click fills the combos with, in the order of the settings below.
        Dim Campos() As String = {ClsIdioma.Traducoes("Código"), ClsIdioma.Traducoes("Código EAN"), ClsIdioma.Traducoes("Descrição"),
                                  ClsIdioma.Traducoes("Descrição") & "2", ClsIdioma.Traducoes("Família"), ClsIdioma.Traducoes("IVA"),
                                  ClsIdioma.Traducoes("Unidade"), ClsIdioma.Traducoes("Preço") & "1", ClsIdioma.Traducoes("Preço") & "2",
                                  ClsIdioma.Traducoes("Preço") & "3", ClsIdioma.Traducoes("Preço") & "4"}
        ' The file column index of each field as text, "" when no combo names it.
        Dim Colunas(Campos.Length - 1) As String
        For c As Integer = 0 To Combos.Length - 1
            Dim i As Integer = Array.IndexOf(Campos, CStr(Combos(c).SelectedItem))
            If i >= 0 Then Colunas(i) = CStr(c)
        Next

        If Colunas(0) = "" Then
            MsgBox(ClsIdioma.Traducoes("Indique a coluna do Código") + "!", vbInformation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim Importados As Integer = 0
        Try
            Dim Empresa As String = NEmpresa()
            Using conDataBaseUpdate As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                conDataBaseUpdate.Open()
                For Each Linha As DataGridViewRow In DGVArtigos.Rows
                    ' An unmapped field is "", and an unmapped price "0.00", as in ImpData.
                    Dim Valores(Campos.Length - 1) As String
                    For i As Integer = 0 To Campos.Length - 1
                        If Colunas(i) = "" Then
                            Valores(i) = If(i >= 7, "0.00", "")
                        Else
                            Valores(i) = CStr(If(Linha.Cells(CInt(Colunas(i))).Value, ""))
                        End If
                    Next
                    If Valores(6) = "P" Then Valores(6) = "Kg"
                    If Valores(6) = "U" Then Valores(6) = "UN"

                    If Valores(0).Trim <> "" Then
                        Dim CmdString = "IF EXISTS(select * from Artigos where Codigo = @Codigo AND CODEMPRESA = @Empresa)
                                             update Artigos set Unidades = @Unidade, Codigo2 = @EAN, Preco1 = @Preco, Designacao = @Designacao, Designacao2 = @Designacao2, Familia = @Familia, Iva = @Iva, Preco2 = @Preco2, Preco3 = @Preco3, Preco4 = @Preco4 where Codigo = @Codigo AND CODEMPRESA = @Empresa ELSE
                                               insert into Artigos(Codigo,Unidades,Codigo2,Preco1,Designacao,Designacao2,Familia,Iva,Preco2,Preco3,Preco4,Codempresa) 
                                            values(@Codigo, @Unidade, @EAN, @Preco, @Designacao, @Designacao2, @Familia, @Iva, @Preco2, @Preco3, @Preco4, @Empresa);"
                        Dim cmdDataBase As New SqlClient.SqlCommand(CmdString, conDataBaseUpdate)
                        cmdDataBase.Parameters.AddWithValue("@Codigo", Valores(0))
                        cmdDataBase.Parameters.AddWithValue("@Empresa", If(Empresa, ""))
                        cmdDataBase.Parameters.AddWithValue("@EAN", Valores(1))
                        cmdDataBase.Parameters.AddWithValue("@Designacao", Valores(2))
                        cmdDataBase.Parameters.AddWithValue("@Designacao2", Valores(3))
                        cmdDataBase.Parameters.AddWithValue("@Familia", Valores(4))
                        cmdDataBase.Parameters.AddWithValue("@Iva", Valores(5))
                        cmdDataBase.Parameters.AddWithValue("@Unidade", Valores(6))
                        cmdDataBase.Parameters.AddWithValue("@Preco", Valores(7))
                        cmdDataBase.Parameters.AddWithValue("@Preco2", Valores(8))
                        cmdDataBase.Parameters.AddWithValue("@Preco3", Valores(9))
                        cmdDataBase.Parameters.AddWithValue("@Preco4", Valores(10))
                        cmdDataBase.ExecuteNonQuery()
                        Importados += 1
                    End If
                Next
            End Using

            UpdatePrecosSeparadorP("ARTIGOS", "PRECO1")
            UpdatePrecos("ARTIGOS", "PRECO1")
            UpdatePrecosSeparadorV("ARTIGOS", "PRECO1")
            UpdateUnidadesKg()
            UpdateUnidadesUn()
            UpdateArtFam()
            UpdateArtPr("PRECO2")
            UpdateArtPr("PRECO3")
            UpdateArtPr("PRECO4")
            UpdatePrecos("ARTIGOS", "PRECO2")
            UpdatePrecos("ARTIGOS", "PRECO3")
            UpdatePrecos("ARTIGOS", "PRECO4")
            UpdateArtIVA()
            UpdateArtImportarNOK()

            My.Settings.VCodigoDemo = Colunas(0)
            My.Settings.VCEAN = Colunas(1) & ""
            My.Settings.VCDesignacao1 = Colunas(2) & ""
            My.Settings.VCDesignacao2 = Colunas(3) & ""
            My.Settings.VCFamilia = Colunas(4) & ""
            My.Settings.VCIva = Colunas(5) & ""
            My.Settings.VCUnidade = Colunas(6) & ""
            My.Settings.VCPreco = Colunas(7) & ""
            My.Settings.VCPreco2 = Colunas(8) & ""
            My.Settings.VCPreco3 = Colunas(9) & ""
            My.Settings.VCPreco4 = Colunas(10) & ""
            My.Settings.VCSeparador = TxtSeparador.Text.Trim
            My.Settings.PathFileDemos = LblSelectFile.Text.Trim
            My.Settings.ExtensionFileImport = IO.Path.GetExtension(LblSelectFile.Text.Trim)
            My.Settings.Save()

            ChkAuto.Visible = True
            RSTarefa.Visible = True
            Me.Cursor = Cursors.Default
            MsgBox(ClsIdioma.Traducoes("Artigos importados com sucesso") + "! (" & Importados & ")", vbInformation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Private fNegrito As Font

    Private Sub LibertarFonteNegrito(sender As Object, e As EventArgs) Handles Me.Disposed
        If fNegrito IsNot Nothing Then fNegrito.Dispose()
    End Sub

    ''' <summary>
    ''' CellFormatting is raised for each cell as it is painted, and each call walks every row
    ''' twice. The striping and row heights are therefore reapplied once per formatted cell, not
    ''' once per repaint.
    ''' </summary>
    Private Sub DGVArtigos_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVArtigos.CellFormatting
        ' The stripes restart from White at row 0 on every call, so they follow the current row
        ' order. Rows 0, 2 and 4 are White and rows 1 and 3 are WhiteSmoke, even after rows are
        ' sorted or removed.
        Dim corPrimeiro = Color.White
        For Each Linha As DataGridViewRow In DGVArtigos.Rows
            Linha.DefaultCellStyle.BackColor = corPrimeiro
            corPrimeiro = If(corPrimeiro = Color.White, Color.WhiteSmoke, Color.White)
        Next

        'Propriedades da Letra em Negrito para as Colunas
        If fNegrito Is Nothing Then fNegrito = New Font(DGVArtigos.Font, FontStyle.Bold)
        Dim fStyle = fNegrito

        'Preencher a linha toda de negrito
        If DGVArtigos.Rows(e.RowIndex).Selected = True Then
            ' Only the cell being formatted gets the bold font. Because every cell of a selected
            ' row passes through here, the whole selected row is drawn bold.
            e.CellStyle.Font = fStyle
        Else
            fStyle = fNegrito
        End If

        'Altear Altura Linhas
        For x As Integer = 0 To DGVArtigos.Rows.Count - 1
            Dim row As DataGridViewRow = DGVArtigos.Rows(x)
            ' Every row is set to 30 pixels on each formatting call, so a height changed by the
            ' user or by auto-sizing is overwritten at the next repaint.
            row.Height = 30 'Colocar a altura
        Next
    End Sub

    ''' <summary>
    ''' Clicking the arrow picture box opens the combo's list from code, since the picture box
    ''' itself does not open it.
    ''' </summary>
    Private Sub PBMostrarColuna5_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna5.Click
        CmbColuna5.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna6_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna6.Click
        CmbColuna6.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Mono raises SelectedIndexChanged on a combo while an item before its selection is being
    ''' removed, with the removed item still selected; its handler would then take that item away
    ''' from every combo. ARemover makes the handlers ignore events raised by a removal.
    ''' </summary>
    Dim ARemover As Boolean = False

    Private Sub RemoverItem(ByVal Combo As ComboBox, ByVal i As Integer)
        ARemover = True
        Combo.Items.RemoveAt(i)
        ARemover = False
    End Sub

    ''' <summary>
    ''' The chosen field is removed from every other combo in ListaCombos, so one field maps to at
    ''' most one file column. These handlers never put a value back. If a selection is changed, the
    ''' earlier choice stays missing from the other combos until PBRedefinir_Click rebuilds the
    ''' lists. The handlers for combos 2 to 6 repeat this body, so any change must be made in each
    ''' of them.
    ''' </summary>
    Private Sub CmbColuna1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna1.SelectedIndexChanged
        Dim comboBoxSelecionado As ComboBox = CType(sender, ComboBox)
        ' Clearing the items of a combo that has a selection raises this event with no selected
        ' item, as happens in PBRedefinir_Click. Returning here avoids calling ToString on
        ' Nothing.
        If comboBoxSelecionado.SelectedItem Is Nothing Or ARemover Then Exit Sub

        ' The selection is compared as text against each item of the other combos, so items must
        ' stay plain strings built the same way in every combo.
        Dim valor As String = comboBoxSelecionado.SelectedItem.ToString()

        For Each combo As ComboBox In ListaCombos
            ' Verificar se o ComboBox atual não é o que disparou o evento
            If combo IsNot comboBoxSelecionado Then
                ' Remover o valor selecionado dos outros ComboBox
                For i As Integer = combo.Items.Count - 1 To 0 Step -1
                    ' Walking the items from the last index down keeps the loop valid while
                    ' RemoveAt shifts later items one place down. A forward loop would skip the
                    ' item after each removal. Every entry equal to the selected text is removed,
                    ' not just the first.
                    If combo.Items(i) = valor Then
                        RemoverItem(combo, i)
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub CmbColuna2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna2.SelectedIndexChanged
        Dim comboBoxSelecionado As ComboBox = CType(sender, ComboBox)
        If comboBoxSelecionado.SelectedItem Is Nothing Or ARemover Then Exit Sub

        Dim valor As String = comboBoxSelecionado.SelectedItem.ToString()

        For Each combo As ComboBox In ListaCombos
            ' Verificar se o ComboBox atual não é o que disparou o evento
            If combo IsNot comboBoxSelecionado Then
                ' Remover o valor selecionado dos outros ComboBox
                For i As Integer = combo.Items.Count - 1 To 0 Step -1
                    If combo.Items(i) = valor Then
                        RemoverItem(combo, i)
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub CmbColuna3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna3.SelectedIndexChanged
        Dim comboBoxSelecionado As ComboBox = CType(sender, ComboBox)
        If comboBoxSelecionado.SelectedItem Is Nothing Or ARemover Then Exit Sub

        Dim valor As String = comboBoxSelecionado.SelectedItem.ToString()

        For Each combo As ComboBox In ListaCombos
            ' Verificar se o ComboBox atual não é o que disparou o evento
            If combo IsNot comboBoxSelecionado Then
                ' Remover o valor selecionado dos outros ComboBox
                For i As Integer = combo.Items.Count - 1 To 0 Step -1
                    If combo.Items(i) = valor Then
                        RemoverItem(combo, i)
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub CmbColuna4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna4.SelectedIndexChanged
        Dim comboBoxSelecionado As ComboBox = CType(sender, ComboBox)
        If comboBoxSelecionado.SelectedItem Is Nothing Or ARemover Then Exit Sub

        Dim valor As String = comboBoxSelecionado.SelectedItem.ToString()

        For Each combo As ComboBox In ListaCombos
            ' Verificar se o ComboBox atual não é o que disparou o evento
            If combo IsNot comboBoxSelecionado Then
                ' Remover o valor selecionado dos outros ComboBox
                For i As Integer = combo.Items.Count - 1 To 0 Step -1
                    If combo.Items(i) = valor Then
                        RemoverItem(combo, i)
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub CmbColuna5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna5.SelectedIndexChanged
        Dim comboBoxSelecionado As ComboBox = CType(sender, ComboBox)
        If comboBoxSelecionado.SelectedItem Is Nothing Or ARemover Then Exit Sub

        Dim valor As String = comboBoxSelecionado.SelectedItem.ToString()

        For Each combo As ComboBox In ListaCombos
            ' Verificar se o ComboBox atual não é o que disparou o evento
            If combo IsNot comboBoxSelecionado Then
                ' Remover o valor selecionado dos outros ComboBox
                For i As Integer = combo.Items.Count - 1 To 0 Step -1
                    If combo.Items(i) = valor Then
                        RemoverItem(combo, i)
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub CmbColuna6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna6.SelectedIndexChanged
        Dim comboBoxSelecionado As ComboBox = CType(sender, ComboBox)
        If comboBoxSelecionado.SelectedItem Is Nothing Or ARemover Then Exit Sub

        Dim valor As String = comboBoxSelecionado.SelectedItem.ToString()

        For Each combo As ComboBox In ListaCombos
            ' Verificar se o ComboBox atual não é o que disparou o evento
            If combo IsNot comboBoxSelecionado Then
                ' Remover o valor selecionado dos outros ComboBox
                For i As Integer = combo.Items.Count - 1 To 0 Step -1
                    If combo.Items(i) = valor Then
                        RemoverItem(combo, i)
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub RSCarregarFicheiro_MouseHover(sender As Object, e As EventArgs) Handles RSCarregarFicheiro.MouseHover
        ClsCores.CorBorder_Vermelho(RSCarregarFicheiro)
        RSCarregarFicheiro.Visible = True
        ' Hovering swaps the picture box for the red-bordered shape, and the MouseLeave handlers
        ' below swap them back.
        PBCarregarFicheiro.Visible = False
    End Sub

    Private Sub LblCarregarFicheiro_MouseHover(sender As Object, e As EventArgs) Handles LblCarregarFicheiro.MouseHover
        ClsCores.CorBorder_Vermelho(RSCarregarFicheiro)
        RSCarregarFicheiro.Visible = True
        PBCarregarFicheiro.Visible = False
    End Sub

    Private Sub LblCarregarFicheiro_MouseLeave(sender As Object, e As EventArgs) Handles LblCarregarFicheiro.MouseLeave
        RSCarregarFicheiro.Visible = False
        PBCarregarFicheiro.Visible = True
    End Sub

    Private Sub PBCarregarFicheiro_MouseHover(sender As Object, e As EventArgs) Handles PBCarregarFicheiro.MouseHover
        ClsCores.CorBorder_Vermelho(RSCarregarFicheiro)
        RSCarregarFicheiro.Visible = True
        PBCarregarFicheiro.Visible = False
    End Sub

    Private Sub PBCarregarFicheiro_MouseLeave(sender As Object, e As EventArgs) Handles PBCarregarFicheiro.MouseLeave
        RSCarregarFicheiro.Visible = False
        PBCarregarFicheiro.Visible = True
    End Sub

    ''' <summary>
    ''' The column combos are filled and put in ListaCombos as PBRedefinir does. Automatic mode can
    ''' be switched on once a file has been imported (PathFileDemos), as the main window does.
    ''' </summary>
    Private Sub FrmImportarArtigos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PBRedefinir_Click(PBRedefinir, Nothing)
        If My.Settings.PathFileDemos <> "" Then
            ChkAuto.Visible = True
            RSTarefa.Visible = True
        End If
    End Sub

    Private Sub PBRedefinir_Click(sender As Object, e As EventArgs) Handles PBRedefinir.Click
        ' All sixteen combos are cleared before refilling. This stops repeated clicks from
        ' duplicating items, and it brings back any field a selection handler had removed.
        CmbColuna1.Items.Clear()
        CmbColuna2.Items.Clear()
        CmbColuna3.Items.Clear()
        CmbColuna4.Items.Clear()
        CmbColuna5.Items.Clear()
        CmbColuna6.Items.Clear()
        CmbColuna7.Items.Clear()
        CmbColuna8.Items.Clear()
        CmbColuna9.Items.Clear()
        CmbColuna10.Items.Clear()
        CmbColuna11.Items.Clear()
        CmbColuna12.Items.Clear()
        CmbColuna13.Items.Clear()
        CmbColuna14.Items.Clear()
        CmbColuna15.Items.Clear()
        CmbColuna16.Items.Clear()

        ' Each field is listed by its translated text, and the numbered fields get their digit
        ' appended after translation, e.g. the translation of "Preço" followed by "1". The
        ' selection handlers match fields by this text, so every combo must be filled from the
        ' same translations in the same language, or a chosen field would not be removed from the
        ' other combos.
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna1.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna2.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna3.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna4.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna5.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna6.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna7.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna8.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna9.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna10.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna11.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna12.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna13.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna14.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna15.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Código"))
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Código EAN"))
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Descrição"))
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Descrição") & "2")
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Família"))
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("IVA"))
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Unidade"))
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Preço") & "1")
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Preço") & "2")
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Preço") & "3")
        CmbColuna16.Items.Add(ClsIdioma.Traducoes("Preço") & "4")

        ' The selection handlers remove values only from combos in ListaCombos. A combo not added
        ' here would keep offering fields that are already taken.
        ListaCombos.Add(CmbColuna1)
        ListaCombos.Add(CmbColuna2)
        ListaCombos.Add(CmbColuna3)
        ListaCombos.Add(CmbColuna4)
        ListaCombos.Add(CmbColuna5)
        ListaCombos.Add(CmbColuna6)
        ListaCombos.Add(CmbColuna7)
        ListaCombos.Add(CmbColuna8)
        ListaCombos.Add(CmbColuna9)
        ListaCombos.Add(CmbColuna10)
        ListaCombos.Add(CmbColuna11)
        ListaCombos.Add(CmbColuna12)
        ListaCombos.Add(CmbColuna13)
        ListaCombos.Add(CmbColuna14)
        ListaCombos.Add(CmbColuna15)
        ListaCombos.Add(CmbColuna16)

    End Sub

    ''' <summary>
    ''' Marks Tab and Delete as handled, so grid key processing that checks Handled skips them.
    ''' </summary>
    Private Sub DGVArtigos_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVArtigos.KeyDown
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' This is the second page of the mapping: the eight on-screen slots switch from file columns 1
    ''' to 8 to columns 9 to 16.
    ''' </summary>
    Private Sub PBDireita_Click(sender As Object, e As EventArgs) Handles PBDireita17.Click
        ' Item takes the column index first and then the row, so this selects column index 14 of
        ' the first row and scrolls the grid toward the later columns. It throws if the grid has
        ' no rows or fewer than 15 columns, so this page change needs a file already loaded into
        ' the grid.
        DGVArtigos.CurrentCell = DGVArtigos.Item(14, 0)
        PBEsquerdaPrimeira.Visible = False
        PBEsquerda0.Visible = True
        PBDireita17.Visible = False
        PBMaxDireita.Visible = True

        TxtNumeros.Text = "9 " & ClsIdioma.Traducoes("a") & " 16"

        ' Each label slot n now captions file column n + 8, e.g. LblColuna1 shows column 9.
        LblColuna1.Text = ClsIdioma.Traducoes("Coluna") & "9"
        LblColuna2.Text = ClsIdioma.Traducoes("Coluna") & "10"
        LblColuna3.Text = ClsIdioma.Traducoes("Coluna") & "11"
        LblColuna4.Text = ClsIdioma.Traducoes("Coluna") & "12"
        LblColuna5.Text = ClsIdioma.Traducoes("Coluna") & "13"
        LblColuna6.Text = ClsIdioma.Traducoes("Coluna") & "14"
        LblColuna7.Text = ClsIdioma.Traducoes("Coluna") & "15"
        LblColuna8.Text = ClsIdioma.Traducoes("Coluna") & "16"

        ' The page-one combos are hidden rather than cleared, so their selections survive the page
        ' change.
        CmbColuna1.Visible = False
        CmbColuna2.Visible = False
        CmbColuna3.Visible = False
        CmbColuna4.Visible = False
        CmbColuna5.Visible = False
        CmbColuna6.Visible = False
        CmbColuna7.Visible = False
        CmbColuna8.Visible = False

        CmbColuna9.Visible = True
        CmbColuna10.Visible = True
        CmbColuna11.Visible = True
        CmbColuna12.Visible = True
        CmbColuna13.Visible = True
        CmbColuna14.Visible = True
        CmbColuna15.Visible = True
        CmbColuna16.Visible = True

        PBMostrarColuna9.Visible = True
        PBMostrarColuna10.Visible = True
        PBMostrarColuna11.Visible = True
        PBMostrarColuna12.Visible = True
        PBMostrarColuna13.Visible = True
        PBMostrarColuna14.Visible = True
        PBMostrarColuna15.Visible = True
        PBMostrarColuna16.Visible = True

        CmbColuna9.BringToFront()
        CmbColuna10.BringToFront()
        CmbColuna11.BringToFront()
        CmbColuna12.BringToFront()
        CmbColuna13.BringToFront()
        CmbColuna14.BringToFront()
        CmbColuna15.BringToFront()
        CmbColuna16.BringToFront()


        ' The picture boxes are brought to front after the combos, so wherever an arrow overlaps a
        ' combo, the arrow stays on top and still receives clicks.
        PBMostrarColuna9.BringToFront()
        PBMostrarColuna10.BringToFront()
        PBMostrarColuna11.BringToFront()
        PBMostrarColuna12.BringToFront()
        PBMostrarColuna13.BringToFront()
        PBMostrarColuna14.BringToFront()
        PBMostrarColuna15.BringToFront()
        PBMostrarColuna16.BringToFront()


    End Sub

End Class
