Imports System.Data.SqlClient
Imports System.IO.Path
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO

Partial Public Class FrmImportarArtigos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the grid and the column selectors to page 1 (columns 1 to 8). Resume Next lets the
    ''' buttons and labels still reset when the grid has no cell at (0, 0).
    ''' </summary>
    Private Sub PBEsquerda_Click(sender As Object, e As EventArgs) Handles PBEsquerda0.Click 'voltar para a primeira pagina
        On Error Resume Next
        DGVArtigos.CurrentCell = DGVArtigos(0, 0)

        PBEsquerda0.Visible = False
        PBEsquerdaPrimeira.Visible = True
        PBDireita17.Visible = True
        PBMaxDireita.Visible = False

        TxtNumeros.Text = "1 " & ClsIdioma.Traducoes("a") & " 8"

        LblColuna1.Text = ClsIdioma.Traducoes("Coluna") & "1"
        LblColuna2.Text = ClsIdioma.Traducoes("Coluna") & "2"
        LblColuna3.Text = ClsIdioma.Traducoes("Coluna") & "3"
        LblColuna4.Text = ClsIdioma.Traducoes("Coluna") & "4"
        LblColuna5.Text = ClsIdioma.Traducoes("Coluna") & "5"
        LblColuna6.Text = ClsIdioma.Traducoes("Coluna") & "6"
        LblColuna7.Text = ClsIdioma.Traducoes("Coluna") & "7"
        LblColuna8.Text = ClsIdioma.Traducoes("Coluna") & "8"


        CmbColuna1.Visible = True
        CmbColuna2.Visible = True
        CmbColuna3.Visible = True
        CmbColuna4.Visible = True
        CmbColuna5.Visible = True
        CmbColuna6.Visible = True
        CmbColuna7.Visible = True
        CmbColuna8.Visible = True

        CmbColuna9.Visible = False
        CmbColuna10.Visible = False
        CmbColuna11.Visible = False
        CmbColuna12.Visible = False
        CmbColuna13.Visible = False
        CmbColuna14.Visible = False
        CmbColuna15.Visible = False
        CmbColuna16.Visible = False

        PBMostrarColuna9.Visible = False
        PBMostrarColuna10.Visible = False
        PBMostrarColuna11.Visible = False
        PBMostrarColuna12.Visible = False
        PBMostrarColuna13.Visible = False
        PBMostrarColuna14.Visible = False
        PBMostrarColuna15.Visible = False
        PBMostrarColuna16.Visible = False

    End Sub
    Private Sub PBMostrarColuna7_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna7.Click
        CmbColuna7.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna8_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna8.Click
        CmbColuna8.DroppedDown = True
    End Sub
    Private Sub PBEsquerda9_Click(sender As Object, e As EventArgs) Handles PBEsquerda9.Click 'passar para a segunda pagina(9-16)
        ' Setting CurrentCell scrolls the grid to bring that column into view. Column 14 is what
        ' shows page 9 to 16; a grid with fewer columns throws here.
        DGVArtigos.CurrentCell = DGVArtigos(14, 0) 'passar para a segunda pagina(9-16)

        PBEsquerdaPrimeira.Visible = True
        PBDireita17.Visible = True
        PBMaxDireita.Visible = False

        TxtNumeros.Text = "9 " & ClsIdioma.Traducoes("a") & " 16" 'passar para a segunda pagina(9-16)

    End Sub
    Private Sub PBDireita26_Click(sender As Object, e As EventArgs) Handles PBDireita26.Click
        ' Column 19 brings the last page, 18 to 26, into view.
        DGVArtigos.CurrentCell = DGVArtigos(19, 0)
        PBEsquerdaPrimeira.Visible = False
        PBEsquerda0.Visible = False
        PBDireita26.Visible = False
        PBEsquerda18.Visible = True
        PBDireita26.Visible = False
        PBMaxDireita.Visible = True
        TxtNumeros.Text = "18 " & ClsIdioma.Traducoes("a") & " 26"
    End Sub

    Private Sub PBEsquerda18_Click(sender As Object, e As EventArgs) Handles PBEsquerda18.Click
        PBMaxDireita.Visible = False
        PBMaxDireita.Visible = True
        PBEsquerda18.Visible = False
        PBEsquerda0.Visible = True
        ' Going back from the last page shows page 9 to 16 again through column 14.
        DGVArtigos.CurrentCell = DGVArtigos(14, 0)
        TxtNumeros.Text = "9 " & ClsIdioma.Traducoes("a") & " 16" 'passar para a segunda pagina(9-16)

    End Sub

    Private Sub CmbColuna7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna7.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        ' With no item selected (SelectedIndex set to -1, e.g. by Items.Clear) there is nothing to
        ' remove from the other selectors.
        Dim Item As String = Aux.SelectedItem.ToString
        ' A title chosen in one selector is removed from every other selector in ListaCombos.
        ' Nothing here adds it back, so restoring choices is left to PBRedefinir_Click.
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                ' Walking backwards keeps RemoveAt from shifting items that have not been checked
                ' yet.
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub
    Private Sub CmbColuna8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna8.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        Dim Item As String = Aux.SelectedItem.ToString
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                ' Same backwards walk as the other selectors, so removals do not skip items.
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub CmbColuna9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna9.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        Dim Item As String = Aux.SelectedItem.ToString
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub
    Private Sub CmbColuna10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna10.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        Dim Item As String = Aux.SelectedItem.ToString
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub CmbColuna11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna11.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        Dim Item As String = Aux.SelectedItem.ToString
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub
    Private Sub CmbColuna12_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna12.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        Dim Item As String = Aux.SelectedItem.ToString
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub CmbColuna13_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna13.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        Dim Item As String = Aux.SelectedItem.ToString
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub CmbColuna14_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna14.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        Dim Item As String = Aux.SelectedItem.ToString
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub
    Private Sub CmbColuna15_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna15.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        Dim Item As String = Aux.SelectedItem.ToString
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub CmbColuna16_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbColuna16.SelectedIndexChanged
        'Na selecao dos titulos das colunas o titulo selecionado por exemplo em CmbCategoria1 ao ser elecionado sera removido da CmbCategoria2, ao selicionar uma categoria nessa combobox sera removida a anterior da combobox 3 e assim susscetivemente
        Dim Aux As ComboBox = CType(sender, ComboBox)
        If Aux.SelectedItem Is Nothing Or ARemover Then Exit Sub
        Dim Item As String = Aux.SelectedItem.ToString
        For Each Combo As ComboBox In ListaCombos
            If Combo IsNot Aux Then
                For i As Integer = (Combo.Items.Count - 1) To 0 Step -1
                    If Combo.Items.Item(i) = Item Then
                        RemoverItem(Combo, i)
                    End If
                Next
            End If
        Next

    End Sub
    ''' <summary>
    ''' The label and the picture both run the same reset as PBRedefinir.
    ''' </summary>
    Private Sub LblRedefenir_Click(sender As Object, e As EventArgs) Handles LblRedefenir.Click
        'quando é clicado no label patinhatambem é redefanido
        PBRedefinir_Click(PBRedefinir, Nothing)
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        'foi introduzido uma imagem para melhor utilidade, patinhatambem é redefanido
        PBRedefinir_Click(PBRedefinir, Nothing)
    End Sub
    Private Sub PBMostrarColuna9_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna9.Click
        CmbColuna9.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna10_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna10.Click
        CmbColuna10.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna11_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna11.Click
        CmbColuna11.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna12_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna12.Click
        CmbColuna12.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna13_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna13.Click
        CmbColuna13.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna14_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna14.Click
        CmbColuna14.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna15_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna15.Click
        CmbColuna15.DroppedDown = True
    End Sub

    Private Sub PBMostrarColuna16_Click(sender As Object, e As EventArgs) Handles PBMostrarColuna16.Click
        CmbColuna16.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Typing is blocked so the box only ever shows the page range set by the navigation buttons.
    ''' </summary>
    Private Sub TxtNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNumeros.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' A resize can leave the grid scrolled to a different page than the one the labels show, so it
    ''' always returns to page 1.
    ''' </summary>
    Private Sub FrmImportarArtigos_Resize(sender As Object, e As EventArgs) Handles Me.Resize 'sempre que faz resize retorna a primeira pagina para nao ocorrer erros
        PBEsquerda_Click(PBEsquerda0, Nothing)
    End Sub

    ''' <summary>
    ''' KeyDown is swallowed as well, so keys such as Delete cannot change the page range either.
    ''' </summary>
    Private Sub TxtNumeros_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtNumeros.KeyDown
        e.Handled = True
    End Sub
    ''' <summary>
    ''' FileInfo only parses the path, so the file does not need to exist.
    ''' </summary>
    Public Function GetDirPath(ByVal file As String) As String
        Dim fi As New System.IO.FileInfo(file)
        Return fi.Directory.ToString
    End Function
    Private Sub ImpData(ByRef selectedFile As String)
        EnvioImport = False
        Dim Path As String
        ' The saved file (Lbl1..6 and LblImportar keep the chosen file) gives the folder whose files
        ' are imported. Otherwise the dialog value is passed to GetFiles, so it must name a folder;
        ' if it does not, the error jumps to L0.
        If My.Settings.PathFileDemos <> "" Then
            Path = GetDirPath(My.Settings.PathFileDemos)
        Else
            Path = OpenFileDialog2.FileName
        End If
        ' Until the Resume Next inside the loop takes over, any error, such as a missing folder,
        ' jumps to L0 and ends the run with no message. Files not yet renamed stay in the folder
        ' and are read again on the next run.
        On Error GoTo L0

        ' Every file in the folder with the configured extension is processed, one after another.
        Dim Files() As String = Directory.GetFiles(Path, "*" & My.Settings.ExtensionFileImport) 'a funçao Directory.getfiles faz com que quando existem mais de um ficheiro apanha este fixeiro apenas
        Dim FicheiroNome As String 'apanha todos os ficheiros da pasta 
        Dim Line As String 'variavel para apanhar a linha 
        Dim ValoresLinha() As String
        Dim IPPPrincipal As String
        Dim Empresa As String = NEmpresa()
        For Each FicheiroNome In Files
            Dim ReadFicheiro As StreamReader 'cria uma variavel para ler um ficheiro de texto
            ReadFicheiro = My.Computer.FileSystem.OpenTextFileReader(FicheiroNome) 'lê o ficheiro de texto hml 

            Dim IPs As String = IPS_Servidores()
            Dim Portas As String = Porta_Servidores()
            IPs = IP()
            ' Only the list returned by IP() is split here. IPPPrincipal ends as the last
            ' non-empty entry, e.g. "x;y;" gives "y".
            Dim IPSSPlit() As String = IPs.Split(";") 'inicializa a variavel para apanhar os ips dos servidores
            Dim InscsrevIP As String
            For Each InscsrevIP In IPSSPlit 'percorre todos os ips
                If InscsrevIP <> "" Then
                    IPPPrincipal = InscsrevIP
                End If
            Next

            'caso seja para informaçao aparece as seguinte frase
            If My.Settings.VCInformacao = True Then
                ' DoEvents around the label change lets the main form repaint, since the import
                ' runs on the UI thread.
                My.Application.DoEvents()
                FrmPrincipalV2.LblInformacao.Text = ClsIdioma.Traducoes("A importar dados") & "!"
                My.Application.DoEvents()
            End If

            Do
                ' From here on Resume Next replaces the GoTo L0 handler for the rest of the
                ' method, so after the first line is read, errors in the rename, the updates or
                ' the sends no longer jump to L0; execution just moves to the next statement.
                On Error Resume Next

                ' Loop Until is tested after the body, so the final read that returns Nothing at
                ' end of file still goes through the body once before the loop ends.
                Line = ReadFicheiro.ReadLine 'apanha os valores da linha  
                ValoresLinha = Split(Line, My.Settings.VCSeparador) 'SEPARA OS VALORES SEPARADOS com o caracter dado a variavel
                Dim VCodigo As String = "" 'CODIGO DO ARTIGO 
                ' Column settings hold indices as text. An empty setting means the column is not
                ' mapped and the field takes its default, "" or "0.00". The code column has no
                ' such check and must always be mapped. Each field starts at that default on every
                ' row, so a field the row lacks (its index error skipped) takes it too.
                VCodigo = ValoresLinha(My.Settings.VCodigoDemo)
                ' Rows with a blank code, such as empty lines, are skipped without touching the
                ' database.
                If VCodigo.Trim = "" Then 'SALTA CASO O CODIGO DO ARTIGO NÃO TENHA CODIGO
                Else
                    Dim VUnidade As String = "" 'UNIDADE DO ARTIGO
                    If My.Settings.VCUnidade = "" Then
                        VUnidade = ""
                    Else
                        VUnidade = ValoresLinha(My.Settings.VCUnidade)
                        ' Only "P" and "U" are translated; any other unit is stored as it appears
                        ' in the file.
                        If VUnidade = "P" Then
                            VUnidade = "Kg"
                        End If
                        If VUnidade = "U" Then
                            VUnidade = "UN"
                        End If
                    End If

                    Dim VEAN As String = "" 'CODIGO DE BARRAS
                    If My.Settings.VCEAN = "" Then 'SE NAO TIVER CODIGO DE BARRAS
                        VEAN = ""
                    Else
                        VEAN = ValoresLinha(My.Settings.VCEAN) 'tem codigo de barras
                    End If

                    Dim VPreco As String = "0.00" 'PRECO DO ARTIGO 
                    If My.Settings.VCPreco = "" Then 'se nao tiver preço
                        ' Prices stay text here, in whatever decimal format the file uses. The
                        ' UpdatePrecos calls after the file work on the stored values.
                        VPreco = "0.00"
                    Else
                        VPreco = ValoresLinha(My.Settings.VCPreco) 'se tiver preço do artigo
                    End If

                    Dim VDesignacao As String = "" 'DESIGNAÇAO DO ARTIGO
                    If My.Settings.VCDesignacao1 = "" Then 'se nao tiver IDESIGNAÇAO
                        VDesignacao = ""
                    Else
                        VDesignacao = ValoresLinha(My.Settings.VCDesignacao1) 'se tiver  DESIGNAÇAO
                    End If

                    Dim VDesignacao2 As String = "" 'DESIGNAÇAO2 DO ARTIGO
                    If My.Settings.VCDesignacao2 = "" Then 'se nao tiver designaçao 2
                        VDesignacao2 = ""
                    Else
                        VDesignacao2 = ValoresLinha(My.Settings.VCDesignacao2) 'se tiver designaçao 2
                    End If

                    Dim VFamilia As String = "" 'Familia do artigo 
                    If My.Settings.VCFamilia = "" Then 'se nao tiver IFamilia
                        VFamilia = ""
                    Else
                        VFamilia = ValoresLinha(My.Settings.VCFamilia) 'se tiver Familia
                    End If

                    Dim VIva As String = "" 'Iva DO ARTIGO
                    If My.Settings.VCIva = "" Then 'se nao tiver IIva
                        VIva = ""
                    Else
                        VIva = ValoresLinha(My.Settings.VCIva) 'se tiver Iva
                    End If

                    Dim VPreco2 As String = "0.00" 'PRECO2 DO ARTIGO 
                    If My.Settings.VCPreco2 = "" Then 'se nao tiver preco2
                        VPreco2 = "0.00"
                    Else
                        VPreco2 = ValoresLinha(My.Settings.VCPreco2) 'se tiver preço do 2
                    End If

                    Dim VPreco3 As String = "0.00" 'PRECO3 DO ARTIGO 
                    If My.Settings.VCPreco3 = "" Then 'se nao tiver preco3
                        VPreco3 = "0.00"
                    Else
                        VPreco3 = ValoresLinha(My.Settings.VCPreco3) 'se tiver preço do 3
                    End If

                    Dim VPreco4 As String = "0.00" 'PRECO4 DO ARTIGO 
                    If My.Settings.VCPreco4 = "" Then 'se nao tiver 
                        VPreco4 = "0.00"
                    Else
                        VPreco4 = ValoresLinha(My.Settings.VCPreco4) 'se tiver preço do 4
                    End If

                    Dim _conString = ClsLigacaoSql.StrQueryLig
                    ' A connection is opened and disposed for every row, so no connection outlives
                    ' a single row.
                    Dim conDataBaseUpdate As New SqlConnection(_conString)

                    ' The existence check matches both the code and the company. Within one file,
                    ' a repeated code is inserted once and then updated by each later row, so the
                    ' last row wins.
                    Dim CmdString = "IF EXISTS(select * from Artigos where Codigo = @Codigo AND CODEMPRESA = @Empresa)
                                             update Artigos set Unidades = @Unidade, Codigo2 = @EAN, Preco1 = @Preco, Designacao = @Designacao, Designacao2 = @Designacao2, Familia = @Familia, Iva = @Iva, Preco2 = @Preco2, Preco3 = @Preco3, Preco4 = @Preco4 where Codigo = @Codigo AND CODEMPRESA = @Empresa ELSE
                                               insert into Artigos(Codigo,Unidades,Codigo2,Preco1,Designacao,Designacao2,Familia,Iva,Preco2,Preco3,Preco4,Codempresa) 
                                            values(@Codigo, @Unidade, @EAN, @Preco, @Designacao, @Designacao2, @Familia, @Iva, @Preco2, @Preco3, @Preco4, @Empresa);"

                    Dim cmdDataBase As New SqlCommand(CmdString, conDataBaseUpdate)
                    cmdDataBase.Parameters.AddWithValue("@Codigo", VCodigo)
                    ' If(x, "") makes every parameter a string and never Nothing, so SqlClient
                    ' always receives a value.
                    cmdDataBase.Parameters.AddWithValue("@Empresa", If(Empresa, ""))
                    cmdDataBase.Parameters.AddWithValue("@Unidade", If(VUnidade, ""))
                    cmdDataBase.Parameters.AddWithValue("@EAN", If(VEAN, ""))
                    cmdDataBase.Parameters.AddWithValue("@Preco", If(VPreco, ""))
                    cmdDataBase.Parameters.AddWithValue("@Designacao", If(VDesignacao, ""))
                    cmdDataBase.Parameters.AddWithValue("@Designacao2", If(VDesignacao2, ""))
                    cmdDataBase.Parameters.AddWithValue("@Familia", If(VFamilia, ""))
                    cmdDataBase.Parameters.AddWithValue("@Iva", If(VIva, ""))
                    cmdDataBase.Parameters.AddWithValue("@Preco2", If(VPreco2, ""))
                    cmdDataBase.Parameters.AddWithValue("@Preco3", If(VPreco3, ""))
                    cmdDataBase.Parameters.AddWithValue("@Preco4", If(VPreco4, ""))
                    conDataBaseUpdate.Open()
                    cmdDataBase.ExecuteNonQuery()
                    conDataBaseUpdate.Close()
                    conDataBaseUpdate.Dispose()
                    My.Application.DoEvents()
                End If
                'quando é encontrada uma linha vazia sai do loop
