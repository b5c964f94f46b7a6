Imports System.Data.SqlClient

Partial Public Class FrmFamiliasV3
    Inherits System.Windows.Forms.Form

    Private WithEvents Panel11 As Panel

    Private FonteNegrito As Font

    ''' <summary>
    ''' Configurações Iniciais do Formulário FamiliasV3
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub FrmFamiliasV3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'CRIAR CONFIGURAÇÕES DO IDIOMA 
        Idioma = My.Settings.Linguagem 'criar variavel e atribuir valor de Idioma do settings, onde ficar guardadd (ts.dat)
        My.Settings.Save()
        ClsIdioma.Traducoes("")

        LblNome.Text = ClsIdioma.Traducoes("Famílias").ToUpper
        LblCodigo.Text = ClsIdioma.Traducoes("Código")
        LblCCodigo.Text = ClsIdioma.Traducoes("Código")
        LblDescricao.Text = ClsIdioma.Traducoes("Descrição")
        LBLCDescricao.Text = ClsIdioma.Traducoes("Descrição")
        LblDescricao2.Text = ClsIdioma.Traducoes("Descrição2")
        LblTipo.Text = ClsIdioma.Traducoes("Tipo")
        LblCategoria.Text = ClsIdioma.Traducoes("Categoria")
        LblSeccao.Text = ClsIdioma.Traducoes("Secção")
        LblSeccao2.Text = ClsIdioma.Traducoes("Secção2")
        LblImagem.Text = ClsIdioma.Traducoes("Escolher Imagem")
        LblFamiliaEsq.Text = ClsIdioma.Traducoes("Família")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Famílias")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione a família para poder editar")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para editar a família")
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblReceber.Text = ClsIdioma.Traducoes("Receber").ToUpper
        LblEnviar.Text = ClsIdioma.Traducoes("Enviar").ToUpper
        LblCancela.Text = ClsIdioma.Traducoes("Cancelar").ToUpper

        DGVFamilias.Columns(0).HeaderText = (ClsIdioma.Traducoes("Código"))
        DGVFamilias.Columns(2).HeaderText = (ClsIdioma.Traducoes("Descrição"))
        TxtProcurarFamilias.Text = (ClsIdioma.Traducoes("Pesquisar"))
        DGVFamilias.ColumnHeadersVisible = False

        ClsCores.CorTextos_Preto(LblNovo)
        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_PretoMAX(LblEnviar)
        ClsCores.CorTextos_PretoMAX(LblReceber)
        ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
        ClsCores.CorTextos_Branco(BtnCancelar)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        ClsRoundObjetos.ArredondaObjetos(PBCancelar)
        ClsRoundObjetos.ArredondaObjetos(PBReceber)
        ClsRoundObjetos.ArredondaObjetos(PBEnviar)
        ClsRoundObjetos.ArredondaObjetos(PnlMsg)
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)
        ClsRoundObjetos.ArredondaObjetos(PBAllEmpresas)
        ClsRoundObjetos.ArredondaObjetos(PictureBox1)

        '------------------------------------------------------------------------------------------------
        'query para obter a tabela desejada
        Dim TabelaFamilia As String = "FAMILIAS"
        Dim strQuery As String = ClsLigacaoSql.StrQueryLig
        ' Ordering casts the code to INT, so codes sort numerically ("2" before "10"); every
        ' CODFAMILIA must convert to an integer or the whole query fails.
        Dim strSELECT As String = "SELECT CODFAMILIA, NOMEFAMILIA FROM " & TabelaFamilia & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(CODFAMILIA AS INT)"

        'criação da ligação usando uma string de ligação passando o endereço do servidor e o nome da cd presente no servidor 
        Dim StrLigacao As New SqlConnection(strQuery)
        StrLigacao.Open() 'abri a ligação 

        Dim SqlComand As New SqlCommand(strSELECT, StrLigacao) 'criar objeto sqlcommand para executar instruções sql no servidor
        ' Only the families of the company returned by NEmpresa() are listed.
        SqlComand.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim SqlAdapter As New SqlDataAdapter(SqlComand) 'criar o sqldataAdapter que servira de ponte entre o datagridview e o Sql Server
        Dim SqlCmdBuilder As New SqlCommandBuilder(SqlAdapter) 'SqlCommandBuilder para gerar comandos de atualização
        Dim DataF As New DataSet 'criação do "espaço" onde serão colocados os dados (funciona como uma pasta na memória RAM)

        Try
            SqlAdapter.Fill(DataF, TabelaFamilia) 'objeto dataAdapter associado a ligação sql server preenche o dataset
        Catch
            StrLigacao.Close()
            StrLigacao.Dispose()
            Throw
        End Try
        Dim DataTableF As DataTable = DataF.Tables(TabelaFamilia)

        ' Fill has already copied the rows into the DataSet, so the connection can be closed
        ' before the grid is bound.
        StrLigacao.Close()
        StrLigacao.Dispose()

        '------------------------------------------------------------------------------------------------
        'preenchimento do gridview 
        DGVFamilias.DataSource = DataF.Tables(TabelaFamilia)
        ' The grid is only for choosing a row; editing happens in the side fields filled by
        ' CellEnter.
        DGVFamilias.ReadOnly = True 'só de leitura

        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        Count = DGVFamilias.Rows.Count

        ' With an empty list, no CellEnter fills the fields, so they are cleared here and the
        ' image boxes are hidden.
        If Count = 0 Then
            TxtCodigo.Text = ""
            TxtDescricao.Text = ""
            TxtDescricao2.Text = ""
            CmbTipo.Text = ""
            CmbCategoria.Text = ""
            TxtSeccao.Text = ""
            TxtSeccao2.Text = ""
            PBAllEmpresas.Visible = False
            PictureBox1.Visible = False
            TxtEscolherImagem.Text = ""
        End If

        '--------------------------------------
        'tirar barra de seleção 
        LblTexto.Select()

        ' The counter joins the translated words with single spaces, e.g. 7 rows give "Total de 7
        ' Famílias" when the translations return the keys unchanged.
        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & CStr(Count) & " " & ClsIdioma.Traducoes("Famílias")
        LblTexto.Select()

        '--------------------------ALTURROW DGV-----------------------------------------
        For i As Integer = 0 To DGVFamilias.Rows.Count - 1
            Dim row As DataGridViewRow = DGVFamilias.Rows(i)
            ' Rows are set to a fixed height of 30; SizeChanged sets it again after a resize.
            row.Height = 30
        Next
        '(remover o auto sizedrowsmode)
        DGVFamilias.AllowUserToResizeRows = False

        '--------------------------CAMPOS EM BRANCO NA BD-----------------------------------------
        UpdateNullsFAMILIASELECT(TabelaFamilia)

        '--------------------------CONTROLO TEXTOS/COMBO------------------------------
        TxtCodigo.MaxLength = 6

        BorderColor(CmbTipo, Color.White, 1)
        BorderColor(CmbCategoria, Color.White, 1)

        ' Starts with no pending edits, so the first CellEnter does not ask about discarding
        ' changes.
        BCancelar = False

        Dim con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        ' This has no CODEMPRESA condition, so it turns NULL Blacklist values into '' for every
        ' company's families.
        Dim sql As New SqlCommand("UPDATE FAMILIAS SET Blacklist = '' WHERE Blacklist IS NULL ", con)
        con.Open()
        sql.ExecuteNonQuery()
        con.Close()
        con.Dispose()

        ' Disabling the form disables all of its child controls, so a user without the
        ' "AlterarFamilias" permission can neither select, search nor edit.
        If GetPermissoes(My.Settings.NomeLogin, "AlterarFamilias") = 0 Then
            Enabled = False
        Else
            Enabled = True
        End If

        '------------------------------------------------------------------------------------------------


    End Sub

    ''' <summary>
    ''' Scroll
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub VScrollBar1_Scroll(sender As Object, e As ScrollEventArgs)

        ' FirstDisplayedScrollingRowIndex only accepts an existing row index, so values outside 0
        ' to Rows.Count - 1 are ignored.
        If e.NewValue > -1 And e.NewValue < DGVFamilias.Rows.Count Then DGVFamilias.FirstDisplayedScrollingRowIndex = e.NewValue

    End Sub

    ''' <summary>
    ''' Alterna Cores das linhas do DGV
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub DGVFamilias_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVFamilias.CellFormatting

        ' faz o loop e cria o BackColor new color em cada linha 
        Dim newColor As Color = Color.White
        ' Colours go by position in the visible list: row 0 White, row 1 WhiteSmoke, row 2 White,
        ' and so on. Because this runs on every cell format, the stripes stay alternating after
        ' filtering.
        For Each row As DataGridViewRow In DGVFamilias.Rows
            row.DefaultCellStyle.BackColor = newColor
            newColor = If(newColor = Color.White, Color.WhiteSmoke, Color.White)
        Next

        ' The counter is refreshed here too, so it follows the number of rows left after a search
        ' filter.
        Count = DGVFamilias.Rows.Count

        LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & CStr(Count) & " " & ClsIdioma.Traducoes("Famílias")

        If FonteNegrito Is Nothing Then FonteNegrito = New Font(DGVFamilias.Font, FontStyle.Bold)
        Dim font As Font = FonteNegrito

        If DGVFamilias.Rows(e.RowIndex).Selected Then
            e.CellStyle.Font = font
            ' Only on the selected row, the delete column shows the white icon when it has a value
            ' and the grey one otherwise.
            If DGVFamilias.Columns(e.ColumnIndex).Name = "Column1" Then
                If e.Value IsNot Nothing Then
                    e.Value = My.Resources.eliminar_12x12_white
                Else
                    e.Value = My.Resources.eliminar_10x10_Grey
                End If
            End If
        Else
            font = FonteNegrito
        End If

    End Sub

    Private Sub FrmFamiliasV3_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If FonteNegrito IsNot Nothing Then FonteNegrito.Dispose()
        FonteNegrito = Nothing
    End Sub

    ''' <summary>
    ''' Arredonda Todos os botões deste form
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub FrmFamiliasV3_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        ClsRoundObjetos.ArredondaObjetos(PnlEsqPrincipal)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)

        For i As Integer = 0 To DGVFamilias.Rows.Count - 1
            Dim row As DataGridViewRow = DGVFamilias.Rows(i)
            row.Height = 30
        Next

    End Sub

    ''' <summary>
    ''' Mostra o painel de confirmação para eliminar a família
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub DGVFamilias_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellClick

        ' Column1, the delete icon, is the delete column. It is found by name: its index depends on
        ' where the runtime puts the bound columns (Mono keeps the designer's order).
        If e.ColumnIndex >= 0 AndAlso DGVFamilias.Columns(e.ColumnIndex).Name = "Column1" Then

            ' DataBoundItem is the bound DataRowView, read by column name; DataTable column lookup
            ' does not depend on case, so "CodFamilia" finds CODFAMILIA.
            Dim CodigoDBX As String = DGVFamilias.CurrentRow.DataBoundItem("CodFamilia").ToString
            Dim DescricaoDBX As String = DGVFamilias.CurrentRow.DataBoundItem("NomeFamilia").ToString

            PnlMsg.Visible = True
            lblSuperior.Text = ClsIdioma.Traducoes("Eliminar Família") + "?"
            lblMsg.Text = ClsIdioma.Traducoes("Deseja Eliminar a Família ") + "( " & CodigoDBX & " - " & DescricaoDBX & " ) ?"
            BtnCancelar.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " + ClsIdioma.Traducoes("Eliminar").ToUpper

            'testar o valor dentro do datagridview
            Dim rowIndex As Integer
            rowIndex = DGVFamilias.CurrentCell.RowIndex

            'put the value into a string
            Dim strRowIndex As String = rowIndex

            ' Only the clicked row stays selected, so the confirmation panel and the highlighted
            ' row refer to the same family.
            DGVFamilias.ClearSelection()

            DGVFamilias.Rows(CInt(strRowIndex)).Selected = True

        End If

    End Sub

    ''' <summary>
    ''' Preenche Campos com valores da DGV
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub DGVFamilias_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellEnter

        Dim Dtabela As String = "FAMILIAS"

        Try

            If DGVFamilias.RowCount > 0 Then

                ' BCancelar marks unsaved edits. Answering No keeps the flag and leaves the fields
                ' as they are; Yes clears it and loads the new row.
                If BCancelar Then

                    If MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") + "?", MsgBoxStyle.Information Or MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO")) = MsgBoxResult.No Then
                        BCancelar = True
                        Exit Sub
                    Else
                        BCancelar = False
                    End If

                End If

                'MANTER OS BOTÔES NO ESTADO INICIAL
                ClsCores.CorTextos_Vermelho(LblNovo)
                ClsCores.CorTextos_Vermelho(LblNome)
                ClsCores.CorTextos_Preto(LblGravar)
                ClsCores.CorTextos_PretoMAX(LblCancelar)
                ClsCores.CorTextos_PretoMAX(LblEnviar)
                ClsCores.CorTextos_PretoMAX(LblReceber)
                ClsCores.CorTextos_PretoMAX(LblIndicacao)

                'Alterna Imagem Gravar Branco / Vermelho
                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True

                'Altera Cor dos Labels Novo e Fundo
                ClsCores.CorTextos_Preto(LblNovo)
                ClsCores.CorFundo_Branco(LblNovo)

                ' Visibilidade botao Apagar
                PBDelete.Enabled = True

                Dim CodigoFamilia2 As String = ""
                Dim NomeFamilia2 As String = ""
                Dim Descricao2 As String = ""
                Dim TipoFamilia As String = ""
                Dim CategoriaFamilia As String = ""
                Dim SeccaoFamilia As String = ""
                Dim SeccaoFamilia2 As String = ""
                Dim Departamento As String = ""
                Dim Imagem As String = ""

                '---- 1 ----
                ' Estabelecer a coneção com o servidor SQL, 
                Dim connection As New SqlClient.SqlConnection()

                connection.ConnectionString = ClsLigacaoSql.StrQueryLig
                connection.Open()

                '---- 2 ----
                ' Executar a query desejada
                Dim myCommand As SqlClient.SqlCommand
                myCommand = New SqlClient.SqlCommand("SELECT * FROM " + Dtabela + " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODFAMILIA = @CodFamilia", connection)
                myCommand.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                ' The cell is looked up by the name Traducoes returns for "CodFamilia", so the
                ' grid column must carry that name in every language.
                myCommand.Parameters.AddWithValue("@CodFamilia", DGVFamilias.CurrentRow.Cells(ClsIdioma.Traducoes("CodFamilia")).Value.ToString)
                Dim MyReader As SqlClient.SqlDataReader

                MyReader = myCommand.ExecuteReader()

                ' If no row matches, every field below is set to an empty string, including the
                ' image field.
                If MyReader.HasRows Then

                    MyReader.Read()

                    ' CodFamilia is read without a DBNull check, so the row must always have a
                    ' code.
                    CodigoFamilia2 = MyReader.Item("CodFamilia")

                    If IsDBNull(MyReader.Item("NomeFamilia")) = False Then
                        NomeFamilia2 = MyReader.Item("NomeFamilia")
                    Else
                        NomeFamilia2 = ""
                    End If

                    If IsDBNull(MyReader.Item("Descricao2")) = False Then
                        Descricao2 = MyReader.Item("Descricao2")
                    Else
                        Descricao2 = ""
                    End If

                    If IsDBNull(MyReader.Item("Tipo_produto")) = False Then
                        TipoFamilia = MyReader.Item("Tipo_produto")
                    Else
                        TipoFamilia = ""
                    End If

                    If IsDBNull(MyReader.Item("Categoria")) = False Then
                        CategoriaFamilia = MyReader.Item("Categoria")
                    Else
                        CategoriaFamilia = ""
                    End If

                    If IsDBNull(MyReader.Item("Seccao")) = False Then
                        SeccaoFamilia = MyReader.Item("Seccao")
                    Else
                        SeccaoFamilia = ""
                    End If

                    If IsDBNull(MyReader.Item("Seccao2")) = False Then
                        SeccaoFamilia2 = MyReader.Item("Seccao2")
                    Else
                        SeccaoFamilia2 = ""
                    End If

                    If IsDBNull(MyReader.Item("Departamento")) = False Then
                        Departamento = MyReader.Item("Departamento")
                    Else
                        Departamento = ""
                    End If

                    If IsDBNull(MyReader.Item("ImagemFamilia")) = False Then
                        Imagem = MyReader.Item("ImagemFamilia")
                    Else
                        ' A family without an image shows the translated "Escolher Imagem" prompt
                        ' in the image field instead of a path.
                        Imagem = ClsIdioma.Traducoes("Escolher Imagem")
                    End If

                End If

                ' Closing the connection also closes the open reader.
                connection.Close()

                TxtCodigo.Text = CodigoFamilia2
                TxtDescricao.Text = NomeFamilia2
                TxtDescricao2.Text = Descricao2
                CmbTipo.Text = TipoFamilia
                CmbCategoria.Text = CategoriaFamilia
                TxtSeccao.Text = SeccaoFamilia
                TxtSeccao2.Text = SeccaoFamilia2
                TxtEscolherImagem.Text = Imagem

                EditAllIn()

                'APAGA OS LABELS DO PANEL ONDE SE INFORMA QUE TABELA NAO TEM DADOS!
            Else
                ' With an empty list, every control in the main panel is removed and a new
                ' instance of this form is opened in its place. The array starts with one empty
                ' element, which is overwritten by the first control name.
                Dim arraypaineis() As String = {""}
                Dim cont As Integer = 0

                For Each ctr In FrmPrincipalV2.PnlGlobal.Controls
                    ReDim Preserve arraypaineis(cont)
                    arraypaineis(cont) = ctr.name
                    cont = cont + 1
                Next

                ' If the panel has no controls, cont stays 0 and nothing is removed.
                If cont > 0 Then

                    For cont = LBound(arraypaineis) To UBound(arraypaineis)
                        ' Find also searches nested controls, but RemoveByKey only removes direct
                        ' children of PnlGlobal.
                        If FrmPrincipalV2.PnlGlobal.Controls.Find(arraypaineis(cont), True).Length > 0 Then
                            FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(arraypaineis(cont))
                        End If
                    Next

                End If

                ' Both branches do the same thing: create a new non-top-level instance, dock it to
                ' fill the main panel and show it.
                If (FormIsOpen(Application.OpenForms, GetType(FrmFamiliasV3))) Then
                    Dim FrmA As New FrmFamiliasV3 With {.TopLevel = False, .AutoSize = True}
                    FrmA.Dock = DockStyle.Fill
                    FrmPrincipalV2.PnlGlobal.Controls.Add(FrmA)
                    FrmA.Show()
                Else
                    Dim FrmQuarto As New FrmFamiliasV3 With {.TopLevel = False, .AutoSize = True}
                    FrmQuarto.Dock = DockStyle.Fill
                    FrmPrincipalV2.PnlGlobal.Controls.Add(FrmQuarto)
                    FrmQuarto.Show()
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Filtro do Campo Pesquisa
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub TxtProcurarFamilias_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.TextChanged

        ' This runs on every change of the text, including changes made from code, so the list is
        ' filtered on every keystroke.
        FilterDataF(TxtProcurarFamilias.Text)

    End Sub

    ''' <summary>
    ''' Fills the family list, searched by name or code when the search box holds real text. The
    ''' order is the one Load uses, so row indices match after either fill.
    ''' </summary>
    Sub FilterDataF(ByVal ValoraProcurar As String)

        Dim sSQL As String
        ' The translated "Pesquisar" placeholder and an empty box both mean no search.
        If TxtProcurarFamilias.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarFamilias.Text.Length > 0 Then
            sSQL = "SELECT CODFAMILIA, NOMEFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE (NOMEFAMILIA LIKE @Procurar OR CODFAMILIA LIKE @Procurar) AND CODEMPRESA = @CodEmpresa ORDER BY Cast(CODFAMILIA AS INT)"
            PBApagarPesquisa.Visible = True
        Else
            sSQL = "SELECT CODFAMILIA, NOMEFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(CODFAMILIA AS INT)"
            PBApagarPesquisa.Visible = False
        End If

        Dim thisConnection As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim thisCommand As New SqlCommand(sSQL, thisConnection)
        thisCommand.Parameters.AddWithValue("@Procurar", "%" & ValoraProcurar & "%")
        thisCommand.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim thisAdapter As New SqlDataAdapter(thisCommand)
        Dim thisTable As New DataTable
        thisAdapter.Fill(thisTable)
        thisConnection.Close()
        thisConnection.Dispose()
        DGVFamilias.DataSource = thisTable
        DGVFamilias.ReadOnly = True
        DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        For i = 0 To DGVFamilias.Rows.Count - 1
            Dim Row As DataGridViewRow = DGVFamilias.Rows(i)
            Row.Height = 30
        Next

    End Sub

    ''' <summary>
    ''' Restoring the placeholder makes FilterDataF list every family again.
    ''' </summary>
    Private Sub PBApagarPesquisa_Click(sender As System.Object, e As System.EventArgs) Handles PBApagarPesquisa.Click
        TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")

        DGVFamilias.ClearSelection()

        DGVFamilias.Focus()

    End Sub

    ''' <summary>
    ''' Clearing the placeholder on focus keeps typed text from being appended to it.
    ''' </summary>
    Private Sub TxtProcurarFamilias_Enter(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.Enter
        If TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurarFamilias.Text = ""
        End If

    End Sub

    Private Sub TxtEscolherImagem_Enter(sender As Object, e As EventArgs) Handles TxtEscolherImagem.Enter
        If TxtEscolherImagem.Text = ClsIdioma.Traducoes("Escolher Imagem") Then
            TxtEscolherImagem.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' A flat combo draws no border of its own, so the border is drawn on the combo's parent, in
    ''' the given colour and width, every time the parent paints.
    ''' </summary>
    Private Sub BorderColor(ByVal Cmb As ComboBox, ByVal Cor As Color, ByVal Largura As Integer)
        AddHandler Cmb.Parent.Paint, Sub(s, pe) ControlPaint.DrawBorder(pe.Graphics, Rectangle.Inflate(Cmb.Bounds, Largura, Largura), Cor, Largura, ButtonBorderStyle.Solid, Cor, Largura, ButtonBorderStyle.Solid, Cor, Largura, ButtonBorderStyle.Solid, Cor, Largura, ButtonBorderStyle.Solid)
        Cmb.Parent.Invalidate()
    End Sub

End Class
