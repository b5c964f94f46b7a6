Imports System.Data.SqlClient
Partial Public Class FrmFornecedores
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the supplier in TxtCodigo for the current company. It inserts when no row matches and
    ''' updates otherwise, then reloads the grid and counter and confirms in the user's language.
    ''' Any conversion or database error escapes this handler, so nothing is reloaded or confirmed.
    ''' </summary>
    Private Sub PBGuardar_Click(sender As System.Object, e As System.EventArgs) Handles PBGuardar.Click

        Dim activo As Integer
        Dim Enviar1 As Integer
        Dim TABELA = "FORNECEDORES"
        ' The database is named by BaseDados. The connection string also sets Initial Catalog to
        ' master, but SqlClient treats "database" as the same keyword and keeps the last one, so
        ' BaseDados wins. With pooling off, every Open makes a new physical connection.
        Dim str As String = ("Data Source=(local)\SQLEXPRESS;" & "Initial Catalog=master;" + "Integrated Security=True;" + "Pooling=False;database=" & BaseDados)
        Dim condb As New SqlConnection(str)
        condb.Open()
        ' This lookup only decides between insert and update. A code is unique only within a
        ' company, so the same code under another company counts as not found. NOLOCK reads
        ' uncommitted data, so a row another session is still inserting can count as existing.
        Dim SqlCom1 As SqlCommand = New SqlCommand("SELECT * FROM " & TABELA & " WITH(NOLOCK) WHERE CODIGO = @CodigoProcura AND CODEMPRESA = " & NEmpresa(), condb)
        ' The lookup trims and upper-cases the code. A blank box is looked up as an empty string,
        ' so it reaches the insert branch only when the company has no row with an empty code.
        SqlCom1.Parameters.Add("@CodigoProcura", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper
        Dim SqlDataR As SqlDataReader = SqlCom1.ExecuteReader()

        ' No field of the reader is ever read; only whether a row exists matters.
        If SqlDataR.HasRows = False Then
            ' Closing the connection also ends the open reader. That is what lets the same
            ' connection be reopened for the insert below.
            condb.Close()

            Dim SqlCom2 As SqlCommand = New SqlCommand("INSERT INTO " & TABELA & " (Codigo,CodEmpresa,Nome,Nome2,Morada,Localidade,CodPostal,Concelho,Obs,Telemovel, Contribuinte,Telefone,Fax,Email,Num_cond_pag,Cond_pag,Prazo,Desconto,Saldo,Plafond,Codprod1,Codprod2,Codprod3,Desativo,D_ini,Enviar) Values (@Codigo,@CodEmpresa,@Nome,@Nome2,@Morada,@Localidade,@CodPostal,@Concelho,@Obs,@Telemovel,@Contribuinte,@Telefone,@Fax,@Email,@Num_cond_pag,@Cond_pag,@Prazo,@Desconto,@Saldo,@Plafond,@Codprod1,@Codprod2,@Codprod3,@Desativo,@D_ini,@Enviar)", condb)
            If TxtCodigo.Text.Trim() <> "" Then
                ' The code is stored in the trimmed, upper-cased form the lookup above searches for.
                SqlCom2.Parameters.Add("@Codigo", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper
            Else
                ' A blank code gets one more than the value MAXFornecedores returns, so 41 gives a
                ' new code of 42.
                SqlCom2.Parameters.Add("@Codigo", SqlDbType.VarChar).Value = MAXFornecedores() + 1
            End If

            SqlCom2.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            SqlCom2.Parameters.Add("@Nome", SqlDbType.VarChar).Value = TxtNome.Text
            SqlCom2.Parameters.Add("@Nome2", SqlDbType.VarChar).Value = TxtNome2.Text
            SqlCom2.Parameters.Add("@Morada", SqlDbType.VarChar).Value = TxtMorada.Text
            SqlCom2.Parameters.Add("@Localidade", SqlDbType.VarChar).Value = TxtLocalidade.Text
            SqlCom2.Parameters.Add("@CodPostal", SqlDbType.VarChar).Value = TxtCodPostal.Text
            SqlCom2.Parameters.Add("@Concelho", SqlDbType.VarChar).Value = TxtSitio.Text
            SqlCom2.Parameters.Add("@Obs", SqlDbType.VarChar).Value = TxtObs.Text
            SqlCom2.Parameters.Add("@Telemovel", SqlDbType.VarChar).Value = TxtTlm.Text
            SqlCom2.Parameters.Add("@Contribuinte", SqlDbType.VarChar).Value = TxtNIF.Text
            SqlCom2.Parameters.Add("@Telefone", SqlDbType.VarChar).Value = TxtTelefone.Text
            SqlCom2.Parameters.Add("@Fax", SqlDbType.VarChar).Value = TxtFax.Text
            SqlCom2.Parameters.Add("@Email", SqlDbType.VarChar).Value = TxtEmail.Text
            If Trim(TxtCondPaga.Text) <> "" Then
                ' The text is converted to TinyInt when the command runs. It must be a whole
                ' number from 0 to 255, or ExecuteNonQuery throws and nothing is saved.
                SqlCom2.Parameters.Add("@Num_cond_pag", SqlDbType.TinyInt).Value = TxtCondPaga.Text
            Else
                SqlCom2.Parameters.Add("@Num_cond_pag", SqlDbType.TinyInt).Value = 0
            End If

            SqlCom2.Parameters.Add("@Cond_pag", SqlDbType.VarChar).Value = TxtDesc2.Text
            SqlCom2.Parameters.Add("@Prazo", SqlDbType.VarChar).Value = TxtPrazo.Text
            ' The discount box holds a percentage (TxtDesconto_TextChanged keeps it as "10%"), whose
            ' last character is cut off before conversion, so "10%" is sent as 10. An empty box
            ' sends 0.
            Dim Descont As String = TxtDesconto.Text
            If Descont.Length > 0 Then
                Descont = Descont.Remove(Descont.Length - 1)
            Else
                Descont = 0
            End If
            SqlCom2.Parameters.Add("@Desconto", SqlDbType.Decimal).Value = Descont
            If Trim(TxtSaldo.Text) <> "" Then
                ' The balance text must convert to Decimal, or the insert fails when it executes.
                SqlCom2.Parameters.Add("@Saldo", SqlDbType.Decimal).Value = TxtSaldo.Text
            Else
                SqlCom2.Parameters.Add("@Saldo", SqlDbType.Decimal).Value = 0
            End If

            ' Every save writes 0 to Plafond and "1", "2", "3" to the three product codes. The
            ' update below does the same, so values stored there by other means are overwritten.
            SqlCom2.Parameters.Add("@Plafond", SqlDbType.Decimal).Value = 0
            SqlCom2.Parameters.Add("@Codprod1", SqlDbType.VarChar).Value = "1"
            SqlCom2.Parameters.Add("@Codprod2", SqlDbType.VarChar).Value = "2"
            SqlCom2.Parameters.Add("@Codprod3", SqlDbType.VarChar).Value = "3"

            If ChkDesativo.Checked Then
                activo = 1
            Else
                activo = 0
            End If
            ' The checkbox becomes 1 or 0 and is stored through a VarChar parameter.
            SqlCom2.Parameters.Add("@Desativo", SqlDbType.VarChar).Value = activo

            If Trim(TxtData.Text) <> "" Then
                ' SmallDateTime keeps minutes only and accepts dates from 1900-01-01 to
                ' 2079-06-06. Typed text outside that range, or text that does not parse, fails
                ' the insert.
                SqlCom2.Parameters.Add("@D_ini", SqlDbType.SmallDateTime).Value = TxtData.Text
            Else
                ' With no date typed, the start date is the moment of saving.
                SqlCom2.Parameters.Add("@D_ini", SqlDbType.SmallDateTime).Value = Now
            End If

            ' A new supplier is always inserted with Enviar = 1; ChkEnviar is read only when
            ' updating.
            SqlCom2.Parameters.Add("@Enviar", SqlDbType.Int).Value = 1
            condb.Open()
            Try
                SqlCom2.ExecuteNonQuery()
            Finally
                condb.Close()
                condb.Dispose()
            End Try


            Dim sqlStr As String
            Dim sqlCmd As SqlCommand
            Dim sqlDataA As SqlDataAdapter
            Dim sqlCmdB As SqlCommandBuilder
            Dim dsData As DataSet
            Dim dtData As DataTable
            Dim navega As Integer = 0
            Dim conection As String
            conection = ("Data Source=(local)\SQLEXPRESS;" & "Initial Catalog=master;" + "Integrated Security=True;" + "Pooling=False;database=" & BaseDados)

            ' The whole list for the current company is reloaded from the database. The new row
            ' therefore appears in the grid, and rows of other companies never do.
            sqlStr = "SELECT * FROM " & TABELA & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()
            Dim SqlConn As New SqlConnection(conection)
            SqlConn.Open()
            sqlCmd = New SqlCommand(sqlStr, SqlConn)
            sqlDataA = New SqlDataAdapter(sqlCmd)
            sqlCmdB = New SqlCommandBuilder(sqlDataA)
            dsData = New DataSet()
            sqlDataA.Fill(dsData, TABELA)
            dtData = dsData.Tables(TABELA)
            SqlConn.Close()
            SqlConn.Dispose()

            ' Binding a new table replaces whatever the grid showed before, including any filter
            ' built on the previous source.
            DGVFornecedores.DataSource = dsData.Tables(TABELA)
            DGVFornecedores.ReadOnly = True
            DGVFornecedores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVFornecedores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVFornecedores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVFornecedores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            navega = DGVFornecedores.Rows.Count
            ' The counter is the grid's row count after rebinding, not a separate count query.
            LblContador.Text = navega
            ' Focus goes back to the search box so the next supplier can be looked up straight
            ' away.
            TxtProcurar.Select()
            ' The message text and title pass through ClsIdioma.Traducoes, so both keys must exist
            ' there for every language.
            MsgBox(ClsIdioma.Traducoes("Fornecedor inserido com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

        Else
            ' A row with this code already exists for the company, so the same connection is
            ' closed and reused for the update.
            condb.Close()

            ' CodEmpresa is rewritten with the current company, and the WHERE clause limits the
            ' update to rows of that same company.
            Dim SqlCom2 As SqlCommand = New SqlCommand("UPDATE " & TABELA & " SET Codigo = @Codigo, CodEmpresa = @CodEmpresa, Nome = @Nome , Nome2 = @Nome2 , Morada = @Morada, Localidade = @Localidade, CodPostal = @CodPostal , Concelho = @Concelho, Obs = @Obs, Telemovel = @Telemovel, Contribuinte = @Contribuinte, Telefone = @Telefone, Fax = @Fax, Email = @Email, Num_cond_pag = @Num_cond_pag, Cond_pag = @Cond_pag, Prazo = @Prazo, Desconto = @Desconto, Saldo = @Saldo, Plafond = @Plafond, Codprod1 = @Codprod1, Codprod2 = @Codprod2, Codprod3 = @Codprod3, Desativo = @Desativo, D_ini = @D_ini, Enviar = @Enviar WHERE CODIGO = @CodigoFiltro AND CODEMPRESA = " & NEmpresa(), condb)
            ' The row is matched, and Codigo written back, in the trimmed, upper-cased form the
            ' lookup found.
            SqlCom2.Parameters.Add("@CodigoFiltro", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper

            SqlCom2.Parameters.Add("@Codigo", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper
            SqlCom2.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            SqlCom2.Parameters.Add("@Nome", SqlDbType.VarChar).Value = TxtNome.Text
            SqlCom2.Parameters.Add("@Nome2", SqlDbType.VarChar).Value = TxtNome2.Text
            SqlCom2.Parameters.Add("@Morada", SqlDbType.VarChar).Value = TxtMorada.Text
            SqlCom2.Parameters.Add("@Localidade", SqlDbType.VarChar).Value = TxtLocalidade.Text
            SqlCom2.Parameters.Add("@CodPostal", SqlDbType.VarChar).Value = TxtCodPostal.Text
            SqlCom2.Parameters.Add("@Concelho", SqlDbType.VarChar).Value = TxtSitio.Text
            SqlCom2.Parameters.Add("@Obs", SqlDbType.VarChar).Value = TxtObs.Text
            SqlCom2.Parameters.Add("@Telemovel", SqlDbType.VarChar).Value = TxtTlm.Text
            SqlCom2.Parameters.Add("@Contribuinte", SqlDbType.VarChar).Value = TxtNIF.Text
            SqlCom2.Parameters.Add("@Telefone", SqlDbType.VarChar).Value = TxtTelefone.Text
            SqlCom2.Parameters.Add("@Fax", SqlDbType.VarChar).Value = TxtFax.Text
            SqlCom2.Parameters.Add("@Email", SqlDbType.VarChar).Value = TxtEmail.Text
            If Trim(TxtCondPaga.Text) <> "" Then
                SqlCom2.Parameters.Add("@Num_cond_pag", SqlDbType.TinyInt).Value = TxtCondPaga.Text
            Else
                SqlCom2.Parameters.Add("@Num_cond_pag", SqlDbType.TinyInt).Value = 0
            End If

            SqlCom2.Parameters.Add("@Cond_pag", SqlDbType.VarChar).Value = TxtDesc2.Text
            SqlCom2.Parameters.Add("@Prazo", SqlDbType.VarChar).Value = TxtPrazo.Text
            Dim Descont As String = TxtDesconto.Text
            If Descont.Length > 0 Then
                Descont = Descont.Remove(Descont.Length - 1)

            Else
                ' An empty discount box sends 0, which overwrites the stored discount.
                Descont = 0
            End If
            SqlCom2.Parameters.Add("@Desconto", SqlDbType.Decimal).Value = Descont
            If Trim(TxtSaldo.Text) <> "" Then
                SqlCom2.Parameters.Add("@Saldo", SqlDbType.Decimal).Value = TxtSaldo.Text
            Else
                SqlCom2.Parameters.Add("@Saldo", SqlDbType.Decimal).Value = 0
            End If

            SqlCom2.Parameters.Add("@Plafond", SqlDbType.Decimal).Value = 0
            SqlCom2.Parameters.Add("@Codprod1", SqlDbType.VarChar).Value = "1"
            SqlCom2.Parameters.Add("@Codprod2", SqlDbType.VarChar).Value = "2"
            SqlCom2.Parameters.Add("@Codprod3", SqlDbType.VarChar).Value = "3"

            If ChkDesativo.Checked Then
                activo = 1
            Else
                activo = 0
            End If
            SqlCom2.Parameters.Add("@Desativo", SqlDbType.VarChar).Value = activo

            If Trim(TxtData.Text) <> "" Then
                SqlCom2.Parameters.Add("@D_ini", SqlDbType.SmallDateTime).Value = TxtData.Text
            Else
                ' A blank date field replaces the stored start date with the moment of this
                ' update.
                SqlCom2.Parameters.Add("@D_ini", SqlDbType.SmallDateTime).Value = Now
            End If

            ' Unlike the insert, the update takes Enviar from ChkEnviar, so unticking it stores 0.
            If ChkEnviar.Checked Then
                Enviar1 = 1
            Else
                Enviar1 = 0
            End If
            SqlCom2.Parameters.Add("@Enviar", SqlDbType.Int).Value = Enviar1
            condb.Open()
            Try
                SqlCom2.ExecuteNonQuery()
            Finally
                condb.Close()
                condb.Dispose()
            End Try


            Dim sqlStr As String
            Dim sqlCmd As SqlCommand
            Dim sqlDataA As SqlDataAdapter
            Dim sqlCmdB As SqlCommandBuilder
            Dim dsData As DataSet
            Dim dtData As DataTable
            Dim navega As Integer = 0
            Dim conection As String
            conection = ("Data Source=(local)\SQLEXPRESS;" & "Initial Catalog=master;" + "Integrated Security=True;" + "Pooling=False;database=" & BaseDados)

            sqlStr = "SELECT * FROM " & TABELA & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()
            Dim SqlConn As New SqlConnection(conection)
            SqlConn.Open()
            sqlCmd = New SqlCommand(sqlStr, SqlConn)
            sqlDataA = New SqlDataAdapter(sqlCmd)
            sqlCmdB = New SqlCommandBuilder(sqlDataA)
            dsData = New DataSet()
            sqlDataA.Fill(dsData, TABELA)
            dtData = dsData.Tables(TABELA)
            SqlConn.Close()
            SqlConn.Dispose()

            ' The refresh is the same as after an insert and must stay in step with it. It reloads
            ' the company's rows, rebinds the grid, updates the counter and refocuses the search
            ' box.
            DGVFornecedores.DataSource = dsData.Tables(TABELA)
            DGVFornecedores.ReadOnly = True
            DGVFornecedores.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVFornecedores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVFornecedores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVFornecedores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            navega = DGVFornecedores.Rows.Count
            LblContador.Text = navega
            TxtProcurar.Select()
            MsgBox(ClsIdioma.Traducoes("Fornecedor alterado com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If
    End Sub


    ''' <summary>
    ''' This handler and the four below are identical. Hovering any part of this form hides the main
    ''' window's menu buttons and takes its four drop-down panels out of PnlGlobal.
    ''' </summary>
    Private Sub PnlDados_MouseHover(sender As Object, e As System.EventArgs) Handles PnlDados.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        ' Removing a panel that is not in PnlGlobal's collection does nothing, so repeated hovers
        ' are harmless. A panel removed here shows again only if other code adds it back.
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    ''' <summary>
    ''' This handler hides the main window's menus while the pointer is over the supplier grid, the
    ''' same as the panel handlers.
    ''' </summary>
    Private Sub DGVClientes_MouseHover(sender As Object, e As System.EventArgs) Handles DGVFornecedores.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    Private Sub PnlSuperiorBlack_MouseHover(sender As Object, e As System.EventArgs) Handles PnlSuperiorBlack.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    Private Sub PnlSuperior_MouseHover(sender As Object, e As System.EventArgs) Handles PnlSuperior.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    Private Sub PnlInferiorEsq_MouseHover(sender As Object, e As System.EventArgs) Handles PnlInferiorEsq.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    Private Sub PnlInferiorDir_MouseHover(sender As Object, e As System.EventArgs) Handles PnlInferiorDir.MouseHover
        FrmPrincipal.BtnPreco.Visible = False
        FrmPrincipal.BtnPCMC.Visible = False
        FrmPrincipal.BtnPCMV.Visible = False
        FrmPrincipal.BtnTeclas.Visible = False
        FrmPrincipal.BtnPrecoDetalhe.Visible = False
        FrmPrincipal.BtnArtigosOp.Visible = False
        FrmPrincipal.Panel2.Visible = False
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlArtigos)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlOutros)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlStocks)
        FrmPrincipal.PnlGlobal.Controls.Remove(FrmPrincipal.PnlFamilias)
    End Sub

    ''' <summary>
    ''' Deletes the supplier whose code is in TxtCodigo, for the current company, once the user
    ''' confirms (as FrmNutrientes' PBEliminar_Click does), then reloads the grid and the counter.
    ''' </summary>
    Private Sub PBEliminar_Click(sender As Object, e As EventArgs) Handles PBEliminar.Click
        Dim Tabela As String = "FORNECEDORES"
        Dim StrLigacao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Using objLigacao As New SqlConnection(StrLigacao)
            objLigacao.Open()
            Dim ObjComando As New SqlCommand("SELECT COUNT(*) FROM " & Tabela & " WITH (NOLOCK) WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa", objLigacao)
            ObjComando.Parameters.AddWithValue("@Codigo", TxtCodigo.Text)
            ObjComando.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            If ObjComando.ExecuteScalar() = 0 Then Exit Sub
            If MsgBox(ClsIdioma.Traducoes("Deseja Eliminar o Fornecedor ") & TxtCodigo.Text & " ?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO")) <> MsgBoxResult.Yes Then Exit Sub
            ObjComando.CommandText = "DELETE FROM " & Tabela & " WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa"
            ObjComando.ExecuteNonQuery()
        End Using

        FilterData(TxtProcurar.Text)
        LblContador.Text = DGVFornecedores.Rows.Count
        ' With no supplier left no row is entered, so the boxes are emptied here.
        If DGVFornecedores.RowCount = 0 Then PBAdicionar_Click(PBAdicionar, Nothing)
        TxtProcurar.Select()
    End Sub

    ' Esc closes the screen, like the KeyPress of the other boxes (FrmFornecedores.Grelha.vb).
    Private Sub ChkDesativo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ChkDesativo.KeyPress, ChkEnviar.KeyPress,
        DGVFornecedores.KeyPress, PnlDados.KeyPress, TxtData.KeyPress, TxtDesc2.KeyPress, TxtFax.KeyPress
        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    ' The payment condition number and the term take digits only; Esc closes the screen.
    Private Sub TxtCondPaga_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCondPaga.KeyPress, TxtPrazo.KeyPress
        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        If SoNumeros(Asc(e.KeyChar)) = 0 Then e.Handled = True
    End Sub

    ' The discount and the balance are amounts: digits, backspace and the decimal comma; Esc closes.
    Private Sub TxtDesconto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDesconto.KeyPress, TxtSaldo.KeyPress
        If e.KeyChar = Chr(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 Or e.KeyChar = ",")
    End Sub

    ' Shows the discount as a percentage, which is what PBGuardar_Click expects: it drops the last
    ' character (the "%") before saving. Same formatting as FrmArtigos' TxtDesconto.
    Private Sub TxtDesconto_TextChanged(sender As Object, e As EventArgs) Handles TxtDesconto.TextChanged
        TxtDesconto.Text = Format(Val(TxtDesconto.Text) / 100, "#0%")
        TxtDesconto.SelectionStart = Len(TxtDesconto.Text) - 1
    End Sub

    ' The box being edited turns white; leaving it gives back the designer's Gainsboro.
    Private Sub TxtCodigo_Enter(sender As Object, e As EventArgs) Handles TxtCodigo.Enter, TxtNome.Enter, TxtNome2.Enter,
        TxtMorada.Enter, TxtLocalidade.Enter, TxtCodPostal.Enter, TxtSitio.Enter, TxtTelefone.Enter, TxtNIF.Enter, TxtTlm.Enter,
        TxtObs.Enter, TxtEmail.Enter, TxtData.Enter, TxtFax.Enter, TxtCondPaga.Enter, TxtDesc2.Enter, TxtPrazo.Enter,
        TxtDesconto.Enter, TxtSaldo.Enter
        CType(sender, TextBox).BackColor = Color.White
    End Sub

    Private Sub TxtCodigo_Leave(sender As Object, e As EventArgs) Handles TxtCodigo.Leave, TxtNome.Leave, TxtNome2.Leave,
        TxtMorada.Leave, TxtLocalidade.Leave, TxtCodPostal.Leave, TxtSitio.Leave, TxtTelefone.Leave, TxtNIF.Leave, TxtTlm.Leave,
        TxtObs.Leave, TxtEmail.Leave, TxtData.Leave, TxtFax.Leave, TxtCondPaga.Leave, TxtDesc2.Leave, TxtPrazo.Leave,
        TxtDesconto.Leave, TxtSaldo.Leave
        CType(sender, TextBox).BackColor = Color.Gainsboro
    End Sub

    ' Enter and Down move to the next box, Up to the previous one.
    Private Sub TxtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodigo.KeyDown, TxtNome.KeyDown, TxtNome2.KeyDown,
        TxtMorada.KeyDown, TxtLocalidade.KeyDown, TxtCodPostal.KeyDown, TxtSitio.KeyDown, TxtTelefone.KeyDown, TxtNIF.KeyDown,
        TxtTlm.KeyDown, TxtObs.KeyDown, TxtEmail.KeyDown, TxtData.KeyDown, TxtFax.KeyDown, TxtCondPaga.KeyDown, TxtDesc2.KeyDown,
        TxtPrazo.KeyDown, TxtDesconto.KeyDown, TxtSaldo.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

End Class