1:
            Loop Until Line Is Nothing
            ReadFicheiro.Close() 'fecha o ficheiro de texto
            Dim filename As String = System.IO.Path.GetFileName(FicheiroNome)
            ' The new name ends in ".OLD" instead of the import extension, so the next GetFiles no
            ' longer picks the file up. The timestamp keeps repeated imports of a file with the
            ' same name apart.
            Dim newname As String = filename & "_" & DateTime.Now.ToString("yyyyMMdd_HHmmss") & ".OLD"
            ' The rename builds its path from the same Path folder that GetFiles listed.
            My.Computer.FileSystem.RenameFile(Path & "\" & filename, newname)
            ' These updates run over the whole Artigos table once per file, after all its rows are
            ' written, not once per row.
            UpdatePrecosSeparadorP("ARTIGOS", "PRECO1") 'substituir o separador decimal "," caindo em PPE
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

            Dim IPs2 As String = IPS_Servidores()
            IPs2 = IP()
            Dim IPSSPlit2() As String = IPs2.Split(";") 'inicializa a variavel para apanhar os ips dos servidores
            Dim InscsrevIP2 As String
            ' Every non-empty entry is sent to in turn. EnvioImport is True only while a send is
            ' in progress.
            For Each InscsrevIP2 In IPSSPlit2 'percorre todos os ips
                If InscsrevIP2 <> "" Then
                    EnvioImport = True
                    If My.Settings.VCInformacao = True Then
                        FrmPrincipalV2.LblInformacao.Text = ClsIdioma.Traducoes("A enviar dados") & "!"
                    End If
                    ClsEnviarArtigos.Send_Artigos(InscsrevIP2, Porta_Servidores(), "artigos")
                    EnvioImport = False
                End If
            Next

            ' Success needs an empty Controlo; VCInformacao only decides whether it is shown.
            If ClsEnviarArtigos.Controlo = "" Then
                UpdateArtImportarOK()
                If My.Settings.VCInformacao = True Then
                    My.Application.DoEvents()
                    FrmPrincipalV2.LblInformacao.Text = ClsIdioma.Traducoes("Dados enviados com sucesso") & "!"
                    My.Application.DoEvents()
                End If
            Else
                'caso tenha havido erro o campo é notificado
                UpdateArtImportarNOK()
            End If

        Next
        ' For Each leaves FicheiroNome on the last file it visited, so it is Nothing only when the
        ' folder had no matching files. In that case nothing is imported, but the current product
        ' table is still sent, to one device only.
        If FicheiroNome = Nothing Then
            Dim IPs2 As String = IPS_Servidores()
            IPs2 = IP()
            Dim IPSSPlit2() As String = IPs2.Split(";") 'inicializa a variavel para apanhar os ips dos servidores
            Dim InscsrevIP2 As String
            For Each InscsrevIP2 In IPSSPlit2 'percorre todos os ips
                If InscsrevIP2 <> "" Then
                    IPPPrincipal = InscsrevIP2
                End If
            Next

            EnvioImport = True
            ClsEnviarArtigos.Send_Artigos(IPPPrincipal, Porta_Servidores(), "artigos")
            EnvioImport = False
            ' With no file imported, success is also reported only when the table holds at least
            ' one product.
            If ClsEnviarArtigos.Controlo = "" And ToTalArtigos() > 0 Then
                UpdateArtImportarOK()
                If My.Settings.VCInformacao = True Then
                    My.Application.DoEvents()
                    FrmPrincipalV2.LblInformacao.Text = ClsIdioma.Traducoes("Dados enviados com sucesso") & "!"
                    My.Application.DoEvents()
                End If
            End If
        End If
L0:
    End Sub
    ''' <summary>
    ''' Checking locks the box, so the user cannot uncheck it. The Else branch runs only when
    ''' Checked is cleared from code, and it stops both timers and saves the manual-mode settings.
    ''' </summary>
    Public Sub ChkAuto_CheckedChanged(sender As Object, e As EventArgs) Handles ChkAuto.CheckedChanged

        If ChkAuto.Checked Then
            'mostra tempo demo
            PnlTempo.Visible = True
            PBChkVer.Visible = True
            ChkAuto.Enabled = False
        Else
            ChkAuto.Enabled = True
            PnlTempo.Visible = False
            PBChkVer.Visible = False

            TimerDemo.Stop()
            TmrCountDown.Stop()
            Label1.Text = "00:00"

            ChkAuto.Checked = False
            ChkAuto.Enabled = True

            My.Settings.ChkDemo = False
            ' "9" is matched by the Case "9" in TmrCountDown_Tick, which stops the cycle instead
            ' of rescheduling it.
            My.Settings.TempoDemos = "9"
            My.Settings.VCInformacao = False
            FrmPrincipalV2.LblInformacao.Text = ""
            My.Settings.Save()

            LblIndicatempo.Visible = False

            Me.Select()

        End If
    End Sub

    ''' <summary>
    ''' M works as a busy flag. ImpData calls DoEvents, so another tick can arrive while an import
    ''' is still running; while M is set, that tick does nothing.
    ''' </summary>
    Private Sub TimerDemo_Tick(sender As Object, e As EventArgs) Handles TimerDemo.Tick
        If M = "" Then
            M = "INICIO"
            Dim SelectedFile As String = ""
            ImpData(SelectedFile)
            M = ""
        End If
    End Sub


    ''' <summary>
    ''' When TargetDT is reached, the import runs directly. The matching Lbl click then sets up the
    ''' next cycle for the saved interval.
    ''' </summary>
    Private Sub TmrCountDown_Tick(sender As Object, e As EventArgs) Handles TmrCountDown.Tick
        Dim TS = Me.TargetDT.Subtract(DateTime.Now)

        If TS.TotalMilliseconds > 0 Then 'if the countdown hasn't completed already
            If My.Settings.VCInformacao = True Then
                ' The remaining time is shown only when VCInformacao is on; the label keeps its
                ' last text otherwise.
                Me.Label1.Text = TS.ToString("hh\:mm\:ss")
            End If
        Else
            Label1.Text = "00:00"
            TmrCountDown.Stop()
            ' The import runs before rescheduling, so the next countdown starts only after this
            ' import has finished.
            TimerDemo_Tick(TimerDemo, Nothing)

            Select Case My.Settings.TempoDemos
                Case "5"
                    Me.Lbl1_Click(Lbl1, Nothing)
                Case "10"
                    Me.Lbl2_Click(Lbl2, Nothing)
                Case "30"
                    Me.Lbl3_Click(Lbl3, Nothing)
                Case "60"
                    Me.Lbl4_Click(Lbl4, Nothing)
                Case "2"
                    Me.Lbl5_Click(Lbl5, Nothing)
                Case "1"
                    Me.Lbl6_Click(Lbl6, Nothing)
                ' "9" is the value written when automatic mode is switched off, so no next cycle
                ' is set up and the manual controls are shown again.
                Case "9"
                    ChkAuto.Visible = True
                    RSTarefa.Visible = True
            End Select
        End If
    End Sub
End Class
