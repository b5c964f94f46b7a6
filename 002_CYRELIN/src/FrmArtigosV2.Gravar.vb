Imports System.Data.SqlClient


Partial Public Class FrmArtigosV2
    Inherits Form

    ''' <summary>
    ''' Saves the on-screen item for the current company. If no row with this code exists in the
    ''' company, it inserts one; otherwise it updates the existing row. It then reloads the item
    ''' grid, reselects a row and reports the result.
    ''' </summary>
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click
        Dim vartabela As String = "ARTIGOS"
        Dim V_Inc As Integer = 0
        Dim vflg_preco As Integer = 0

        '--VERIFICA SE O ARTIGO JÁ EXISTE NA EMPRESA
        Dim SQLVerigfica As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        SQLVerigfica.Open()
        ' Only whether a row exists matters here; its columns are never read.
        Dim CmdVerfica As New SqlCommand("SELECT * FROM " &
                                                      vartabela &
                                                      " WITH(NOLOCK) WHERE CODIGO = @Codigo AND CODEMPRESA = " &
                                                      NEmpresa(), SQLVerigfica)
        CmdVerfica.Parameters.Add("@Codigo", SqlDbType.NVarChar).Value = TxtCodigo.Text
        Dim VerificaReader As SqlDataReader
        VerificaReader = CmdVerfica.ExecuteReader
        If VerificaReader.HasRows = False Then
            ' Closing the connection also closes the open reader. The insert later reopens this
            ' same connection object.
            SQLVerigfica.Close()


            '--GRAVAR DADOS
            '--INSERE NA TABELA ARTIGOS
            Dim cmdinsert As New SqlCommand("INSERT INTO " &
                                                  vartabela &
                                                  " (Codigo,Codigo2,CodEmpresa,Designacao,Designacao2,Familia,N_IVA,Num_unidades,Unidades,Preco1,Preco2,Preco3,Preco4, Flg_preco, D_Alterado, Enviar, SelectedDet, SelectedPr ) Values (@Codigo,@Codigo2,@CodEmpresa,@Designacao,@Designacao2,@Familia,@N_IVA,@Num_unidades,@Unidades,@Preco1,@Preco2,@Preco3,@Preco4,@Flg_preco,@D_Alterado,@Enviar,@SelectedDet,@SelectedPr )", SQLVerigfica)
            '--CASO O CÓDIGO TENHA SIDO PREEENCHIDO, VERIFICA SE JÁ EXISTE
            If TxtCodigo.Text.Trim <> "" Then
                ' A true result shows the message and exits before any parameter is set or
                ' anything is written; the connection is already closed here. Only a typed code is
                ' checked; a blank code takes the generated one below.
                If ReturnCodigo("ARTIGOS", TxtCodigo.Text) Then
                    MsgBox(ClsIdioma.Traducoes("O Código indicado já existe") & "!" & vbNewLine & ClsIdioma.Traducoes("Altere o mesmo para um código não existente") & "!", MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
                    TxtCodigo.Focus()
                    Exit Sub
                End If
                cmdinsert.Parameters.Add("Codigo", SqlDbType.NVarChar).Value = TxtCodigo.Text
            Else
                ' A blank code gets MAXArtigos() + 1, for example 42 when it returns 41. The
                ' result is stored through an NVarChar parameter.
                cmdinsert.Parameters.Add("Codigo", SqlDbType.NVarChar).Value = MAXArtigos() + 1
            End If
            cmdinsert.Parameters.Add("Codigo2", SqlDbType.NVarChar).Value = TxtCodEAN.Text
            ' Enviar and SelectedDet are set to 1 on every save, in both branches. ChkEnviar is
            ' not read when saving.
            cmdinsert.Parameters.Add("Enviar", SqlDbType.Int).Value = 1
            cmdinsert.Parameters.Add("SelectedDet", SqlDbType.Int).Value = 1
            cmdinsert.Parameters.Add("CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
            cmdinsert.Parameters.Add("Designacao", SqlDbType.NVarChar).Value = TxtDescricao.Text
            cmdinsert.Parameters.Add("Designacao2", SqlDbType.NVarChar).Value = TxtDescricao2.Text




            ' Family is required for a new item. A blank family stops the save here, after the
            ' code check and before the insert runs.
            If TxtFam.Text <> "" Then
                cmdinsert.Parameters.Add("Familia", SqlDbType.NVarChar).Value = TxtFam.Text
            Else
                MsgBox(ClsIdioma.Traducoes("Indique a Família") & "!", MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
                TxtFam.Select()
                Exit Sub
            End If
            ' A blank VAT number or unit count defaults to 0. Typed text is converted to TinyInt
            ' when the command runs, so only values from 0 to 255 fit.
            If TxtIva.Text <> "" Then
                cmdinsert.Parameters.Add("N_Iva", SqlDbType.TinyInt).Value = TxtIva.Text
            Else
                cmdinsert.Parameters.Add("N_Iva", SqlDbType.TinyInt).Value = 0
            End If
            If TxtUnidades.Text <> "" Then
                cmdinsert.Parameters.Add("Num_unidades", SqlDbType.TinyInt).Value = TxtUnidades.Text
            Else
                cmdinsert.Parameters.Add("Num_unidades", SqlDbType.TinyInt).Value = 0
            End If
            cmdinsert.Parameters.Add("Unidades", SqlDbType.NVarChar).Value = TxtDescUnidades.Text

            Dim vpreco1 As Double = 0
            Dim vpreco2 As Double = 0
            Dim vpreco3 As Double = 0
            Dim vpreco4 As Double = 0

            If TxtPreco1.Text <> "" Then
                vpreco1 = LerPreco(TxtPreco1.Text)
            End If
            If TxtPreco2.Text <> "" Then
                vpreco2 = LerPreco(TxtPreco2.Text)
            End If
            If TxtPreco3.Text <> "" Then
                vpreco3 = LerPreco(TxtPreco3.Text)
            End If
            If TxtPreco4.Text <> "" Then
                vpreco4 = LerPreco(TxtPreco4.Text)
            End If


            ' Prices are reformatted only when all four are below 999. If any one is 999 or more,
            ' all four boxes keep the user's text, and that text is saved as typed. Below the
            ' threshold the "N" format never adds a thousands separator; for example, 12.5 with
            ' two decimals becomes 12,50 under a culture that uses a decimal comma.
            If vpreco1 < 999 And vpreco2 < 999 And vpreco3 < 999 And vpreco4 < 999 Then

                Select Case ClsIdioma.NumberDecimalSeparator
                    Case 0
                        TxtPreco1.Text = vpreco1.ToString("N0")
                        TxtPreco2.Text = vpreco2.ToString("N0")
                        TxtPreco3.Text = vpreco3.ToString("N0")
                        TxtPreco4.Text = vpreco4.ToString("N0")
                    Case 1
                        TxtPreco1.Text = vpreco1.ToString("N1")
                        TxtPreco2.Text = vpreco2.ToString("N1")
                        TxtPreco3.Text = vpreco3.ToString("N1")
                        TxtPreco4.Text = vpreco4.ToString("N1")
                    Case 2
                        TxtPreco1.Text = vpreco1.ToString("N2")
                        TxtPreco2.Text = vpreco2.ToString("N2")
                        TxtPreco3.Text = vpreco3.ToString("N2")
                        TxtPreco4.Text = vpreco4.ToString("N2")
                    Case 3
                        TxtPreco1.Text = vpreco1.ToString("N3")
                        TxtPreco2.Text = vpreco2.ToString("N3")
                        TxtPreco3.Text = vpreco3.ToString("N3")
                        TxtPreco4.Text = vpreco4.ToString("N3")
                    Case 4
                        TxtPreco1.Text = vpreco1.ToString("N4")
                        TxtPreco2.Text = vpreco2.ToString("N4")
                        TxtPreco3.Text = vpreco3.ToString("N4")
                        TxtPreco4.Text = vpreco4.ToString("N4")
                    Case 5
                        TxtPreco1.Text = vpreco1.ToString("N5")
                        TxtPreco2.Text = vpreco2.ToString("N5")
                        TxtPreco3.Text = vpreco3.ToString("N5")
                        TxtPreco4.Text = vpreco4.ToString("N5")
                End Select
            End If

            ' Prices reach the database as NVarChar text, so the formatted box text is what gets
            ' stored. A blank box stores an empty string, not 0.
            cmdinsert.Parameters.Add("Preco1", SqlDbType.NVarChar).Value = TxtPreco1.Text
            cmdinsert.Parameters.Add("Preco2", SqlDbType.NVarChar).Value = TxtPreco2.Text
            cmdinsert.Parameters.Add("Preco3", SqlDbType.NVarChar).Value = TxtPreco3.Text
            cmdinsert.Parameters.Add("Preco4", SqlDbType.NVarChar).Value = TxtPreco4.Text
            ' A new item always gets Flg_preco and SelectedPr set to 1, whatever ChkEnviarPreco
            ' shows. The update branch takes both values from that box.
            cmdinsert.Parameters.Add("Flg_preco", SqlDbType.Int).Value = 1
            cmdinsert.Parameters.Add("SelectedPr", SqlDbType.Int).Value = 1
            ' SQL Server smalldatetime keeps only minutes, so the seconds in this string are
            ' rounded away.
            cmdinsert.Parameters.Add("D_Alterado", SqlDbType.SmallDateTime).Value = Date.Now().ToString("yyyy-MM-dd HH:mm:ss")

            ' This reopens the connection that was closed right after the existence check.
            SQLVerigfica.Open()
            ' The handler is armed only here, in the insert branch. From here on, error 5 resumes
            ' at the next statement, and any other error shows its number and description and
            ' leaves the sub.
            On Error GoTo Erro
            cmdinsert.ExecuteNonQuery()
            SQLVerigfica.Close()
            SQLVerigfica.Dispose()

            ' The saved index starts as the old row count. For example, 10 rows before the insert gives
            ' index 10, which is the eleventh row once the list reloads; the row holding the new code
            ' replaces it below.
            Dim V_Selecao As Integer = DGVArtigos.Rows.Count
            VSelecao = V_Selecao

            Dim V_Number As Integer = 0

            Dim SQL_Query_In As String = ClsLigacaoSql.StrQueryLig
            ' CODIGO is sorted as text, so code "10" lists before "2". Any row index kept across a
            ' reload depends on this order.
            Dim SQL_Select_In As String = "SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO FROM " & vartabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(CODIGO AS NVARCHAR)"

            Dim Sql_Connection_In As New SqlConnection(SQL_Query_In)
            Sql_Connection_In.Open()

            Dim Sql_Command_In As New SqlCommand(SQL_Select_In, Sql_Connection_In)
            Dim Sql_Adaptador_In As New SqlDataAdapter(Sql_Command_In)
            Dim sql_Builder As New SqlCommandBuilder(Sql_Adaptador_In)
            Dim Sql_dataSet_In As New DataSet
            Sql_Adaptador_In.Fill(Sql_dataSet_In, vartabela)
            Dim DataTable As DataTable
            DataTable = Sql_dataSet_In.Tables(vartabela)
            Sql_Connection_In.Close()
            Sql_Connection_In.Dispose()

            '---------- Prevenção para não dar update a um utilizador que estava a editar e acabou por escolher a opçao não! -------
            BCancelar = False
            DGVArtigos.DataSource = Sql_dataSet_In.Tables(vartabela)
            DGVArtigos.ReadOnly = True
            DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            V_Number = DGVArtigos.Rows.Count
            LblArtigoEsq.Text = ClsIdioma.Traducoes("Artigos")
            LblArtigoEsq.BackColor = Color.Silver
            ClsCores.CorFundo_VermelhoEditar(PnlSuperiorArtigo)
            RSGravar.Visible = False
            PBGrava.Visible = False
            LblGravar.Visible = False
            PBAllEmpresas.Visible = False

            Dim I As Integer

            ' Every row gets a fixed height of 30 after each rebind, and row resizing is turned
            ' off so the height stays.
            For I = 0 To DGVArtigos.Rows.Count - 1
                Dim verow As DataGridViewRow
                verow = DGVArtigos.Rows(I)
                verow.Height = 30
            Next
            DGVArtigos.AllowUserToResizeRows = False
            EditAllIn()
            ' ValorFam holds this value only while the family handler runs and is emptied right
            ' after. The handler is called with Nothing as its event arguments, so it must not
            ' rely on them.
            ValorFam = TxtControloF2.Text
            DGVFamilias_MouseDoubleClick(DGVFamilias, Nothing)
            ValorFam = ""
            For I = 0 To DGVArtigos.Rows.Count - 1
                If Convert.ToString(DGVArtigos.Rows(I).Cells("Codigo").Value) = Convert.ToString(cmdinsert.Parameters("Codigo").Value) Then VSelecao = I
            Next
            DGVArtigos.ClearSelection()
            DGVArtigos.Rows(CInt(VSelecao)).Selected = True
            DGVFamilias.Rows(CInt(VSelecao2)).Selected = True
            MsgBox(ClsIdioma.Traducoes("Artigo inserido com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
            ' The form's Load handler runs again after the message, also with Nothing as its event
            ' arguments.
            FrmArtigosV2_Load(Me, Nothing)

            SelecaoGrid(DGVArtigos)


        Else
            ' The open reader closes along with the connection before the update reuses that
            ' connection.
            BCancelar = False
            SQLVerigfica.Close()
            Dim SQL_Update As New SqlCommand("UPDATE " &
                                                  vartabela &
                                                  " SET Codigo = @Codigo, Codigo2 = @Codigo2, CodEmpresa = @CodEmpresa, Designacao = @Designacao, Designacao2 = @Designacao2," &
                                                  "Familia = @Familia, N_IVA = @N_IVA, Num_unidades = @Num_unidades, Unidades = @Unidades," &
                                                  "Preco1 = @Preco1, Preco2 = @Preco2, Preco3 = @Preco3, Preco4 = @Preco4, Flg_preco = @Flg_preco, D_Alterado = @D_Alterado, Enviar = @Enviar, SelectedDet = @SelectedDet, SelectedPr = @SelectedPr WHERE Codigo = @Codigo AND CodEmpresa = @CodEmpresa", SQLVerigfica)
            SQL_Update.Parameters.Add("@Codigo", SqlDbType.NVarChar).Value = TxtCodigo.Text
            SQL_Update.Parameters.Add("@Codigo2", SqlDbType.NVarChar).Value = TxtCodEAN.Text
            SQL_Update.Parameters.Add("@Enviar", SqlDbType.Int).Value = 1
            SQL_Update.Parameters.Add("@SelectedDet", SqlDbType.Int).Value = 1
            SQL_Update.Parameters.Add("@CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
            SQL_Update.Parameters.Add("@Designacao", SqlDbType.NVarChar).Value = TxtDescricao.Text
            SQL_Update.Parameters.Add("@Designacao2", SqlDbType.NVarChar).Value = TxtDescricao2.Text
            SQL_Update.Parameters.Add("@Familia", SqlDbType.NVarChar).Value = TxtFam.Text
            SQL_Update.Parameters.Add("@N_Iva", SqlDbType.TinyInt).Value = IIf(TxtIva.Text <> "", TxtIva.Text, 0)
            SQL_Update.Parameters.Add("@Num_unidades", SqlDbType.TinyInt).Value = IIf(TxtUnidades.Text <> "", TxtUnidades.Text, 0)
            SQL_Update.Parameters.Add("@Unidades", SqlDbType.NVarChar).Value = TxtDescUnidades.Text


            Dim vpreco1 As Double = 0
            Dim vpreco2 As Double = 0
            Dim vpreco3 As Double = 0
            Dim vpreco4 As Double = 0


            If TxtPreco1.Text <> "" Then
                vpreco1 = LerPreco(TxtPreco1.Text)
            End If
            If TxtPreco2.Text <> "" Then
                vpreco2 = LerPreco(TxtPreco2.Text)
            End If
            If TxtPreco3.Text <> "" Then
                vpreco3 = LerPreco(TxtPreco3.Text)
            End If
            If TxtPreco4.Text <> "" Then
                vpreco4 = LerPreco(TxtPreco4.Text)
            End If


            If vpreco1 < 999 And vpreco2 < 999 And vpreco3 < 999 And vpreco4 < 999 Then
                Select Case ClsIdioma.NumberDecimalSeparator
                    Case 0
                        TxtPreco1.Text = vpreco1.ToString("N0")
                        TxtPreco2.Text = vpreco2.ToString("N0")
                        TxtPreco3.Text = vpreco3.ToString("N0")
                        TxtPreco4.Text = vpreco4.ToString("N0")
                    Case 1
                        TxtPreco1.Text = vpreco1.ToString("N1")
                        TxtPreco2.Text = vpreco2.ToString("N1")
                        TxtPreco3.Text = vpreco3.ToString("N1")
                        TxtPreco4.Text = vpreco4.ToString("N1")
                    Case 2
                        TxtPreco1.Text = vpreco1.ToString("N2")
                        TxtPreco2.Text = vpreco2.ToString("N2")
                        TxtPreco3.Text = vpreco3.ToString("N2")
                        TxtPreco4.Text = vpreco4.ToString("N2")
                    Case 3
                        TxtPreco1.Text = vpreco1.ToString("N3")
                        TxtPreco2.Text = vpreco2.ToString("N3")
                        TxtPreco3.Text = vpreco3.ToString("N3")
                        TxtPreco4.Text = vpreco4.ToString("N3")
                    Case 4
                        TxtPreco1.Text = vpreco1.ToString("N4")
                        TxtPreco2.Text = vpreco2.ToString("N4")
                        TxtPreco3.Text = vpreco3.ToString("N4")
                        TxtPreco4.Text = vpreco4.ToString("N4")
                    Case 5
                        TxtPreco1.Text = vpreco1.ToString("N5")
                        TxtPreco2.Text = vpreco2.ToString("N5")
                        TxtPreco3.Text = vpreco3.ToString("N5")
                        TxtPreco4.Text = vpreco4.ToString("N5")
                End Select
            End If

            SQL_Update.Parameters.Add("@Preco1", SqlDbType.NVarChar).Value = TxtPreco1.Text
            SQL_Update.Parameters.Add("@Preco2", SqlDbType.NVarChar).Value = TxtPreco2.Text
            SQL_Update.Parameters.Add("@Preco3", SqlDbType.NVarChar).Value = TxtPreco3.Text
            SQL_Update.Parameters.Add("@Preco4", SqlDbType.NVarChar).Value = TxtPreco4.Text
            ' The checkbox drives both Flg_preco and SelectedPr, so the two columns always match
            ' after an update.
            If ChkEnviarPreco.Checked = True Then
                vflg_preco = 1
            Else
                vflg_preco = 0
            End If
            SQL_Update.Parameters.Add("@Flg_preco", SqlDbType.Int).Value = vflg_preco
            SQL_Update.Parameters.Add("@SelectedPr", SqlDbType.Int).Value = vflg_preco
            SQL_Update.Parameters.Add("@D_Alterado", SqlDbType.SmallDateTime).Value = Date.Now().ToString("yyyy-MM-dd HH:mm:ss")

            SQLVerigfica.Open()
            ' No error handler is armed in this branch yet, so a failed update raises straight to
            ' the caller and nothing below runs.
            SQL_Update.ExecuteNonQuery()
            SQLVerigfica.Close()
            SQLVerigfica.Dispose()

            ' The update sets Codigo to the same value it matches on, so the sort order is
            ' unchanged. The saved index therefore picks the same item after the reload, unless
            ' rows were added or removed in the meantime.
            Dim V_Selecao As Integer = DGVArtigos.CurrentCell.RowIndex
            VSelecao = V_Selecao

            Dim V_Number As Integer = 0

            Dim SQL_Query_In As String = ClsLigacaoSql.StrQueryLig
            Dim SQL_Select_In As String = "SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO FROM " & vartabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY CAST(CODIGO AS NVARCHAR)"

            Dim Sql_Connection_In As New SqlConnection(SQL_Query_In)
            Sql_Connection_In.Open()

            Dim Sql_Command_In As New SqlCommand(SQL_Select_In, Sql_Connection_In)
            Dim Sql_Adaptador_In As New SqlDataAdapter(Sql_Command_In)
            Dim sql_Builder As New SqlCommandBuilder(Sql_Adaptador_In)
            Dim Sql_dataSet_In As New DataSet
            Sql_Adaptador_In.Fill(Sql_dataSet_In, vartabela)
            Dim DataTable As DataTable
            DataTable = Sql_dataSet_In.Tables(vartabela)
            Sql_Connection_In.Close()
            Sql_Connection_In.Dispose()

            DGVArtigos.DataSource = Sql_dataSet_In.Tables(vartabela)
            DGVArtigos.ReadOnly = True
            DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            V_Number = DGVArtigos.Rows.Count
            LblArtigoEsq.Text = ClsIdioma.Traducoes("Artigos")
            LblArtigoEsq.BackColor = Color.Silver
            ClsCores.CorFundo_VermelhoEditar(PnlSuperiorArtigo)
            RSGravar.Visible = False
            PBGrava.Visible = False
            LblGravar.Visible = False
            PBAllEmpresas.Visible = False
            Dim I As Integer
            For I = 0 To DGVArtigos.Rows.Count - 1
                Dim verow As DataGridViewRow
                verow = DGVArtigos.Rows(I)
                verow.Height = 30
            Next
            DGVArtigos.AllowUserToResizeRows = False
            DGVFamilias_MouseDoubleClick(DGVFamilias, Nothing)


            '--ONDE O UTILIZADOR FICOU ANTES DE EDITAR
            On Error Resume Next
            ' From here on, every failing statement is skipped silently. A missing row or a null
            ' cell leaves the fields below at their empty or False defaults, and the success
            ' message still appears.
            Dim RowSelected As DataGridViewRow = DGVArtigos.Rows(V_Selecao)
            Dim V_CodigoArt As String = RowSelected.Cells("Codigo").Value.ToString
            Dim V_cdArtigo As String = ""
            Dim V_cdCodigo2 As String = ""
            Dim V_cdDesignacao As String = ""
            Dim V_cdDesignacao2 As String = ""
            Dim V_cdFam As String = ""
            Dim V_cdDescFam As String = ""
            Dim V_cdIVA As String = ""
            Dim V_cdPercIVA As String = ""
            Dim V_cdPercPVP As String = ""
            Dim V_cdNunidades As String = ""
            Dim V_cdUnidades As String = ""
            Dim V_cdPreco1 As String = ""
            Dim V_cdPreco2 As String = ""
            Dim V_cdPreco3 As String = ""
            Dim V_cdPreco4 As String = ""
            Dim V_cdEnviar As Boolean = False
            Dim V_cdEnviarpreco As Boolean = False

            Dim conn1 As SqlConnection = New SqlConnection()
            conn1.ConnectionString = ClsLigacaoSql.StrQueryLig
            conn1.Open()
            ' Reads back the saved row by code and company so the form shows what is stored. Null
            ' text columns become empty text and null flags become False.
            Dim Sql = "SELECT * FROM " & vartabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND CODIGO = @Codigo ORDER BY CAST(CODIGO AS NVARCHAR)"
            Dim Cmd = New SqlCommand(Sql, conn1)
            Cmd.Parameters.Add("@Codigo", SqlDbType.NVarChar).Value = V_CodigoArt
            Dim DR = Cmd.ExecuteReader
            If DR.HasRows Then
                DR.Read()
                V_cdArtigo = DR.Item("Codigo")
                If Not IsDBNull(DR.Item("Codigo2")) Then
                    V_cdCodigo2 = DR.Item("Codigo2")
                Else
                    V_cdCodigo2 = ""
                End If
                If Not IsDBNull(DR.Item("Designacao")) Then
                    V_cdDesignacao = DR.Item("Designacao")
                Else
                    V_cdDesignacao = ""
                End If
                If Not IsDBNull(DR.Item("Designacao2")) Then
                    V_cdDesignacao2 = DR.Item("Designacao2")
                Else
                    V_cdDesignacao2 = ""
                End If
                If Not IsDBNull(DR.Item("Familia")) Then
                    V_cdFam = DR.Item("Familia")
                Else
                    V_cdFam = ""
                End If
                If Not IsDBNull(DR.Item("N_IVA")) Then
                    V_cdIVA = DR.Item("N_IVA")
                Else
                    V_cdIVA = ""
                End If
                If Not IsDBNull(DR.Item("IVA")) Then
                    V_cdPercIVA = DR.Item("IVA")
                Else
                    V_cdPercIVA = ""
                End If

                If Not IsDBNull(DR.Item("Num_unidades")) Then
                    V_cdNunidades = DR.Item("Num_unidades")
                Else
                    V_cdNunidades = ""
                End If
                If Not IsDBNull(DR.Item("Unidades")) Then
                    V_cdUnidades = DR.Item("Unidades")
                Else
                    V_cdUnidades = ""
                End If
                If Not IsDBNull(DR.Item("Preco1")) Then
                    V_cdPreco1 = DR.Item("Preco1")
                Else
                    V_cdPreco1 = ""
                End If
                If Not IsDBNull(DR.Item("Preco2")) Then
                    V_cdPreco2 = DR.Item("Preco2")
                Else
                    V_cdPreco2 = ""
                End If
                If Not IsDBNull(DR.Item("Preco3")) Then
                    V_cdPreco3 = DR.Item("Preco3")
                Else
                    V_cdPreco3 = ""
                End If
                If Not IsDBNull(DR.Item("Preco4")) Then
                    V_cdPreco4 = DR.Item("Preco4")
                Else
                    V_cdPreco4 = ""
                End If

                If Not IsDBNull(DR.Item("Enviar")) Then
                    V_cdEnviar = DR.Item("Enviar")
                Else
                    V_cdEnviar = False
                End If
                If Not IsDBNull(DR.Item("Flg_Preco")) Then
                    V_cdEnviarpreco = DR.Item("Flg_Preco")
                Else
                    V_cdEnviarpreco = False
                End If
            End If
            conn1.Close()


            '------ DESCRIÇÃO DA FAMILIA -----
            Dim V_tabela_Fam As String = "FAMILIAS"


            Dim conn3 As SqlConnection = New SqlConnection()
            conn3.ConnectionString = ClsLigacaoSql.StrQueryLig
            conn3.Open()
            ' A blank family becomes 0 for the lookup, and that 0 is written back into TxtFam
            ' below. An item with no family therefore shows family 0.
            If V_cdFam.Trim = "" Then
                V_cdFam = 0
            End If
            Dim Sqlfam = "SELECT * FROM " & V_tabela_Fam & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " And CODFAMILIA = @CodFamilia"
            Dim Cmdfam = New SqlCommand(Sqlfam, conn3)
            Cmdfam.Parameters.Add("@CodFamilia", SqlDbType.NVarChar).Value = V_cdFam
            Dim DRfam = Cmdfam.ExecuteReader
            If DRfam.HasRows Then
                DRfam.Read()
                V_cdDescFam = DRfam.Item("NomeFamilia")
                conn3.Close()
                TxtDescFamilia.Text = V_cdDescFam
            Else
                conn3.Close()
                TxtDescFamilia.Text = ""
            End If


            '------ DESCRIÇÃO DA TAXA -----

            Dim V_tabela_Taxa As String = "TAXAS"


            Dim conn4 As SqlConnection = New SqlConnection()
            conn4.ConnectionString = ClsLigacaoSql.StrQueryLig
            conn4.Open()
            ' The VAT number follows the same rule: a blank becomes 0, the query reads NUMERO = 0,
            ' and 0 appears in TxtIva.
            If V_cdIVA.Trim = "" Then
                V_cdIVA = 0
            End If
            Dim Sqlimp = "SELECT * FROM " & V_tabela_Taxa & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " And NUMERO = " & V_cdIVA
            Dim Cmdimp = New SqlCommand(Sqlimp, conn4)
            Dim DRimp = Cmdimp.ExecuteReader
            If DRimp.HasRows Then
                DRimp.Read()
                Dim V_descricao As String = DRimp.Item("Descricao")
                V_cdPercPVP = DRimp.Item("Taxa")
                conn4.Close()
                ' For example, description "Normal" with rate 23 shows as "Normal - 23 %".
                TxtDescIva.Text = V_descricao & " - " & V_cdPercPVP & " %"
            Else
                conn4.Close()
                TxtDescIva.Text = ""
            End If

            '------ DESCRIÇÃO DA UNIDADE -----
            Dim V_tabela_Unid As String = "UNIDADES"
            Dim conn6 As SqlConnection = New SqlConnection()
            conn6.ConnectionString = ClsLigacaoSql.StrQueryLig
            conn6.Open()
            ' The unit number follows the same blank-to-0 rule.
            If V_cdNunidades.Trim = "" Then
                V_cdNunidades = 0
            End If
            Dim Sqluni = "SELECT * FROM " & V_tabela_Unid & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " And NUMERO = " & V_cdNunidades
            Dim Cmduni = New SqlCommand(Sqluni, conn6)
            Dim DRuni = Cmduni.ExecuteReader
            If DRuni.HasRows Then
                DRuni.Read()
                ' When a match exists, the description from UNIDADES replaces the Unidades text
                ' read from the item, and that description is what TxtDescUnidades shows.
                V_cdUnidades = DRuni.Item("Descricao")
                conn6.Close()
            Else
                conn6.Close()
            End If

            '---- Informações do artigo ----
            TxtCodigo.Text = V_cdArtigo

            TxtCodEAN.Text = V_cdCodigo2

            TxtDescricao.Text = V_cdDesignacao

            TxtDescricao2.Text = V_cdDesignacao2


            TxtFam.Text = V_cdFam

            TxtIva.Text = V_cdIVA

            TxtUnidades.Text = V_cdNunidades
            TxtDescUnidades.Text = V_cdUnidades

            ' This shows the decimals setting that chose the price format above.
            TxtCDecimais.Text = ClsIdioma.NumberDecimalSeparator

            TxtPreco1.Text = V_cdPreco1
            TxtPreco2.Text = V_cdPreco2
            TxtPreco3.Text = V_cdPreco3
            TxtPreco4.Text = V_cdPreco4
            ChkEnviar.Checked = V_cdEnviar
            ChkEnviarPreco.Checked = V_cdEnviarpreco

            ' The item fields are written again after these calls, so the reloaded values are what
            ' stays on screen, whatever the calls set.
            EditAllIn()
            DGVFamilias_MouseDoubleClick(DGVFamilias, Nothing)
            DGVArtigos.ClearSelection()
            DGVArtigos.Rows(V_Selecao).Selected = True
            TxtCodigo.Text = V_cdArtigo

            TxtCodEAN.Text = V_cdCodigo2

            TxtDescricao.Text = V_cdDesignacao

            TxtDescricao2.Text = V_cdDesignacao2


            TxtFam.Text = V_cdFam

            TxtIva.Text = V_cdIVA

            TxtUnidades.Text = V_cdNunidades
            TxtDescUnidades.Text = V_cdUnidades

            TxtCDecimais.Text = ClsIdioma.NumberDecimalSeparator

            TxtPreco1.Text = V_cdPreco1
            TxtPreco2.Text = V_cdPreco2
            TxtPreco3.Text = V_cdPreco3
            TxtPreco4.Text = V_cdPreco4
            ChkEnviar.Checked = V_cdEnviar
            ChkEnviarPreco.Checked = V_cdEnviarpreco


            UpdateNullsArtigos("ARTIGOS")


            MsgBox(ClsIdioma.Traducoes("Artigo alterado com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
            SelecaoGrid(DGVArtigos)


        End If
        ' Both branches reach here. Exit Sub keeps a successful save from running into the error
        ' handler.
        BCancelar = False
        Exit Sub
Erro:

        ' Any error other than 5 ends the sub after the message. The remaining save steps, the
        ' success message and the reset of BCancelar are all skipped.
        If Err.Number = 5 Then
            Resume Next
        End If

        SQLVerigfica.Dispose()
        MsgBox(Err.Number & " " & Err.Description)

    End Sub

    Private Shared Function LerPreco(texto As String) As Double
        Dim vsep As String = System.Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
        If Not texto.Contains(vsep) Then texto = texto.Replace(".", vsep)
        Return Convert.ToDouble(texto)
    End Function




End Class
