Imports System.Data.SqlClient

Partial Public Class FrmOperadoresV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Translates the screen and lists the current company's operators (UTILIZADORES), as
    ''' FrmTaxasV2_Load does for tax rates. No permission covers operators, so nothing is gated.
    ''' </summary>
    Private Sub FrmOperadoresV2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The language comes from the user settings and is stored in Idioma before any of the
        ' ClsIdioma.Traducoes calls below run.
        Idioma = My.Settings.Linguagem

        ' Labels that show the same word are filled in pairs on one line. The screen title is
        ' upper-cased, while the left-hand header keeps the plain translation.
        LblNome.Text = ClsIdioma.Traducoes("Operadores").ToUpper : LblOperadoresEsq.Text = ClsIdioma.Traducoes("Operadores")
        LblCodigo.Text = ClsIdioma.Traducoes("Código") : LblCCodigo.Text = ClsIdioma.Traducoes("Código")
        LblDescricao.Text = ClsIdioma.Traducoes("Nome") : LBLCDescricao.Text = ClsIdioma.Traducoes("Nome")
        LblPassword.Text = ClsIdioma.Traducoes("Password") : LblRemoverArtigos.Text = ClsIdioma.Traducoes("Remover Artigos")
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Operadores")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione o operador para poder editar")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para editar o operador")
        ' The action captions NOVO, GRAVAR, VOLTAR, RECEBER, ENVIAR and CANCELAR are all
        ' upper-cased translations. LblCancelar holds "Voltar" and LblCancela holds "Cancelar";
        ' these are two different buttons with different handlers.
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper : LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper : LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper : LblReceber.Text = ClsIdioma.Traducoes("Receber").ToUpper : LblEnviar.Text = ClsIdioma.Traducoes("Enviar").ToUpper : LblCancela.Text = ClsIdioma.Traducoes("Cancelar").ToUpper
        ChkAdministrador.Text = ClsIdioma.Traducoes("Administrador") : ChkAlterarPrecoseArtigos.Text = ClsIdioma.Traducoes("Alterar Preços e Artigos") : ChkRegistarArtigosSemPreco.Text = ClsIdioma.Traducoes("Registar Artigos sem Preço")
        ChkMoverArtigos.Text = ClsIdioma.Traducoes("Mover Artigos") : ChkFecharConta.Text = ClsIdioma.Traducoes("Fechar Conta")
        ' The search box opens showing the translated placeholder. TxtProcurarOperadores_Enter
        ' empties it on focus, and FilterData treats the placeholder as "no search". The
        ' TextChanged this assignment raises does nothing yet, because CValue is only set further
        ' down.
        TxtProcurarOperadores.Text = ClsIdioma.Traducoes("Pesquisar")

        ' LblGravar_Click writes Rem_artlist 1, 2 or 3 from these three choices (index 0, 1, 2);
        ' CValue lets it put the saved choice back.
        CmbRArtigos.Items.AddRange({ClsIdioma.Traducoes("Não depois do fecho"), ClsIdioma.Traducoes("Depois do fecho"), ClsIdioma.Traducoes("Da sua tabela")})
        ' Index 0 is the default choice, and LblGravar_Click stores it as Rem_artlist 1.
        CmbRArtigos.SelectedIndex = 0
        ' From here on, search-box edits filter the list, and the edit branch of LblGravar_Click
        ' puts the saved remove-articles choice back into the combo.
        CValue = True

        ' The list is read on its own connection, which is closed and disposed right after the
        ' fill; the grid then works from the filled DataSet alone.
        Dim Ligacao As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Ligacao.Open()
        ' Only NUMERO and NOME are listed; the editor reads the full record separately. ORDER BY
        ' Cast(NUMERO As INT) sorts numbers by value, so 2 comes before 10 where a text sort would
        ' put "10" first. Every NUMERO of the company must convert to INT or the query fails.
        Dim Cmd As New SqlCommand("SELECT NUMERO, NOME FROM UTILIZADORES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO As INT)", Ligacao)
        ' NEmpresa() limits the list to the current company, and every other query in this form
        ' uses the same filter.
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim Ds As New DataSet
        Dim DA As New SqlDataAdapter(Cmd)
        DA.Fill(Ds, "UTILIZADORES")
        Ligacao.Close()
        Ligacao.Dispose()

        ' Binding the table raises CellEnter for the first row. The first operator is therefore
        ' loaded into the editor, and the remove-articles combo is already filled by this point.
        DGVOperadores.DataSource = Ds.Tables("UTILIZADORES")
        DGVOperadores.ReadOnly = True
        ' The headers are hidden, so the grid shows only the number and the name of each operator.
        DGVOperadores.ColumnHeadersVisible = False

        ' Count is a form-level field that BtnSim_Click refreshes as well. For example, with 4
        ' operators the label reads the translations of "Total" and "de", then 4, then the
        ' translation of "Operadores", separated by spaces.
        Count = DGVOperadores.Rows.Count
        LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + CStr(Count) + " " + ClsIdioma.Traducoes("Operadores")
        ' BCancelar is a form-level flag, and every path in this form that finishes a load or a
        ' save sets it back to False.
        BCancelar = False
    End Sub

    ''' <summary>
    ''' Loads the chosen operator into the editor, as DGVTaxas_CellEnter does for tax rates. It reads
    ''' the row from CurrentRow, never from e.
    ''' </summary>
    Private Sub DGVOperadores_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVOperadores.CellEnter
        ' An empty list, or a list whose selection was just cleared, has no current row, so
        ' nothing is loaded and the editor keeps its values. LblCancela_Click relies on this when
        ' it calls this handler with e set to Nothing.
        If DGVOperadores.CurrentRow Is Nothing Then Exit Sub
        Try
            ' The Using blocks close the reader and the connection even when a read fails; the
            ' Catch below then reports the error.
            Using con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                con.Open()
                ' The whole record is read again because the grid only holds NUMERO and NOME,
                ' while the editor also needs the password and the rights columns.
                Dim Cmd As New SqlCommand("SELECT * FROM UTILIZADORES WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero", con)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                ' The number is passed as text, the same way LblGravar_Click passes TxtCodigo.Text
                ' when it looks the operator up.
                Cmd.Parameters.AddWithValue("@Numero", DGVOperadores.CurrentRow.Cells("Numero").Value.ToString)
                Using Leitor As SqlDataReader = Cmd.ExecuteReader
                    ' When no row matches, for example because the operator was deleted elsewhere
                    ' in the meantime, the editor keeps whatever it showed before.
                    If Leitor.Read Then
                        ' Ligado turns a rights column into a check state. A NULL gives False; any
                        ' other value goes through CBool, so 0 gives False and 1 (or any non-zero
                        ' number) gives True.
                        Dim Ligado = Function(Campo As String) Not IsDBNull(Leitor(Campo)) AndAlso CBool(Leitor(Campo))
                        TxtCodigo.Text = Leitor("Numero").ToString
                        TxtDescricao.Text = Leitor("Nome").ToString
                        TxtPassword.Text = Leitor("Password").ToString
                        ' Each right has a check box and a picture beside it. The picture is
                        ' visible exactly when the box is checked, and the same pairing is kept in
                        ' LblGravar_Click and LblNovo_Click.
                        ChkAdministrador.Checked = Ligado("Admin") : PBAdministrador.Visible = ChkAdministrador.Checked
                        ChkAlterarPrecoseArtigos.Checked = Ligado("Alt_precos") : PBAlterarPrecoseArt.Visible = ChkAlterarPrecoseArtigos.Checked
                        ChkRegistarArtigosSemPreco.Checked = Ligado("Sem_preco") : PBRegistarArtSemPreco.Visible = ChkRegistarArtigosSemPreco.Checked
                        ChkMoverArtigos.Checked = Ligado("No_parc_tran") : PBMoverArtigos.Visible = ChkMoverArtigos.Checked
                        ChkFecharConta.Checked = Ligado("Fecha_contas") : PBFecharConta.Visible = ChkFecharConta.Checked
                        ' A NULL Rem_artlist turns into "" through ToString, and Val("") gives 0.
                        Dim Remover As Integer = Val(Leitor("Rem_artlist").ToString)
                        ' The stored values 1, 2 and 3 map to combo indexes 0, 1 and 2. For
                        ' example, a stored 2 selects "Depois do fecho". Any other value,
                        ' including 0 from NULL, falls back to index 0.
                        CmbRArtigos.SelectedIndex = If(Remover >= 1 And Remover <= 3, Remover - 1, 0)
                    End If
                End Using
            End Using
        Catch ex As Exception
            ' A connection or read error is only shown to the user; the editor keeps the values it
            ' had before.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ''' <summary>
    ''' GRAVAR, its icon and its outline all save the editor. If the current company has no row with
    ''' the number in TxtCodigo, an INSERT adds one; otherwise an UPDATE rewrites that row. Either
    ''' way the list is read again, the counter and the look are reset, and the saved operator is
    ''' left selected and in edit mode.
    ''' </summary>
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click, PBGrava.Click, RSGravar.Click

        Dim StrConsulta As String
        Dim strConsulta2 As String
        Dim StrTabela As String

        Dim CMD As SqlCommand
        Dim DA As SqlDataAdapter
        Dim CMDB As SqlCommandBuilder
        Dim ds As DataSet
        Dim dt As DataTable
        Dim rc As Integer

        Dim LastRowIndex As Integer

        Dim myRow As DataGridViewRow
        Dim valores As String

        ' The table name is joined into the SQL text, so it must stay this constant; values always
        ' go in as parameters.
        StrTabela = "UTILIZADORES"

        ' Gravar novo registo **************************************************************

        Dim DtReader As SqlDataReader
        Dim CmdSQL As SqlCommand
        Dim ConexaoSQL As New SqlConnection(ClsLigacaoSql.StrQueryLig)

        ConexaoSQL.Open()
        ' This lookup only decides between INSERT and UPDATE. It is keyed on the untrimmed text in
        ' the box plus the company.
        CmdSQL = New SqlCommand("SELECT * FROM " + StrTabela + " WITH(NOLOCK) WHERE Numero = @Numero" + _
                                " AND CODEMPRESA = @CodEmpresa", ConexaoSQL)
        CmdSQL.Parameters.AddWithValue("@Numero", TxtCodigo.Text)
        CmdSQL.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        DtReader = CmdSQL.ExecuteReader
        ' When the reader has rows, the operator already exists and the Else branch updates it.
        ' When it has none, a new operator is inserted.
        If DtReader.HasRows = False Then

            ' The reader is never read; the connection is closed so it can be opened again for the
            ' INSERT.
            ConexaoSQL.Close()

            Dim CmdGravar As SqlCommand
            CmdGravar = New SqlCommand("INSERT INTO " + StrTabela + "(CodEmpresa,Numero,Nome,Password,BlackList,Admin,Alt_precos,Sem_preco,Rem_artlist,No_parc_tran,Fecha_contas,Enviar,Selected) Values (@CodEmpresa,@Numero,@Nome,@Password,@BlackList,@Admin,@Alt_precos,@Sem_preco,@Rem_artlist,@No_parc_tran,@Fecha_contas,@Enviar,@Selected)", ConexaoSQL)

            ' The parameters in this branch are named without the @ that the SQL text uses.
            CmdGravar.Parameters.Add("CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()

            ' An empty code box gets the next number, one more than MAXOperadores() returns.
            If TxtCodigo.Text <> "" Then

                ' When ReturnNumero reports the code as taken, the user is told, the focus goes
                ' back to the code box and nothing is written.
                If ReturnNumero("UTILIZADORES", TxtCodigo.Text) Then
                    MsgBox(ClsIdioma.Traducoes("O Código indicado já existe") + "!" + vbCrLf + ClsIdioma.Traducoes("Altere o mesmo para um código não existente") + "!", vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                    TxtCodigo.Focus()
                    Exit Sub
                Else

                    If TxtCodigo.Text <> "" Then
                        CmdGravar.Parameters.Add("Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
                    Else
                        CmdGravar.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXOperadores() + 1
                    End If

                End If

            Else
                ' The number is the Integer from MAXOperadores() plus 1, sent as VarChar; for
                ' example, 7 from MAXOperadores() stores "8".
                CmdGravar.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXOperadores() + 1

            End If

            ' The name and the password are trimmed before they are stored, so leading and
            ' trailing spaces are never saved.
            CmdGravar.Parameters.Add("Nome", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)
            CmdGravar.Parameters.Add("Password", SqlDbType.VarChar).Value = Trim(TxtPassword.Text)
            ' Every insert and every update writes this same fixed BlackList text, whatever the
            ' editor shows.
            CmdGravar.Parameters.Add("BlackList", SqlDbType.VarChar).Value = "AAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAA="

            ' Each check box is stored as an Int: 1 when checked, 0 when not. The editor reads
            ' these values back through CBool.
            If ChkAdministrador.Checked = True Then
                CmdGravar.Parameters.Add("Admin", SqlDbType.Int).Value = 1
            Else
                CmdGravar.Parameters.Add("Admin", SqlDbType.Int).Value = 0
            End If

            If ChkAlterarPrecoseArtigos.Checked = True Then
                CmdGravar.Parameters.Add("Alt_precos", SqlDbType.Int).Value = 1
            Else
                CmdGravar.Parameters.Add("Alt_precos", SqlDbType.Int).Value = 0
            End If

            If ChkRegistarArtigosSemPreco.Checked = True Then
                CmdGravar.Parameters.Add("Sem_preco", SqlDbType.Int).Value = 1
            Else
                CmdGravar.Parameters.Add("Sem_preco", SqlDbType.Int).Value = 0
            End If

            ' Combo indexes 0, 1 and 2 become Rem_artlist 1, 2 and 3, which CellEnter maps back.
            ' The combo must have a selection: with no case matched, no Rem_artlist parameter is
            ' added and the INSERT cannot run.
            Select Case (Me.CmbRArtigos.SelectedIndex)

                Case Is = "0" ' Se deseja remover não depois do fecho 
                    CmdGravar.Parameters.Add("Rem_artlist", SqlDbType.Int).Value = 1

                Case Is = "1" 'Se deseja remover depois do fecho 
                    CmdGravar.Parameters.Add("Rem_artlist", SqlDbType.Int).Value = 2

                Case Is = "2" ' Se deseja remover de sua tabela
                    CmdGravar.Parameters.Add("Rem_artlist", SqlDbType.Int).Value = 3

            End Select

            ' Fecha_contas comes from ChkFecharConta, and No_parc_tran comes from ChkMoverArtigos.
            ' These are the same columns CellEnter reads back into those boxes.
            If ChkFecharConta.Checked = True Then
                CmdGravar.Parameters.Add("Fecha_contas", SqlDbType.Int).Value = 1
            Else
                CmdGravar.Parameters.Add("Fecha_contas", SqlDbType.Int).Value = 0
            End If

            If ChkMoverArtigos.Checked = True Then
                CmdGravar.Parameters.Add("No_parc_tran", SqlDbType.Int).Value = 1
            Else
                CmdGravar.Parameters.Add("No_parc_tran", SqlDbType.Int).Value = 0
            End If

            ' Enviar and Selected are set to 1 on every insert and every update, whatever their
            ' earlier values were.
            CmdGravar.Parameters.Add("Enviar", SqlDbType.Int).Value = 1
            CmdGravar.Parameters.Add("Selected", SqlDbType.Int).Value = 1
            ConexaoSQL.Open()

            ' The INSERT runs on the same connection object, reopened just above; it is disposed
            ' right after.
            CmdGravar.ExecuteNonQuery()
            ConexaoSQL.Close()
            ConexaoSQL.Dispose()


            'Atualização da data grid view com a data do SQL

            StrConsulta = ClsLigacaoSql.StrQueryLig

            'Faz a Ligação ao SQL 
            strConsulta2 = "SELECT NUMERO, NOME FROM " + StrTabela + " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO As INT)"

            ' The company's list is read again in the same order as in the Load, so the new
            ' operator appears in its sorted place.
            Dim cnn2 As New SqlConnection(StrConsulta)
            cnn2.Open()
            CMD = New SqlCommand(strConsulta2, cnn2)
            CMD.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            DA = New SqlDataAdapter(CMD)
            CMDB = New SqlCommandBuilder(DA)
            ds = New DataSet()
            DA.Fill(ds, StrTabela)
            dt = ds.Tables(StrTabela)
            cnn2.Close()
            cnn2.Dispose()


            ' Rebinding moves the current row to the top, which loads the first operator into the
            ' editor; the saved number is put back further down.
            DGVOperadores.DataSource = ds.Tables(StrTabela)

            ' Read once the grid holds the new operator (a company's first had no row before).
            LastRowIndex = Me.DGVOperadores.Rows.Count - 1

            ' VSelecao is form-level and receives the last row's index. That row is the new
            ' operator when its number sorts highest, as it does with MAXOperadores() + 1.
            VSelecao = LastRowIndex

            myRow = DGVOperadores.Rows.Item(LastRowIndex)

            valores = myRow.Cells("Numero").Value.ToString

            DGVOperadores.ReadOnly = True

            ' Full-row selection makes a click highlight the whole operator rather than a single
            ' cell.
            DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            'Contador *************************
            rc = Me.DGVOperadores.Rows.Count
            ' The counter is recounted after the insert; for example, 4 operators become 5.
            LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + CStr(rc) + " " + ClsIdioma.Traducoes("Operadores")

            ' Selecting the label moves the focus away from the edit boxes.
            LblIndicaCampos.Select()

            ' The header, the panel colour and the hidden GRAVAR controls match the screen as it
            ' looks when it opens; EditAllIn below changes part of this back.
            LblOperadoresEsq.Text = ClsIdioma.Traducoes("Operadores")
            LblOperadoresEsq.BackColor = Color.Silver
            ClsCores.CorFundo_Vermelho(Me.PnlSuperiorFamilia)
            Me.RSGravar.Visible = False
            Me.PBGrava.Visible = False
            Me.LblGravar.Visible = False

            Me.DGVOperadores.AllowUserToResizeRows = False

            ' Every row gets height 30, and the user cannot resize rows. CellFormatting enforces
            ' the same rule each time it runs.
            For w As Integer = 0 To Me.DGVOperadores.Rows.Count - 1
                Dim Row As DataGridViewRow = DGVOperadores.Rows(w)
                Row.Height = 30
            Next

            ClsCores.CorTextos_Vermelho(LblNovo)
            ClsCores.CorTextos_Vermelho(LblNome)
            ClsCores.CorTextos_Preto(LblGravar)
            ClsCores.CorTextos_PretoMAX(LblCancelar)
            ClsCores.CorTextos_PretoMAX(LblEnviar)
            ClsCores.CorTextos_PretoMAX(LblReceber)
            ClsCores.CorTextos_PretoMAX(LblIndicacao)
            LblOperadoresEsq.BackColor = Color.Silver
            ClsCores.CorFundo_Vermelho(Me.PnlSuperiorFamilia)
            ClsCores.CorTextos_Branco(LblOperadoresEsq)
            TxtCodigo.BackColor = Color.WhiteSmoke
            TxtDescricao.BackColor = Color.WhiteSmoke
            Me.RSCodigo.Visible = True
            Me.RSDescricao.Visible = True
            Me.RectangleShape1.Visible = True
            Me.RSCodigo2.Visible = False
            Me.RSDescricao2.Visible = False
            Me.RectangleShape5.Visible = False
            LblOperadoresEsq.Text = ClsIdioma.Traducoes("Operadores")

            Me.RSGravar.Visible = False
            Me.PBGrava.Visible = False
            Me.LblGravar.Visible = False
            Me.PBGravarVermelho.Visible = False
            Me.PBGravarBranco.Visible = True
            Me.PBDelete.Enabled = True
            ClsCores.CorTextos_Preto(LblNovo)
            ClsCores.CorFundo_Branco(LblNovo)
            Me.CmbRArtigos.BackColor = Color.White
            ' Only this insert path turns the combo off after saving; nothing in this form turns
            ' it back on.
            Me.CmbRArtigos.Enabled = False

            ' EditAllIn overrides part of the look set above: the header reads "Editar", GRAVAR
            ' and CANCELAR are shown, and the boxes turn white. The saved operator therefore stays
            ' open for editing.
            EditAllIn()

            ' Clearing the selection first means the row SelecaoGrid selects is the only
            ' highlighted one.
            Me.DGVOperadores.ClearSelection()
            ' Binding the list again loaded its first row into the editor: the number just saved is
            ' put back, so SelecaoGrid selects that operator and CellEnter loads it.
            TxtCodigo.Text = CmdGravar.Parameters("Numero").Value
            SelecaoGrid(DGVOperadores)
            ' The success message appears after the new operator has been selected and loaded.
            MsgBox(ClsIdioma.Traducoes("Operador inserido com sucesso") + "!", vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))


            BCancelar = False


            ' ***********************************************************************************

        Else
            ' The else branch runs when the number already exists for this company, so the row is
            ' rewritten in place.
            BCancelar = False
            ConexaoSQL.Close()

            ' Editar registo existente
            Dim CmdEditar As SqlCommand
            ' The row is found by @NumeroAtual and written back with @Numero. Both come from the
            ' trimmed code box, so the number itself stays the same; for example, a box holding
            ' "5" rewrites operator 5 of the current company.
            CmdEditar = New SqlCommand("UPDATE " + StrTabela + " SET CodEmpresa = @CodEmpresa, Numero = @Numero, Nome = @Nome, Password = @Password," +
           " BlackList = @BlackList, Admin = @Admin, Alt_precos = @Alt_precos, Sem_preco = @Sem_preco, Rem_artlist = @Rem_artlist," +
           " No_parc_tran = @No_parc_tran, Fecha_contas = @Fecha_contas, Enviar = @Enviar,  Selected = @Selected" _
          + " WHERE Numero = @NumeroAtual AND CODEMPRESA = @CodEmpresa", ConexaoSQL)
            ' The current number is trimmed here, while the lookup above used the raw text.
            CmdEditar.Parameters.AddWithValue("@NumeroAtual", Trim(TxtCodigo.Text))

            CmdEditar.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()

            If TxtCodigo.Text <> "" Then
                CmdEditar.Parameters.Add("@Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
            Else
                CmdEditar.Parameters.Add("@Numero", SqlDbType.VarChar).Value = MAXUnidades() + 1
            End If

            CmdEditar.Parameters.Add("@Nome", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)
            ' The password goes from the box to the table exactly as typed, apart from trimming.
            CmdEditar.Parameters.Add("@Password", SqlDbType.VarChar).Value = Trim(TxtPassword.Text)
            CmdEditar.Parameters.Add("@BlackList", SqlDbType.VarChar).Value = "AAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAA="

            If ChkAdministrador.Checked = True Then
                CmdEditar.Parameters.Add("@Admin", SqlDbType.Int).Value = 1
            Else
                CmdEditar.Parameters.Add("@Admin", SqlDbType.Int).Value = 0
            End If

            If ChkAlterarPrecoseArtigos.Checked = True Then
                CmdEditar.Parameters.Add("@Alt_precos", SqlDbType.Int).Value = 1
            Else
                CmdEditar.Parameters.Add("@Alt_precos", SqlDbType.Int).Value = 0
            End If

            If ChkRegistarArtigosSemPreco.Checked = True Then
                CmdEditar.Parameters.Add("@Sem_preco", SqlDbType.Int).Value = 1
            Else
                CmdEditar.Parameters.Add("@Sem_preco", SqlDbType.Int).Value = 0
            End If

            ' The same index-to-value mapping as in the insert branch: 0, 1, 2 become 1, 2, 3.
            Select Case (Me.CmbRArtigos.SelectedIndex)

                Case Is = "0" ' Se deseja remover não depois do fecho 
                    CmdEditar.Parameters.Add("@Rem_artlist", SqlDbType.Int).Value = 1

                Case Is = "1" 'Se deseja remover depois do fecho 
                    CmdEditar.Parameters.Add("@Rem_artlist", SqlDbType.Int).Value = 2

                Case Is = "2" ' Se deseja remover de sua tabela
                    CmdEditar.Parameters.Add("@Rem_artlist", SqlDbType.Int).Value = 3

            End Select

            If ChkFecharConta.Checked = True Then
                CmdEditar.Parameters.Add("@Fecha_contas", SqlDbType.Int).Value = 1
            Else
                CmdEditar.Parameters.Add("@Fecha_contas", SqlDbType.Int).Value = 0
            End If

            If ChkMoverArtigos.Checked = True Then
                CmdEditar.Parameters.Add("@No_parc_tran", SqlDbType.Int).Value = 1
            Else
                CmdEditar.Parameters.Add("@No_parc_tran", SqlDbType.Int).Value = 0
            End If

            CmdEditar.Parameters.Add("@Enviar", SqlDbType.Int).Value = 1
            CmdEditar.Parameters.Add("@Selected", SqlDbType.Int).Value = 1
            ConexaoSQL.Open()

            ' The UPDATE runs, and the connection is then closed and disposed; the reads below
            ' open their own.
            CmdEditar.ExecuteNonQuery()
            ConexaoSQL.Close()
            ConexaoSQL.Dispose()


            ' The row index and its number are taken before the list is reloaded; a current cell
            ' is required. The index is used to reselect the same position, and the number to read
            ' the saved record back.
            LastRowIndex = Me.DGVOperadores.CurrentCell.RowIndex

            VSelecao = LastRowIndex

            myRow = DGVOperadores.Rows.Item(LastRowIndex)

            ' valores is the operator's number as text; it keys the read-back query below.
            valores = myRow.Cells("Numero").Value.ToString

            'Atualização da data grid view com a data do SQL

            StrConsulta = ClsLigacaoSql.StrQueryLig

            'Faz a Ligação ao SQL 
            strConsulta2 = "SELECT NUMERO, NOME FROM " + StrTabela + " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO As INT)"

            Dim cnn2 As New SqlConnection(StrConsulta)
            cnn2.Open()
            CMD = New SqlCommand(strConsulta2, cnn2)
            CMD.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            DA = New SqlDataAdapter(CMD)
            CMDB = New SqlCommandBuilder(DA)
            ds = New DataSet()
            DA.Fill(ds, StrTabela)
            dt = ds.Tables(StrTabela)
            cnn2.Close()
            cnn2.Dispose()


            ' Rebinding loads the first row into the editor through CellEnter; the edited record
            ' is read again below and overwrites it.
            DGVOperadores.DataSource = ds.Tables(StrTabela)

            DGVOperadores.ReadOnly = True

            DGVOperadores.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            DGVOperadores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVOperadores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVOperadores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            'Contador *************************
            rc = Me.DGVOperadores.Rows.Count
            ' The count does not change on an update, but it is recomputed from the new binding.
            LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + CStr(rc) + " " + ClsIdioma.Traducoes("Operadores")

            LblIndicaCampos.Select()

            LblOperadoresEsq.Text = ClsIdioma.Traducoes("Operadores")
            LblOperadoresEsq.BackColor = Color.Silver
            ClsCores.CorFundo_Vermelho(Me.PnlSuperiorFamilia)
            Me.RSGravar.Visible = False
            Me.PBGrava.Visible = False
            Me.LblGravar.Visible = False
            ' Here the combo keeps its current enabled state, unlike after an insert.
            Me.PBDelete.Enabled = True
            Me.DGVOperadores.AllowUserToResizeRows = False

            For w As Integer = 0 To Me.DGVOperadores.Rows.Count - 1
                Dim Row As DataGridViewRow = DGVOperadores.Rows(w)
                Row.Height = 30
            Next

            ClsCores.CorTextos_Vermelho(LblNovo)
            ClsCores.CorTextos_Vermelho(LblNome)
            ClsCores.CorTextos_Preto(LblGravar)
            ClsCores.CorTextos_PretoMAX(LblCancelar)
            ClsCores.CorTextos_PretoMAX(LblEnviar)
            ClsCores.CorTextos_PretoMAX(LblReceber)
            ClsCores.CorTextos_PretoMAX(LblIndicacao)
            LblOperadoresEsq.BackColor = Color.Silver
            ClsCores.CorFundo_Vermelho(Me.PnlSuperiorFamilia)
            ClsCores.CorTextos_Branco(LblOperadoresEsq)
            TxtCodigo.BackColor = Color.WhiteSmoke
            TxtDescricao.BackColor = Color.WhiteSmoke
            Me.RSCodigo.Visible = True
            Me.RSDescricao.Visible = True
            Me.RectangleShape1.Visible = True
            Me.RSCodigo2.Visible = False
            Me.RSDescricao2.Visible = False
            Me.RectangleShape5.Visible = False
            LblOperadoresEsq.Text = ClsIdioma.Traducoes("Operadores")
            Me.RSGravar.Visible = False
            Me.PBGrava.Visible = False
            Me.LblGravar.Visible = False
            Me.PBGravarVermelho.Visible = False
            Me.PBGravarBranco.Visible = True
            Me.PBDelete.Enabled = True
            ClsCores.CorTextos_Preto(LblNovo)
            ClsCores.CorFundo_Branco(LblNovo)
            Me.CmbRArtigos.BackColor = Color.White


            Me.DGVOperadores.ClearSelection()
            ' The same position is reselected. Because the number did not change and the list is
            ' ordered by number, that row still holds the edited operator, unless rows were added
            ' or removed in the meantime.
            Me.DGVOperadores.Rows(LastRowIndex).Selected = True

            ' These defaults stay in place when the read-back finds no row: empty texts and every
            ' right off.
            Dim StrCodigo As String = ""
            Dim StrNome As String = ""
            Dim StrPassword As String = ""
            Dim BAdminON As Boolean
            Dim BAlteraPrecosON As Boolean
            Dim BSemPrecoON As Boolean
            Dim BNoParcialON As Boolean
            Dim BFechaCLN As Boolean
            Dim StrRArtigosON As String
            Dim BEnviarn As Boolean

            Dim myConnectionN As SqlConnection
            myConnectionN = New SqlConnection()
            myConnectionN.ConnectionString = ClsLigacaoSql.StrQueryLig

            myConnectionN.Open()

            Dim myCommandN As SqlCommand
            Dim strSQLN As String
            Dim reader2 As SqlDataReader

            ' The saved row is read straight from the table, so the editor shows what was stored,
            ' for example the trimmed name, rather than what was typed.
            strSQLN = "SELECT * FROM " + StrTabela + " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero "
            myCommandN = New SqlCommand(strSQLN, myConnectionN)
            myCommandN.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            myCommandN.Parameters.AddWithValue("@Numero", valores)
            ' valores is the number taken from the grid row before the list was reloaded.
            reader2 = myCommandN.ExecuteReader()

            If reader2.HasRows Then
                reader2.Read()

                StrCodigo = reader2("Numero")

                If Not IsDBNull(reader2("Nome")) Then
                    StrNome = reader2("Nome")
                Else
                    StrNome = ""
                End If

                If Not IsDBNull(reader2("Password")) Then
                    StrPassword = reader2("Password")
                Else
                    StrPassword = ""
                End If

                If Not IsDBNull(reader2("Admin")) Then
                    ' A non-NULL value converts to Boolean, so 0 gives False and any other number
                    ' gives True; NULL gives False.
                    BAdminON = reader2("Admin")
                Else
                    BAdminON = False
                End If

                If Not IsDBNull(reader2("Alt_precos")) Then
                    BAlteraPrecosON = reader2("Alt_precos")
                Else
                    BAlteraPrecosON = False
                End If

                If Not IsDBNull(reader2("Sem_preco")) Then
                    BSemPrecoON = reader2("Sem_preco")
                Else
                    BSemPrecoON = False
                End If

                If Not IsDBNull(reader2("No_parc_tran")) Then
                    BNoParcialON = reader2("No_parc_tran")
                Else
                    BNoParcialON = False
                End If

                If Not IsDBNull(reader2("Fecha_contas")) Then
                    BFechaCLN = reader2("Fecha_contas")
                Else
                    BFechaCLN = False
                End If


                If Not IsDBNull(reader2("Rem_artlist")) Then
                    ' The stored number becomes text, so 3 becomes "3" for the Select Case further
                    ' down.
                    StrRArtigosON = reader2("Rem_artlist")
                Else
                    StrRArtigosON = ""
                End If

                If Not IsDBNull(reader2("Enviar")) Then
                    BEnviarn = reader2("Enviar")
                Else
                    BEnviarn = False
                End If

            End If
            ' The connection is closed once the values have been copied into local variables.
            myConnectionN.Close()

            ' Setting Text from code clears Modified, so these assignments do not trigger
            ' ValueChanged's edit mode on their own.
            TxtCodigo.Text = StrCodigo
            TxtDescricao.Text = StrNome
            TxtPassword.Text = StrPassword

            ' Each right sets its check box and shows or hides its picture, the same pairing
            ' CellEnter uses.
            If BAdminON = True Then
                ChkAdministrador.Checked = True
                PBAdministrador.Visible = True
            Else
                ChkAdministrador.Checked = False
                PBAdministrador.Visible = False

            End If

            If BAlteraPrecosON = True Then
                ChkAlterarPrecoseArtigos.Checked = True
                PBAlterarPrecoseArt.Visible = True
            Else
                ChkAlterarPrecoseArtigos.Checked = False
                PBAlterarPrecoseArt.Visible = False
            End If

            If BSemPrecoON = True Then
                ChkRegistarArtigosSemPreco.Checked = True
                PBRegistarArtSemPreco.Visible = True
            Else
                ChkRegistarArtigosSemPreco.Checked = False
                PBRegistarArtSemPreco.Visible = False
            End If

            If BNoParcialON = True Then
                ChkMoverArtigos.Checked = True
                PBMoverArtigos.Visible = True
            Else
                ChkMoverArtigos.Checked = False
                PBMoverArtigos.Visible = False
            End If

            If BFechaCLN = True Then
                ChkFecharConta.Checked = True
                PBFecharConta.Visible = True
            Else
                ChkFecharConta.Checked = False
                PBFecharConta.Visible = False
            End If

            ' CValue has been True since the Load. "1", "2" and "3" select indexes 0, 1 and 2, and
            ' NULL ("") selects 0. Any other value, for example "4", matches no case and leaves
            ' the combo as it was.
            If CValue = True Then

                Select Case (StrRArtigosON)

                    Case Is = "1"

                        CmbRArtigos.SelectedIndex = 0

                    Case Is = "2"

                        CmbRArtigos.SelectedIndex = 1

                    Case Is = "3"

                        CmbRArtigos.SelectedIndex = 2

                    Case Is = ""
                        CmbRArtigos.SelectedIndex = 0

                End Select

            End If
            ' Fim do preenchimento c/ propriedades do Registo ******************************

            EditAllIn()

            ' In this branch the message comes before the row is selected again, the reverse of
            ' the insert branch.
            MsgBox(ClsIdioma.Traducoes("Operador alterado com sucesso") + "!", vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            ' TxtCodigo now holds the number that was read back, which SelecaoGrid then selects.
            SelecaoGrid(DGVOperadores)
            BCancelar = False

        End If

    End Sub

    ''' <summary>
    ''' This runs for every cell that is painted, and each call stripes all rows, bolds the selected
    ''' row's cells and resets every row height.
    ''' </summary>
    Private Sub DGVOperadores_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVOperadores.CellFormatting
        ' Implementação da cor diferente para cada linha par permitindo 
        ' maior clarificação da informação quando se utilizar o group ou sort

        Dim bcolor As Color = Color.White

        ' The stripes follow the rows' current order: rows 0, 2, 4 are White and rows 1, 3 are
        ' WhiteSmoke. A re-sort therefore restripes the rows instead of moving their old colours
        ' along with them.
        For Each Row As DataGridViewRow In DGVOperadores.Rows
            Row.DefaultCellStyle.BackColor = bcolor
            bcolor = If(bcolor = Color.White, Color.WhiteSmoke, Color.White)
        Next

        ' Only cells in a selected row get the bold font; other cells keep the grid's font.
        Dim boldFont = New Font(DGVOperadores.Font, FontStyle.Bold)
        ' situação de linha selecionada
        If DGVOperadores.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = boldFont
            ' Quando for selecionado vou alterar a cor do butão eliminar para branco
            If DGVOperadores.Columns(e.ColumnIndex).Name = "Column1" Then

                ' In the delete column (Column1) of a selected row, a cell with a value shows the
                ' white 12x12 icon, and an empty cell shows the grey 10x10 icon.
                If Not (e.Value Is Nothing) Then
                    e.Value = My.Resources.eliminar_12x12_white
                Else
                    e.Value = My.Resources.eliminar_10x10_Grey
                End If
            End If
        Else

        End If

        ' The heights are reset on each call, so rows that were added or rebound still come out at
        ' 30.
        For w As Integer = 0 To Me.DGVOperadores.Rows.Count - 1
            Dim Row As DataGridViewRow = DGVOperadores.Rows(w)
            Row.Height = 30
        Next

        ' Fica sem a possibilidade de alterar o tamanho de linhas por parte do utilizador
        Me.DGVOperadores.AllowUserToResizeRows = False

    End Sub

    ''' <summary>
    ''' Puts the operator record into edit mode, as FrmLojasV2.EditAllIn does for shops: red
    ''' header, save and cancel controls shown (as FrmTaxasV2.VerificaAlteracoes), white boxes and
    ''' the edit outlines.
    ''' </summary>
    Private Function EditAllIn()
        ' EditAllIn is called from the save paths, from ValueChanged and from LblNovo_Click, and
        ' it ends by moving the focus to the grid.
        LblOperadoresEsq.Text = ClsIdioma.Traducoes("Editar")
        ClsCores.CorFundo_Vermelho(LblOperadoresEsq)
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)

        ' GRAVAR, its icon and its outline are shown together and hidden together;
        ' LblCancela_Click hides all three.
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtDescricao)
        ClsCores.CorFundo_Branco(TxtPassword)

        ' The grey outlines are swapped for the edit outlines, the "2" shapes; LblCancela_Click
        ' swaps them back.
        RSCodigo.Visible = False
        RSDescricao.Visible = False
        RSPassword.Visible = False
        RectangleShape1.Visible = False

        RSCodigo2.Visible = True
        RSDescricao2.Visible = True
        RSPassword2.Visible = True
        RectangleShape5.Visible = True

        ' The CANCELAR group appears only in edit mode; LblCancela_Click and the Load-time look
        ' leave it hidden.
        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True
        PictureBox1.Visible = True
        ClsCores.CorTextos_Preto(LblCancela)

        ' The focus ends on the grid, so a caller that wants to keep typing in a box must set the
        ' focus back, as ValueChanged does.
        DGVOperadores.Focus()

    End Function

    ''' <summary>
    ''' A box the user has changed puts the record in edit mode (GRAVAR shown), as in FrmTaxasV2 and
    ''' FrmUnidadesV2; the box keeps the focus. The three boxes are CaixaTexto, whose Text set from code
    ''' clears Modified, so a loaded value does not count.
    ''' </summary>
    Private Sub ValueChanged(sender As Object, e As EventArgs) Handles TxtCodigo.ModifiedChanged, TxtDescricao.ModifiedChanged, TxtPassword.ModifiedChanged
        ' ModifiedChanged also fires when Modified turns False, for example when code sets Text,
        ' so only a change made by the user counts. The focus goes back to the box because
        ' EditAllIn moved it to the grid.
        If DirectCast(sender, TextBox).Modified Then EditAllIn() : DirectCast(sender, Control).Focus()
    End Sub

    ''' <summary>
    ''' NOVO, as in FrmTaxasV2 and FrmUnidadesV2: edit mode with the fields and rights emptied, the
    ''' next free number offered and no grid row selected.
    ''' </summary>
    Private Sub LblNovo_Click(sender As Object, e As EventArgs) Handles LblNovo.Click, PBGravarBranco.Click
        EditAllIn()
        LblOperadoresEsq.Text = ClsIdioma.Traducoes("Novo Operador")
        ' The red save icon stands for the new-operator state, and LblCancela_Click brings the
        ' white one back.
        PBGravarBranco.Visible = False : PBGravarVermelho.Visible = True
        ' NOVO is shown in white text on red, 213, 37, 36, while a new operator is being entered.
        ClsCores.CorTextos_Branco(LblNovo) : LblNovo.BackColor = Color.FromArgb(213, 37, 36)
        ' The boxes are emptied from code, which does not count as a user change; the
        ' remove-articles choice goes back to index 0, stored as Rem_artlist 1.
        TxtDescricao.Text = "" : TxtPassword.Text = "" : CmbRArtigos.SelectedIndex = 0
        For Each Chk As CheckBox In {ChkAdministrador, ChkAlterarPrecoseArtigos, ChkRegistarArtigosSemPreco, ChkMoverArtigos, ChkFecharConta} : Chk.Checked = False : Next
        For Each PB As PictureBox In {PBAdministrador, PBAlterarPrecoseArt, PBRegistarArtSemPreco, PBMoverArtigos, PBFecharConta} : PB.Visible = False : Next
        ' The number offered is one more than MAXOperadores() returns; for example, 12 gives "13".
        ' Saving with that number finds no row, so LblGravar_Click takes the insert path.
        TxtCodigo.Text = MAXOperadores() + 1
        ' With no row selected, the editor shows only the blank new operator.
        DGVOperadores.ClearSelection()
        TxtDescricao.Focus()
    End Sub

    ''' <summary>
    ''' The delete-all icon opens FrmEliminarTOperadores when the company has operators, as
    ''' FrmUnidadesV2 opens FrmEliminarTUnidades.
    ''' </summary>
    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click
        ' The dialog opens only when ToTalOperadorDEL() reports more than zero; otherwise the
        ' click does nothing. ShowDialog blocks this screen until the dialog closes.
        If ToTalOperadorDEL() > 0 Then FrmEliminarTOperadores.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the send-operators wizard (FrmEnviarOperadores) in PnlGlobal, as FrmArtigosV2 does for
    ''' articles.
    ''' </summary>
    Private Sub LblEnviar_Click(sender As Object, e As EventArgs) Handles LblEnviar.Click

        ' The names of the panel's controls are collected first and removed afterwards, so the
        ' collection is not changed while it is being looped over. This screen is itself one of
        ' them.
        Dim cntList() As String = {""}
        Dim cnt As Integer = 0
        For Each y As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve cntList(cnt)
            cntList(cnt) = y.name
            cnt += 1
        Next

        ' With no controls, cnt stays 0 and the list keeps only its initial "" entry, which is
        ' never looked up.
        If cnt > 0 Then
            For cnt = LBound(cntList) To UBound(cntList)
                ' Find also searches nested controls, while RemoveByKey removes only a direct
                ' child of the panel with that name.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(cntList(cnt), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(cntList(cnt))
                End If
            Next
        End If

        ' TopLevel False lets the wizard sit inside PnlGlobal as a child control, and Dock Fill
        ' makes it cover the whole panel.
        Dim newform As New FrmEnviarOperadores With {
            .TopLevel = False,
            .AutoSize = True
            }
        newform.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(newform)
        newform.Show()

    End Sub

    ''' <summary>
    ''' Operators have no receive wizard: every server is asked for its operators at once
    ''' (ClsReceberOperadores writes them into UTILIZADORES), and the screen is opened again.
    ''' </summary>
    Private Sub LblReceber_Click(sender As Object, e As EventArgs) Handles LblReceber.Click

        ' When GetPermissoes returns 0 for the logged-in user's ReceberDados right, the click ends
        ' silently.
        If GetPermissoes(My.Settings.NomeLogin, "ReceberDados") = 0 Then Exit Sub

        ' Without any server there is no one to ask, so the user is told and nothing is requested.
        If IPS_Servidores() = "" Then
            MsgBox(ClsIdioma.Traducoes("Não existe nenhum Servidor criado"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
            Exit Sub
        End If

        ' The AppStarting cursor stays on while the servers are asked and goes back to Default
        ' afterwards.
        Cursor = Cursors.AppStarting
        ' Controlo is cleared first, so the check after the loop only sees failures from this
        ' round.
        ClsReceberOperadores.Controlo = ""
        ' The list from IP() is split on ";", and each non-empty part is asked in turn; for
        ' example, "a;;b" asks "a" and "b" and skips the empty middle part.
        For Each Ip_Servidor As String In IP().Split(";")
            If Ip_Servidor <> "" Then ClsReceberOperadores.Recebe_pedido(Ip_Servidor, Porta_Servidores(), "/site/operadores")
        Next
        Cursor = Cursors.Default

        ' A failure has already been reported by ClsReceberOperadores.
        If ClsReceberOperadores.Controlo = "" Then
            MsgBox(ClsIdioma.Traducoes("Operadores recebidos com sucesso") & "!", MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If

        ' The panel is cleared, this screen included, and a fresh FrmOperadoresV2 is opened, whose
        ' Load lists the operators now in UTILIZADORES.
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
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(cntList(cnt))
                End If
            Next
        End If

        Dim newform As New FrmOperadoresV2 With {
            .TopLevel = False,
            .AutoSize = True
            }
        newform.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(newform)
        newform.Show()

    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        ' The extra ENVIAR icons forward to LblEnviar_Click, which ignores its sender and
        ' arguments.
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click
        LblEnviar_Click(LblEnviar, Nothing)
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        ' The extra RECEBER icons forward to LblReceber_Click in the same way, permission check
        ' included.
        LblReceber_Click(LblReceber, Nothing)
    End Sub

    Private Sub PBReceber_Click(sender As Object, e As EventArgs) Handles PBReceber.Click
        LblReceber_Click(LblReceber, Nothing)
    End Sub

    ''' <summary>
    ''' CANCELAR, as FrmTaxasV2's: the edit is dropped (the editor's look as the screen opens: GRAVAR
    ''' and CANCELAR hidden, grey boxes) and the current row is loaded into the editor again.
    ''' </summary>
    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click, PBCancela.Click, RSCancelar.Click
        ' The header goes back to "Operadores" while keeping its red background.
        LblOperadoresEsq.Text = ClsIdioma.Traducoes("Operadores") : ClsCores.CorFundo_Vermelho(LblOperadoresEsq)
        For Each Caixa As TextBox In {TxtCodigo, TxtDescricao, TxtPassword} : Caixa.BackColor = Color.WhiteSmoke : Next
        For Each Forma In {RSCodigo, RSDescricao, RSPassword, RectangleShape1} : Forma.Visible = True : Next
        For Each Forma In {RSCodigo2, RSDescricao2, RSPassword2, RectangleShape5, RSGravar, RSCancelar} : Forma.Visible = False : Next
        ' Every save and cancel control is hidden, including the red save icon NOVO showed;
        ' PBGravarBranco comes back on the next statement.
        For Each Ctl As Control In {PBGrava, LblGravar, PBCancela, LblCancela, PictureBox1, PBGravarVermelho} : Ctl.Visible = False : Next
        PBGravarBranco.Visible = True : ClsCores.CorTextos_Preto(LblNovo) : ClsCores.CorFundo_Branco(LblNovo)
        ' The current row is reloaded, discarding what was typed. If no row is current, for
        ' example after NOVO cleared the selection, CellEnter returns at once and the boxes keep
        ' the typed values.
        DGVOperadores_CellEnter(DGVOperadores, Nothing)
    End Sub

    ''' <summary>
    ''' VOLTAR: the screen closes and the organisation chart takes its place, as in FrmTaxasV2.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click, PBCancelar.Click, PictureBox4.Click
        ' The screen closes first; the organisation chart then fills PnlGlobal.
        Close()
        Dim subMenu As New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
        subMenu.Dock = DockStyle.Fill
        FrmPrincipalV2.PnlGlobal.Controls.Add(subMenu)
        subMenu.Show()
        FrmPrincipalV2.PnlGlobal.Select()
        ' Every side-menu button gets its colour icon, a grey background and white text, and the
        ' home icon is shown in white on red.
        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnArtigos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnFamilias)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnLojas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnDepartamentos)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUnidades)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnTaxas)
        ClsCores.CorTextos_Branco(FrmPrincipalV2.BtnUtilizadores)
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)
    End Sub

    ''' <summary>
    ''' A click on the delete icon column (Column1) asks, in PnlMsg, whether to delete the row's
    ''' operator, as DGVTaxas_CellClick does; BtnSim_Click then deletes it.
    ''' </summary>
    Private Sub DGVOperadores_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVOperadores.CellClick
        ' Header clicks (RowIndex -1) are ignored, and only the delete-icon column opens the
        ' question.
        If e.RowIndex >= 0 And DGVOperadores.Columns(e.ColumnIndex).Name = "Column1" Then
            ' The number and the name are taken from the current row and shown in the question so
            ' the user can check which operator will go.
            Dim Codigo As String = DGVOperadores.CurrentRow.Cells("Numero").Value.ToString
            Dim Nome As String = DGVOperadores.CurrentRow.Cells("Nome").Value.ToString
            ' Nothing is deleted yet: BtnSim_Click deletes the current row's operator, and
            ' BtnCancelar_Click only closes the panel.
            PnlMsg.Visible = True
            lblSuperior.Text = ClsIdioma.Traducoes("Eliminar Operador") + "?"
            lblMsg.Text = (ClsIdioma.Traducoes("Deseja Eliminar o Operador ") + "( " + Codigo + " - " + Nome + " ) ?")
            BtnCancelar.Text = "       " + ClsIdioma.Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " + ClsIdioma.Traducoes("Eliminar").ToUpper
        End If
    End Sub

    ''' <summary>
    ''' ELIMINAR deletes the asked operator (the current row's) from the current company's
    ''' UTILIZADORES, then lists the company's operators again with their count, as
    ''' FrmTaxasV2.BtnSim_Click does.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        Try
            Using Ligacao As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Ligacao.Open()
                ' The delete is limited to one number within the current company, so operators
                ' with the same number in other companies are kept.
                Dim Cmd As New SqlCommand("DELETE FROM UTILIZADORES WHERE NUMERO = @Numero AND CODEMPRESA = @CodEmpresa", Ligacao)
                Cmd.Parameters.AddWithValue("@Numero", DGVOperadores.CurrentRow.Cells("Numero").Value.ToString)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            ' An error is shown, and the panel is still closed and the list still reloaded
            ' afterwards.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
        PnlMsg.Visible = False
        ' The whole list comes back, as after FrmTaxasV2's delete.
        TxtProcurarOperadores.Text = ClsIdioma.Traducoes("Pesquisar")
        FilterData(TxtProcurarOperadores.Text)
        Count = DGVOperadores.Rows.Count
        LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + CStr(Count) + " " + ClsIdioma.Traducoes("Operadores")
        ' All three statements after Then belong to the single-line If, so the editor is emptied
        ' only when no operators are left.
        If Count = 0 Then TxtCodigo.Text = "" : TxtDescricao.Text = "" : TxtPassword.Text = ""
    End Sub

    ''' <summary>
    ''' The panel's cancel button and its close icon both hide the panel.
    ''' </summary>
    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click, PBClose.Click
        ' The panel closes and nothing is deleted.
        PnlMsg.Visible = False
    End Sub

    Private Sub TxtProcurarOperadores_Enter(sender As Object, e As EventArgs) Handles TxtProcurarOperadores.Enter
        ' Clearing the placeholder raises TextChanged with an empty box, which lists every
        ' operator.
        If TxtProcurarOperadores.Text = ClsIdioma.Traducoes("Pesquisar") Then TxtProcurarOperadores.Text = ""
    End Sub

    ''' <summary>
    ''' Filters as the text changes. The designer and the Load put the placeholder in before the Load
    ''' fills the remove-articles choices (CValue): a list bound then would load its first row into
    ''' an editor without them, so the Load lists the operators itself.
    ''' </summary>
    Private Sub TxtProcurarOperadores_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarOperadores.TextChanged
        ' Before the Load sets CValue, text changes are ignored.
        If CValue Then FilterData(TxtProcurarOperadores.Text)
    End Sub

    ''' <summary>
    ''' Lists the current company's operators whose number or name holds the search text, or all of
    ''' them when the box is empty or shows the placeholder, as FrmTaxasV2.FilterData.
    ''' </summary>
    Public Sub FilterData(ByVal ValoraProcurar As String)
        Dim Sql As String
        ' The choice depends on the box's text, not on ValoraProcurar, which only fills @Procurar.
        ' For example, "jo" lists operators whose name or number contains "jo". A % or _ typed
        ' into the box acts as a LIKE wildcard.
        If TxtProcurarOperadores.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarOperadores.Text.Length > 0 Then
            Sql = "SELECT NUMERO, NOME FROM UTILIZADORES WITH (NOLOCK) WHERE (NOME LIKE '%' + @Procurar + '%' OR NUMERO LIKE '%' + @Procurar + '%') AND CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO As INT)"
            PBApagarPesquisa.Visible = True
        Else
            Sql = "SELECT NUMERO, NOME FROM UTILIZADORES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa ORDER BY Cast(NUMERO As INT)"
            PBApagarPesquisa.Visible = False
        End If

        Dim Ligacao As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim Cmd As New SqlCommand(Sql, Ligacao)
        ' A Nothing argument is sent as "". The parameter is always added, even when the full-list
        ' query does not use it.
        Cmd.Parameters.AddWithValue("@Procurar", If(ValoraProcurar, ""))
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim Tabela As New DataTable
        Dim Adaptador As New SqlDataAdapter(Cmd)
        ' Fill opens the closed connection itself and closes it when done, so no explicit Open is
        ' needed.
        Adaptador.Fill(Tabela)
        Ligacao.Dispose()

        ' Rebinding loads the first listed operator into the editor through CellEnter; an empty
        ' result leaves the editor as it was.
        DGVOperadores.DataSource = Tabela
    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        ' Putting the placeholder back raises TextChanged, which already lists every operator; the
        ' explicit call then lists them again.
        TxtProcurarOperadores.Text = ClsIdioma.Traducoes("Pesquisar")
        FilterData(TxtProcurarOperadores.Text)
        ' The focus goes to the grid so the box does not clear the placeholder through its Enter
        ' handler.
        DGVOperadores.Focus()
    End Sub

End Class
