Imports System.Data.SqlClient

Partial Public Class FrmFornecedores
    Inherits System.Windows.Forms.Form

    Private WithEvents PBReceber As PictureBox
    Private WithEvents PBEnviar As PictureBox

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click

        Me.Close()
        ' Focus goes back to the main form's panel after this screen closes.
        FrmPrincipal.PnlGlobal.Select()

    End Sub

    ''' <summary>
    ''' Sets every label, header, menu item and tooltip in the chosen language, then loads the
    ''' company's suppliers into the grid.
    ''' </summary>
    Private Sub FrmFornecedores_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' -- Idioma -- '

        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        Traducoes("")
        LblProcurar.Text = Traducoes("Procurar")

        ' -- Form -- ' 

        lblFornecedores.Text = Traducoes("Fornecedores").ToUpper
        LblCodigo.Text = Traducoes("Código")
        ChkDesativo.Text = Traducoes("Desativo")
        LblNome.Text = Traducoes("Nome")
        ' The second name label reuses the Nome translation with " 2" appended instead of having
        ' its own key.
        LblNome2.Text = Traducoes("Nome") & " 2"
        LblMorada.Text = Traducoes("Morada")
        LblLocalidade.Text = Traducoes("Localidade")
        LblCodPostal.Text = Traducoes("Cód. Postal")
        LblSitio.Text = Traducoes("Sítio")
        LblTelefone.Text = Traducoes("Telefone")
        LblNif.Text = Traducoes("NIF")
        LblTelemovel.Text = Traducoes("Telemovel")
        LblObs.Text = Traducoes("Obs.")
        LblEmail.Text = Traducoes("Email")
        LblData.Text = Traducoes("Data")
        LblFax.Text = Traducoes("Fax")
        LblCPaga.Text = Traducoes("Cond. Paga.")
        LblDesc2.Text = Traducoes("Desc.")
        LblPrazo.Text = Traducoes("Prazo")
        LblDesconto.Text = Traducoes("Desconto")
        LblSaldo.Text = Traducoes("Saldo")
        ChkEnviar.Text = Traducoes("Enviar")

        ' -- DataGridView -- '

        DGVFornecedores.Columns(0).HeaderText = Traducoes("Código")
        DGVFornecedores.Columns(2).HeaderText = Traducoes("Nome")
        DGVFornecedores.Columns(3).HeaderText = Traducoes("Enviar")

        ' Menu items are addressed by position, so item 0 must remain select-all and item 1
        ' deselect-all.
        ContextMenuStrip1.Items(0).Text = Traducoes("Selecionar todos")
        ContextMenuStrip1.Items(1).Text = Traducoes("Desselecionar todos")

        ' -- ToolTip -- '

        ToolTip1.SetToolTip(Me.PBAdicionar, Traducoes("Adicionar"))
        ToolTip1.SetToolTip(Me.PBGuardar, Traducoes("Guardar"))
        ToolTip1.SetToolTip(Me.PBEliminar, Traducoes("Eliminar"))
        ToolTip1.SetToolTip(Me.PBEnviar, Traducoes("Enviar"))
        ToolTip1.SetToolTip(Me.PBReceber, Traducoes("Receber"))

        ' -- Carregamento de Dados -- '

        Dim Tabela As String = "FORNECEDORES"

        Dim Linhas As Integer = 0

        ' -- Criar Ligação -- '

        Dim StrLigacao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' Every query on this screen is limited to the current company through CODEMPRESA. NOLOCK
        ' reads can include rows that another session has not committed yet.
        Dim StrSQL As String = "SELECT * FROM " & Tabela & " WITH (NOLOCK) " & "WHERE CODEMPRESA = " & NEmpresa()

        ' -- Abrir Conexão -- '

        Dim objLigacao As New SqlConnection(StrLigacao)
        objLigacao.Open()

        ' -- Criar Comando -- '

        Dim mytable As SqlCommand = New SqlCommand(StrSQL, objLigacao)

        ' -- Criar Adaptador -- '
        Dim objAdaptador As New SqlDataAdapter(mytable)

        ' -- Criar Construtor de Comandos -- '

        Dim custCB As SqlCommandBuilder = New SqlCommandBuilder(objAdaptador)

        ' -- Criar DataSet -- '

        Dim objDataSet = New DataSet
        ' The table is filled under the name FORNECEDORES so it can be looked up by that name
        ' below.
        objAdaptador.Fill(objDataSet, Tabela)

        ' -- Criar Tabela -- '

        Dim objTabela As DataTable = objDataSet.Tables(Tabela)

        ' -- Fechar Conexão -- '

        objLigacao.Close()
        objLigacao.Dispose()

        ' -- Carregar Dados -- '

        DGVFornecedores.DataSource = objDataSet.Tables(Tabela)
        DGVFornecedores.ReadOnly = True
        DGVFornecedores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFornecedores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFornecedores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFornecedores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' The counter shows the number of grid rows loaded for the company.
        Linhas = DGVFornecedores.Rows.Count

        LblContador.Text = Linhas

        TxtProcurar.Select()

        ' With only one day selectable, SelectionStart is the picked date, which DateChanged and
        ' PBAdicionar copy into TxtData.
        MonthCalendar1.MaxSelectionCount = 1

    End Sub

    Sub FilterData(ByVal ValoraProcurar As String)

        ' -- Criar Ligação -- '

        Dim StrLigacao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' The search text goes in as a parameter and the wildcards are added in SQL, so it matches
        ' anywhere in the name. A % or _ typed by the user still acts as a LIKE wildcard.
        Dim StrSQL As String = "SELECT * FROM FORNECEDORES WITH (NOLOCK) " & "WHERE NOME like '%' + @Procurar + '%' AND CODEMPRESA = " & NEmpresa()

        Dim objLigacao As New SqlConnection(StrLigacao)

        Dim ObjComando As New SqlCommand(StrSQL, objLigacao)
        ' A Nothing value is sent as an empty string, so the search then matches every non-null
        ' name of the company.
        ObjComando.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))

        Dim objAdaptador As New SqlDataAdapter(ObjComando)

        Dim objTabela As New DataTable

        ' Fill opens and closes the connection by itself when it is closed, which is why no Open
        ' is called here.
        objAdaptador.Fill(objTabela)

        DGVFornecedores.DataSource = objTabela

    End Sub

    Private Sub DGVFornecedores_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGVFornecedores.CellFormatting

        ' Shows an X for flagged suppliers and a blank otherwise. Only the displayed text changes;
        ' the bound value stays as stored.
        Select Case (Me.DGVFornecedores.Columns(e.ColumnIndex).Name)

            Case "Enviar"

                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = True Then
                        e.Value = "X"
                    Else
                        e.Value = ""
                    End If
                End If

        End Select

    End Sub

    Private Sub PBApagarProcura_Click(sender As Object, e As EventArgs) Handles PBApagarProcura.Click

        ' Clearing the text raises TextChanged, which reruns the search and lists all of the
        ' company's suppliers again.
        TxtProcurar.Text = ""

    End Sub

    Private Sub TxtProcurar_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurar.TextChanged

        ' Each keystroke runs a new query against the database.
        FilterData(Me.TxtProcurar.Text)

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click

        Dim Tabela As String = "FORNECEDORES"

        ' -- Criar Ligação -- '

        Dim StrLigacao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' Flags every supplier of the company, including those hidden by the current search.
        Dim StrSQL As String = "UPDATE " & Tabela & " Set ENVIAR = 1 WHERE CODEMPRESA = " & NEmpresa()

        ' -- Abrir Conexão -- '

        Dim objLigacao As New SqlConnection(StrLigacao)

        ' -- Comando -- '

        Dim ObjComando As New SqlCommand(StrSQL, objLigacao)

        ' -- Executar Comando -- '

        objLigacao.Open()

        ObjComando.ExecuteNonQuery()

        ' -- Fechar Conexão -- '

        objLigacao.Close()
        objLigacao.Dispose()

        ' The list is reloaded without the search text. After this the grid and counter show all
        ' of the company's suppliers, even if the search box is not empty.
        Dim Linhas As Integer = 0

        ' -- Criar Ligação -- '

        Dim StrLigacao_2 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim StrSQL_2 As String = "Select * FROM " & Tabela & " WITH (NOLOCK) " & "WHERE CODEMPRESA = " & NEmpresa()

        ' -- Abrir Conexão -- '

        Dim objLigacao_2 As New SqlConnection(StrLigacao_2)
        objLigacao_2.Open()

        ' -- Criar Comando -- '

        Dim mytable_2 As SqlCommand = New SqlCommand(StrSQL_2, objLigacao_2)

        ' -- Criar Adaptador -- '
        Dim objAdaptador_2 As New SqlDataAdapter(mytable_2)

        ' -- Criar Construtor de Comandos -- '

        Dim custCB_2 As SqlCommandBuilder = New SqlCommandBuilder(objAdaptador_2)

        ' -- Criar DataSet -- '

        Dim objDataSet_2 = New DataSet
        objAdaptador_2.Fill(objDataSet_2, Tabela)

        ' -- Criar Tabela -- '

        Dim objTabela_2 As DataTable = objDataSet_2.Tables(Tabela)

        ' -- Fechar Conexão -- '

        objLigacao_2.Close()
        objLigacao_2.Dispose()

        ' -- Carregar Dados -- '

        DGVFornecedores.DataSource = objDataSet_2.Tables(Tabela)
        DGVFornecedores.ReadOnly = True
        DGVFornecedores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFornecedores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFornecedores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFornecedores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        Linhas = DGVFornecedores.Rows.Count

        LblContador.Text = Linhas

        DGVFornecedores.Select()

    End Sub

    Private Sub DesselecionarTodosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DesselecionarTodosToolStripMenuItem.Click

        Dim Tabela As String = "FORNECEDORES"

        ' -- Criar Ligação -- '

        Dim StrLigacao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' Clears the flag for every supplier of the company, whatever the search currently shows.
        Dim StrSQL As String = "UPDATE " & Tabela & " Set ENVIAR = 0 WHERE CODEMPRESA = " & NEmpresa()

        ' -- Abrir Conexão -- '

        Dim objLigacao As New SqlConnection(StrLigacao)

        ' -- Comando -- '

        Dim ObjComando As New SqlCommand(StrSQL, objLigacao)

        ' -- Executar Comando -- '

        objLigacao.Open()

        ObjComando.ExecuteNonQuery()

        ' -- Fechar Conexão -- '

        objLigacao.Close()
        objLigacao.Dispose()

        Dim Linhas As Integer = 0

        ' -- Criar Ligação -- '

        Dim StrLigacao_2 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim StrSQL_2 As String = "SELECT * FROM " & Tabela & " WITH (NOLOCK) " & "WHERE CODEMPRESA = " & NEmpresa()

        ' -- Abrir Conexão -- '

        Dim objLigacao_2 As New SqlConnection(StrLigacao_2)
        objLigacao_2.Open()

        ' -- Criar Comando -- '

        Dim mytable_2 As SqlCommand = New SqlCommand(StrSQL_2, objLigacao_2)

        ' -- Criar Adaptador -- '
        Dim objAdaptador_2 As New SqlDataAdapter(mytable_2)

        ' -- Criar Construtor de Comandos -- '

        Dim custCB_2 As SqlCommandBuilder = New SqlCommandBuilder(objAdaptador_2)

        ' -- Criar DataSet -- '

        Dim objDataSet_2 = New DataSet
        objAdaptador_2.Fill(objDataSet_2, Tabela)

        ' -- Criar Tabela -- '

        Dim objTabela_2 As DataTable = objDataSet_2.Tables(Tabela)

        ' -- Fechar Conexão -- '

        objLigacao_2.Close()
        objLigacao_2.Dispose()

        ' -- Carregar Dados -- '

        DGVFornecedores.DataSource = objDataSet_2.Tables(Tabela)
        DGVFornecedores.ReadOnly = True
        DGVFornecedores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVFornecedores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVFornecedores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVFornecedores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        Linhas = DGVFornecedores.Rows.Count

        LblContador.Text = Linhas

        DGVFornecedores.Select()

    End Sub


    Private Sub MonthCalendar1_DateChanged(sender As Object, e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged

        ' ToShortDateString follows the current culture, so the date format depends on the
        ' machine's regional settings.
        Me.TxtData.Text = Me.MonthCalendar1.SelectionStart.Date.ToShortDateString

        Me.MonthCalendar1.Hide()

    End Sub

    ''' <summary>
    ''' Fills the detail fields from whichever row becomes current, looking cells up by bound column
    ''' name. A renamed database column makes that lookup fail, and the message box reports it.
    ''' </summary>
    Private Sub DGVClientes_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVFornecedores.CellEnter

        ' -- Carregar Dados -- '

        Try

            If DGVFornecedores.RowCount > 0 Then

                Me.TxtEmpresa.Text = Me.DGVFornecedores.CurrentRow.Cells("CodEmpresa").Value & ""
                Me.TxtCodigo.Text = Me.DGVFornecedores.CurrentRow.Cells("Codigo").Value & ""
                Me.TxtNome.Text = Me.DGVFornecedores.CurrentRow.Cells("Nome").Value & ""
                Me.TxtNome2.Text = Me.DGVFornecedores.CurrentRow.Cells("Nome2").Value & ""
                Me.TxtMorada.Text = Me.DGVFornecedores.CurrentRow.Cells("Morada").Value & ""
                Me.TxtLocalidade.Text = Me.DGVFornecedores.CurrentRow.Cells("Localidade").Value & ""
                Me.TxtCodPostal.Text = Me.DGVFornecedores.CurrentRow.Cells("CodPostal").Value & ""
                ' Some fields show differently named columns: TxtSitio shows Concelho, TxtNIF
                ' shows Contribuinte, TxtCondPaga shows Num_cond_pag and TxtDesc2 shows Cond_pag.
                Me.TxtSitio.Text = Me.DGVFornecedores.CurrentRow.Cells("Concelho").Value & ""
                Me.TxtTelefone.Text = Me.DGVFornecedores.CurrentRow.Cells("Telefone").Value & ""
                Me.TxtNIF.Text = Me.DGVFornecedores.CurrentRow.Cells("Contribuinte").Value & ""
                Me.TxtTlm.Text = Me.DGVFornecedores.CurrentRow.Cells("Telemovel").Value & ""
                Me.TxtObs.Text = Me.DGVFornecedores.CurrentRow.Cells("Obs").Value & ""
                Me.TxtEmail.Text = Me.DGVFornecedores.CurrentRow.Cells("Email").Value & ""
                Me.TxtData.Text = Me.DGVFornecedores.CurrentRow.Cells("D_ini").Value & ""
                Me.TxtFax.Text = Me.DGVFornecedores.CurrentRow.Cells("Fax").Value & ""
                Me.TxtCondPaga.Text = Me.DGVFornecedores.CurrentRow.Cells("Num_cond_pag").Value & ""
                Me.TxtDesc2.Text = Me.DGVFornecedores.CurrentRow.Cells("Cond_pag").Value & ""
                Me.TxtPrazo.Text = Me.DGVFornecedores.CurrentRow.Cells("Prazo").Value & ""
                Me.TxtDesconto.Text = Me.DGVFornecedores.CurrentRow.Cells("Desconto").Value & ""
                Me.TxtSaldo.Text = Me.DGVFornecedores.CurrentRow.Cells("Saldo").Value & ""

                ' The cell text, such as "True" or "False", is converted to Boolean by Visual
                ' Basic. An empty value counts as not flagged.
                Dim Estado As Boolean = Not IsDBNull(Me.DGVFornecedores.CurrentRow.Cells("Enviar").Value) AndAlso CBool(Me.DGVFornecedores.CurrentRow.Cells("Enviar").Value.ToString)

                If Estado = True Then
                    Me.ChkEnviar.Checked = True
                Else
                    Me.ChkEnviar.Checked = False
                End If

            Else

                ' With no rows, the fields are cleared so that no supplier from an earlier list
                ' stays on screen.
                Me.TxtCodigo.Text = ""
                Me.TxtNome.Text = ""
                Me.TxtNome2.Text = ""
                Me.TxtMorada.Text = ""
                Me.TxtLocalidade.Text = ""
                Me.TxtCodPostal.Text = ""
                Me.TxtSitio.Text = ""
                Me.TxtTelefone.Text = ""
                Me.TxtNIF.Text = ""
                Me.TxtTlm.Text = ""
                Me.TxtObs.Text = ""
                Me.TxtEmail.Text = ""
                Me.TxtData.Text = ""
                Me.TxtFax.Text = ""
                Me.TxtCondPaga.Text = ""
                Me.TxtDesc2.Text = ""
                Me.TxtPrazo.Text = ""
                Me.TxtDesconto.Text = ""
                Me.TxtSaldo.Text = ""
                Me.TxtSaldo.Text = ""

                Me.ChkEnviar.Checked = False

            End If

        Catch ex As Exception
            ' A failure while copying the row, such as a conversion error, is shown to the user.
            ' Fields after the failing one keep their previous values.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub

    Private Sub DGVClientes_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DGVFornecedores.MouseDown

        ' Kept for ContextMenuStrip1.Show, which places the menu at these grid coordinates.
        MouseX = e.X
        MouseY = e.Y

    End Sub

    ''' <summary>
    ''' On a right click over a data row, only that row is selected before the menu opens, so the
    ''' highlighted row is the one under the pointer. Header clicks have RowIndex -1 and are
    ''' ignored.
    ''' </summary>
    Private Sub DGVClientes_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVFornecedores.CellMouseDown

        If e.Button = Windows.Forms.MouseButtons.Right Then

            Dim hti As DataGridView.HitTestInfo = DGVFornecedores.HitTest(e.X, e.Y)

            If (e.Button = Windows.Forms.MouseButtons.Right) AndAlso (e.RowIndex > -1) Then
                DGVFornecedores.ClearSelection()
                DGVFornecedores.Rows(e.RowIndex).Selected = True

                ContextMenuStrip1.Show(DGVFornecedores, New Point(MouseX, MouseY))
            End If

        End If

    End Sub


    Private Sub TxtData_GotFocus(sender As Object, e As EventArgs) Handles TxtData.GotFocus

        ' The calendar opens on focus only while the date is blank, whereas BtnCalendario opens it
        ' regardless.
        If Trim(TxtData.Text) = "" Then

            Me.MonthCalendar1.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Double-click toggles the send flag of the current supplier and then reloads the whole
    ''' company list.
    ''' </summary>
    Private Sub DGVClientes_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DGVFornecedores.MouseDoubleClick


        Dim Tabela As String = "FORNECEDORES"

        Try

            If DGVFornecedores.RowCount > 0 Then


                ' The flag is read from the grid row, not from ChkEnviar, and it decides the
                ' direction of the toggle: a flagged supplier is cleared and any other is flagged.
                Dim Estado As Boolean = Not IsDBNull(Me.DGVFornecedores.CurrentRow.Cells("Enviar").Value) AndAlso CBool(Me.DGVFornecedores.CurrentRow.Cells("Enviar").Value.ToString)

                If Estado = True Then

                    ' -- Criar Ligação -- '

                    Dim StrLigacao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
                    ' The code is passed as a parameter and the company number is concatenated.
                    ' The company condition keeps the update to the current company's supplier
                    ' with that code.
                    Dim StrSQL As String = "UPDATE " & Tabela & " SET ENVIAR = 0 WHERE CODIGO = @Codigo AND CODEMPRESA = " & NEmpresa()

                    ' -- Abrir Conexão -- '

                    Dim objLigacao As New SqlConnection(StrLigacao)

                    ' -- Comando -- '

                    Dim ObjComando As New SqlCommand(StrSQL, objLigacao)
                    ' The supplier is found by the code in TxtCodigo, which CellEnter fills from
                    ' the current row. Anything typed into that box since then changes which
                    ' supplier is updated.
                    ObjComando.Parameters.AddWithValue("@Codigo", TxtCodigo.Text)

                    ' -- Executar Comando -- '

                    objLigacao.Open()

                    ObjComando.ExecuteNonQuery()

                    ' -- Fechar Conexão -- '

                    objLigacao.Close()
                    objLigacao.Dispose()

                    ' -- Desmarcar Caixa -- '

                    ChkEnviar.Checked = False

                    ' -- Voltar a Carregar Dados -- '

                    Dim Linhas As Integer = 0

                    ' -- Criar Ligação -- '

                    Dim StrLigacao_2 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
                    Dim StrSQL_2 As String = "SELECT * FROM " & Tabela & " WITH (NOLOCK) " & "WHERE CODEMPRESA = " & NEmpresa()

                    ' -- Abrir Conexão -- '

                    Dim objLigacao_2 As New SqlConnection(StrLigacao_2)
                    objLigacao_2.Open()

                    ' -- Criar Comando -- '

                    Dim mytable_2 As SqlCommand = New SqlCommand(StrSQL_2, objLigacao_2)

                    ' -- Criar Adaptador -- '
                    Dim objAdaptador_2 As New SqlDataAdapter(mytable_2)

                    ' -- Criar Construtor de Comandos -- '

                    Dim custCB_2 As SqlCommandBuilder = New SqlCommandBuilder(objAdaptador_2)

                    ' -- Criar DataSet -- '

                    Dim objDataSet_2 = New DataSet
                    objAdaptador_2.Fill(objDataSet_2, Tabela)

                    ' -- Criar Tabela -- '

                    Dim objTabela_2 As DataTable = objDataSet_2.Tables(Tabela)

                    ' -- Fechar Conexão -- '

                    objLigacao_2.Close()
                    objLigacao_2.Dispose()

                    ' -- Carregar Dados -- '

                    DGVFornecedores.DataSource = objDataSet_2.Tables(Tabela)
                    DGVFornecedores.ReadOnly = True
                    DGVFornecedores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DGVFornecedores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGVFornecedores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    DGVFornecedores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                    Linhas = DGVFornecedores.Rows.Count

                    LblContador.Text = Linhas

                    DGVFornecedores.Select()

                Else

                    ' -- Criar Ligação -- '

                    Dim StrLigacao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog= master;Integrated Security=True;Pooling=False;database=" & BaseDados
                    Dim StrSQL As String = "UPDATE " & Tabela & " Set ENVIAR = 1 WHERE CODIGO = @Codigo AND CODEMPRESA = " & NEmpresa()

                    ' -- Abrir Conexão -- '

                    Dim objLigacao As New SqlConnection(StrLigacao)

                    ' -- Comando -- '

                    Dim ObjComando As New SqlCommand(StrSQL, objLigacao)
                    ObjComando.Parameters.AddWithValue("@Codigo", TxtCodigo.Text)

                    ' -- Executar Comando -- '

                    objLigacao.Open()

                    ObjComando.ExecuteNonQuery()

                    ' -- Fechar Conexão -- '

                    objLigacao.Close()
                    objLigacao.Dispose()

                    ' -- Marcar Caixa -- '

                    ChkEnviar.Checked = True

                    ' -- Voltar a Carregar Dados -- '

                    Dim Linhas As Integer = 0

                    ' -- Criar Ligação -- '

                    Dim StrLigacao_2 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
                    Dim StrSQL_2 As String = "Select * FROM " & Tabela & " WITH (NOLOCK) " & "WHERE CODEMPRESA = " & NEmpresa()

                    ' -- Abrir Conexão -- '

                    Dim objLigacao_2 As New SqlConnection(StrLigacao_2)
                    objLigacao_2.Open()

                    ' -- Criar Comando -- '

                    Dim mytable_2 As SqlCommand = New SqlCommand(StrSQL_2, objLigacao_2)

                    ' -- Criar Adaptador -- '
                    Dim objAdaptador_2 As New SqlDataAdapter(mytable_2)

                    ' -- Criar Construtor de Comandos -- '

                    Dim custCB_2 As SqlCommandBuilder = New SqlCommandBuilder(objAdaptador_2)

                    ' -- Criar DataSet -- '

                    Dim objDataSet_2 = New DataSet
                    objAdaptador_2.Fill(objDataSet_2, Tabela)

                    ' -- Criar Tabela -- '

                    Dim objTabela_2 As DataTable = objDataSet_2.Tables(Tabela)

                    ' -- Fechar Conexão -- '

                    objLigacao_2.Close()
                    objLigacao_2.Dispose()

                    ' -- Carregar Dados -- '

                    DGVFornecedores.DataSource = objDataSet_2.Tables(Tabela)
                    DGVFornecedores.ReadOnly = True
                    DGVFornecedores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DGVFornecedores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGVFornecedores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    DGVFornecedores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                    Linhas = DGVFornecedores.Rows.Count

                    LblContador.Text = Linhas

                    DGVFornecedores.Select()

                End If

            Else


            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

        Exit Sub

    End Sub

    ''' <summary>
    ''' Only clears the form for a new entry; nothing is written to the database here. The date
    ''' defaults to the calendar's selected day, which is today until another day is picked.
    ''' </summary>
    Private Sub PBAdicionar_Click(sender As Object, e As EventArgs) Handles PBAdicionar.Click

        Me.TxtCodigo.Text = ""
        Me.TxtNome.Text = ""
        Me.TxtNome2.Text = ""
        Me.TxtMorada.Text = ""
        Me.TxtLocalidade.Text = ""
        Me.TxtCodPostal.Text = ""
        Me.TxtSitio.Text = ""
        Me.TxtTelefone.Text = ""
        Me.TxtNIF.Text = ""
        Me.TxtTlm.Text = ""
        Me.TxtObs.Text = ""
        Me.TxtEmail.Text = ""
        Me.TxtData.Text = Me.MonthCalendar1.SelectionStart.Date.ToShortDateString
        Me.TxtFax.Text = ""
        Me.TxtCondPaga.Text = ""
        Me.TxtDesc2.Text = ""
        Me.TxtPrazo.Text = ""
        Me.TxtDesconto.Text = ""
        Me.TxtSaldo.Text = ""
        Me.TxtSaldo.Text = ""

        Me.ChkEnviar.Checked = False

        TxtCodigo.Select()

    End Sub

    Private Sub BtnCalendario_Click(sender As Object, e As EventArgs) Handles BtnCalendario.Click

        Me.MonthCalendar1.Visible = True

    End Sub


    Private Sub TxtProcurar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtProcurar.KeyPress


        ' Chr(27) is the Escape key. It closes the screen and returns focus to the main panel, the
        ' same as PBClose, and each text box repeats this handler.
        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub

    Private Sub TxtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodigo.KeyPress


        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub

    Private Sub TxtNome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNome.KeyPress

        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub

    Private Sub TxtNome2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNome2.KeyPress

        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub

    Private Sub TxtMorada_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtMorada.KeyPress

        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub


    Private Sub TxtLocalidade_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtLocalidade.KeyPress

        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub

    Private Sub TxtCodPostal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodPostal.KeyPress


        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If


    End Sub

    Private Sub TxtSitio_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSitio.KeyPress

        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub

    Private Sub TxtTelefone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtTelefone.KeyPress


        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If


    End Sub

    Private Sub TxtNIF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNIF.KeyPress


        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If


    End Sub

    Private Sub TxtTlm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtTlm.KeyPress

        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub

    Private Sub TxtObs_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtObs.KeyPress

        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub

    Private Sub TxtEmail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtEmail.KeyPress

        ' Unlike the other fields, Escape here closes the screen only while the email box has
        ' text. With it blank, the key does nothing.
        If e.KeyChar = Chr(27) And Trim(TxtEmail.Text) <> "" Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If

    End Sub

End Class
