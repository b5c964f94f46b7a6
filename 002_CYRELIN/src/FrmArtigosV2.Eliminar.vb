Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread
Partial Public Class FrmArtigosV2
    Inherits System.Windows.Forms.Form

    Private Sub DGVArtigos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVArtigos.CellClick
        ' Column1, the delete icon, is the delete column (found by name: its index depends on where
        ' the runtime puts the bound columns, and Mono keeps the designer's order). Clicking it only
        ' opens the confirmation panel; the delete itself runs in BtnSim_Click.
        If e.ColumnIndex >= 0 AndAlso DGVArtigos.Columns(e.ColumnIndex).Name = "Column1" Then
            Dim vCod As String = DGVArtigos.CurrentRow.DataBoundItem("Codigo").ToString()
            Dim vDescricao As String = DGVArtigos.CurrentRow.DataBoundItem("Designacao").ToString()
            PnlMsg.Visible = True
            lblSuperior.Text = ClsIdioma.Traducoes("Eliminar Artigo") & "?"
            lblMsg.Text = ClsIdioma.Traducoes("Deseja Eliminar o Artigo ") & "( " & vCod & " - " & vDescricao & " ) ?"
            BtnCancelar.Text = "       " & ClsIdioma.Traducoes("Cancelar").ToUpper
            BtnSim.Text = "       " & ClsIdioma.Traducoes("Eliminar").ToUpper

            Dim index = DGVArtigos.CurrentCell.RowIndex()
            ' The row index is stored as a string and converted back on the next line to reselect
            ' the clicked row while the panel is open.
            VSelecao = CStr(index)
            DGVArtigos.ClearSelection()
            DGVArtigos.Rows(CInt(VSelecao)).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Keep this column equal to the one in the CellClick handler so the hand cursor marks the
    ''' column that acts.
    ''' </summary>
    Private Sub DGVArtigos_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVArtigos.CellMouseEnter
        If e.ColumnIndex >= 0 AndAlso DGVArtigos.Columns(e.ColumnIndex).Name = "Column1" Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' When the search box has been emptied, the translated "Pesquisar" placeholder is put back.
    ''' </summary>
    Private Sub DGVFamilias_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles _
        DGVFamilias.CellContentClick
        Dim Pesquisar As String
        Pesquisar = TxtProcurarFamilias.Text
        If Pesquisar.Length = 0 Then
            TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")
        End If
        Dim Index2 = DGVFamilias.CurrentCell.RowIndex()
        ' The clicked family row index is kept as a string in ValorFam2.
        ValorFam2 = CStr(Index2)
    End Sub

    Private Sub DGVFamiliasEscolha_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles _
        DGVFamiliasEscolha.CellContentClick
        Dim Pesquisar As String
        Pesquisar = TxtProcurarFamiliasDet.Text
        If Pesquisar.Length = 0 Then
            TxtProcurarFamiliasDet.Text = ClsIdioma.Traducoes("Pesquisar")
        End If
    End Sub

    Private Sub DGVArtigos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles _
        DGVArtigos.CellContentClick
        Dim Pesquisar As String
        Pesquisar = TxtProcurarArtigos.Text
        If Pesquisar.Length = 0 Then
            TxtProcurarArtigos.Text = ClsIdioma.Traducoes("Pesquisar")
        End If
    End Sub

    ''' <summary>
    ''' This handles MouseClick, so it runs on every single click in the family grid. Any exception
    ''' in the Try is caught, the connection is closed and the error is shown in a message.
    ''' </summary>
    Private Sub DGVFamilias_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DGVFamilias.MouseClick
        Dim strNameTable As String = "ARTIGOS"
        Dim conn2 As SqlConnection = Nothing
        'ENTRAR AUTOMATICAMENTE NA FAMILIA (CONTROLO)
        Try

            If DGVFamilias.RowCount > 0 Then
                ChkTodas.Checked = False
                PBChkVer.Visible = False

                ' When ValorFam is set, the family to list comes from TxtControloF2. Otherwise
                ' TxtControloF keeps the value it already holds.
                If ValorFam <> "" Then
                    TxtControloF.Text = TxtControloF2.Text
                Else
                    TxtControloF.Text = TxtControloF.Text
                End If


                Dim vCodigo = ClsIdioma.Traducoes("Código")
                Dim vDescricao = ClsIdioma.Traducoes("Descrição")
                Dim vEnviar = ClsIdioma.Traducoes("Enviar")
                Dim vMoeda As String = "'€'"
                Dim data2Source2 As SqlDataAdapter
                Dim builder As SqlCommandBuilder
                Dim cmd2 As SqlCommand
                Dim ds As DataSet
                Dim mapeamento As DataTable

                Dim SQLConnect2 As String
                SQLConnect2 = StrQueryLig
                conn2 = New SqlConnection(SQLConnect2)
                conn2.Open()
                ' CAST(CODIGO AS NVARCHAR) sorts codes as text, so "10" comes before "9". With no
                ' length given, SQL Server casts to 30 characters, so only the first 30 characters
                ' of a longer code count in the sort.
                cmd2 = New SqlCommand(("SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO FROM " & strNameTable _
            & " WITH (NOLOCK) WHERE FAMILIA = @Familia AND CODEMPRESA = @CodEmpresa" _
            & " ORDER BY CAST(CODIGO AS NVARCHAR)"), conn2)
                ' Family and company go in as parameters, not as SQL text. AddWithValue takes the
                ' SQL type from the .NET value, here a string.
                cmd2.Parameters.AddWithValue("@Familia", TxtControloF.Text)
                cmd2.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                data2Source2 = New SqlDataAdapter(cmd2)
                builder = New SqlCommandBuilder(data2Source2)
                ds = New DataSet()
                data2Source2.Fill(ds, strNameTable)
                mapeamento = ds.Tables(strNameTable)
                conn2.Close()
                conn2.Dispose()
                DGVArtigos.DataSource = ds.Tables(strNameTable)

                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                ' A family with no products clears the editor. The decimal box gets the current
                ' decimal separator rather than an empty string.
                If DGVArtigos.RowCount > 0 Then
                    TxtDescFamilia.BackColor = Color.White
                    TxtDescIva.BackColor = Color.White
                    TxtDescUnidades.BackColor = Color.White
                Else
                    TxtCodigo.Text = ""
                    TxtCodEAN.Text = ""
                    TxtDescricao.Text = ""
                    TxtDescricao2.Text = ""
                    TxtFam.Text = ""
                    TxtIva.Text = ""
                    TxtDescFamilia.Text = ""
                    TxtDescIva.Text = ""
                    TxtUnidades.Text = ""
                    TxtDescUnidades.Text = ""
                    TxtCDecimais.Text = ClsIdioma.NumberDecimalSeparator
                    TxtPreco1.Text = ""
                    TxtPreco2.Text = ""
                    TxtPreco3.Text = ""
                    TxtPreco4.Text = ""
                    ChkEnviar.Checked = False
                    ChkEnviarPreco.Checked = False
                    TxtCodigo.Select()
                End If
            End If
            ' This is called with Nothing as the event args, and it runs even when the family grid
            ' is empty.
            DGVFamilias_CellClick(DGVFamilias, Nothing)

        Catch ex As Exception
            If conn2 IsNot Nothing Then conn2.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    ''' <summary>
    ''' Hovering over the image or over its label gives the same effect: the red-bordered shape
    ''' shows and the image hides. The MouseLeave handlers undo this, so each pair must stay in
    ''' step.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(sender As System.Object, e As System.EventArgs) Handles PBCancelar.MouseHover
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBReceberVer_MouseHover(sender As System.Object, e As System.EventArgs) Handles PBReceber.MouseHover
        CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub PBEnviar_MouseHover(sender As System.Object, e As System.EventArgs) Handles PBEnviar.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub LblCancelar_MouseHover(sender As System.Object, e As System.EventArgs) Handles LblCancelar.MouseHover
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblReceber_MouseHover(sender As System.Object, e As System.EventArgs) Handles LblReceber.MouseHover
        CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub LblEnviar_MouseHover(sender As System.Object, e As System.EventArgs) Handles LblEnviar.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    Private Sub PBCancelar_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub PBReceber_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PBReceber.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub PBEnviar_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PBEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub LblCancelar_MouseLeave(sender As System.Object, e As System.EventArgs) Handles LblCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblReceber_MouseLeave(sender As System.Object, e As System.EventArgs) Handles LblReceber.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub LblEnviar_MouseLeave(sender As System.Object, e As System.EventArgs) Handles LblEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    ''' <summary>
    ''' ModifiedChanged fires when a box's Modified flag changes, not on every keystroke. Every box
    ''' listed switches the whole form into edit mode in the same way, whichever box raised it.
    ''' </summary>
    Private Sub ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        TxtCodigo.ModifiedChanged, TxtCodEAN.ModifiedChanged, TxtDescricao.ModifiedChanged, TxtDescricao2.ModifiedChanged, TxtFam.ModifiedChanged,
        TxtIva.ModifiedChanged, TxtUnidades.ModifiedChanged, TxtPreco1.ModifiedChanged, TxtPreco2.ModifiedChanged, TxtPreco3.ModifiedChanged, TxtPreco4.ModifiedChanged,
        TxtDescFamilia.ModifiedChanged, TxtDescUnidades.ModifiedChanged

        VerificaAlteracoes(CType(sender, Control))

    End Sub

    ''' <summary>
    ''' Puts the editor into edit mode: red header, save and cancel shown, plain field borders (RS*)
    ''' swapped for edit borders (RS*2), and grey lookup icons swapped for active ones.
    ''' </summary>
    Private Sub VerificaAlteracoes(ByVal ctl As Control)

        ' The caption is set to "Editar" only on the first change, while the save button is still
        ' hidden. Later changes keep whatever caption is there.
        If RSGravar.Visible = False Then
            LblArtigoEsq.Text = ClsIdioma.Traducoes("Editar")
        End If

        CorFundo_Vermelho(LblArtigoEsq)
        CorFundo_Vermelho(PnlSuperiorArtigo)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True
        CorFundo_Branco(TxtCodigo)
        CorFundo_Branco(TxtCodEAN)
        CorFundo_Branco(TxtDescricao)
        CorFundo_Branco(TxtDescricao2)
        CorFundo_Branco(TxtFam)
        CorFundo_Branco(TxtIva)
        CorFundo_Branco(TxtUnidades)
        CorFundo_Branco(TxtPreco1)
        CorFundo_Branco(TxtPreco2)
        CorFundo_Branco(TxtPreco3)
        CorFundo_Branco(TxtPreco4)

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


        PBFamGrey.Visible = False
        PBIVAGrey.Visible = False
        PBUnidadesGrey.Visible = False

        PBFamVer.Visible = True
        PBIVAVer.Visible = True
        PBUnidadesVer.Visible = True

        TxtCodigo.Enabled = True

        RSCancelar.Visible = True
        PBCancela.Visible = True
        LblCancela.Visible = True
        PictureBox1.Visible = True
        PBAllEmpresas.Visible = True

        CorTextos_Preto(LblCancela)
        ' LblCancela was made visible just above, so only the header text decides this. The
        ' comparison is against the translated "Editar", so any other caption leaves BCancelar
        ' False.
        If LblCancela.Visible = True And LblArtigoEsq.Text = ClsIdioma.Traducoes("Editar") Then
            BCancelar = True
        Else
            BCancelar = False
        End If
    End Sub

    ''' <summary>
    ''' The delete dialog opens only when TGlobalArtigos() is above zero.
    ''' </summary>
    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click
        If TGlobalArtigos() > 0 Then
            'Eliminar Artigos Tipo Artigos
            FrmEliminarTArtigos.ShowDialog()
        End If

    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        PnlMsg.Visible = False
    End Sub
    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        PnlMsg.Visible = False
    End Sub
    ''' <summary>
    ''' Confirmed delete. It checks that the product still exists for this company, deletes it,
    ''' reloads the product list for the whole company (not only the selected family) and fills the
    ''' editor from the grid's current row. If no row matches, the delete is skipped and a message
    ''' says there is nothing to delete.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        Dim strNameTable As String = "ARTIGOS"
        Dim conn As SqlConnection
        Dim cmd As SqlCommand
        Dim dr As SqlDataReader
        conn = New SqlConnection(StrQueryLig)
        conn.Open()
        cmd = New SqlCommand("SELECT * FROM ARTIGOS WITH(NOLOCK) WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa", conn)
        ' The code to delete is read from TxtCodigo, not from the grid row named in the
        ' confirmation message. Both are checked against the same company, so codes only need to
        ' be unique within one company.
        cmd.Parameters.AddWithValue("@Codigo", TxtCodigo.Text)
        cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        dr = cmd.ExecuteReader
        ' The existence check's connection is closed before the delete, which runs on a second
        ' connection.
        If dr.HasRows Then
            conn.Close()
            Dim Myconn1 As SqlConnection
            Dim Mycmd1 As SqlCommand
            Myconn1 = New SqlConnection(StrQueryLig)
            Mycmd1 = New SqlCommand("DELETE FROM " & strNameTable & " WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa", Myconn1)
            Mycmd1.Parameters.AddWithValue("@Codigo", TxtCodigo.Text)
            Mycmd1.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Myconn1.Open()
            Mycmd1.ExecuteNonQuery()
            Myconn1.Close()

            Dim cmd2 As SqlCommand
            Dim data2Source2 As SqlDataAdapter
            Dim builder As SqlCommandBuilder
            Dim conn2 As SqlConnection
            Dim ds As DataSet
            Dim mapeamento As DataTable
            Dim SQLConnect2 As String
            SQLConnect2 = StrQueryLig
            conn2 = New SqlConnection(SQLConnect2)
            conn2.Open()
            ' The reload has no family filter, so after a delete the grid lists every product of
            ' the company.
            cmd2 = New SqlCommand("SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO FROM " & strNameTable _
            & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa" _
            & " ORDER BY CAST(CODIGO AS NVARCHAR)", conn2)
            cmd2.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            data2Source2 = New SqlDataAdapter(cmd2)
            builder = New SqlCommandBuilder(data2Source2)
            ds = New DataSet()
            data2Source2.Fill(ds, strNameTable)
            mapeamento = ds.Tables(strNameTable)
            conn2.Close()
            conn2.Dispose()
            DGVArtigos.DataSource = ds.Tables(strNameTable)

            DGVArtigos.ReadOnly = True
            DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            Dim CodigoArtigo As String
            Dim CodBarras As String
            Dim Designacao As String
            Dim Designacao2 As String
            Dim Familia As String
            Dim DescricaoFamiliaActiva As String
            Dim NumeroIva As String
            Dim Iva As String
            Dim DescricaoIva As String
            Dim NumUnidades As String
            Dim DescUnidades As String
            Dim Preco1 As String
            Dim Preco2 As String
            Dim Preco3 As String
            Dim Preco4 As String
            Dim Enviar As Boolean
            Dim FlgPreco As Boolean

            ' With rows left, the editor is filled from the grid's current row after rebinding.
            If DGVArtigos.RowCount > 0 Then
                CodigoArtigo = ""
                CodBarras = ""
                Designacao = ""
                Designacao2 = ""
                Familia = ""
                NumeroIva = ""
                NumUnidades = ""
                DescUnidades = ""
                Preco1 = ""
                Preco2 = ""
                Preco3 = ""
                Preco4 = ""
                Enviar = False
                FlgPreco = False

                Dim conne As SqlConnection = New SqlConnection With {.ConnectionString = ClsLigacaoSql.StrQueryLig}

                conne.Open()

                Dim cmde As SqlCommand
                Dim strSQL As String = "SELECT * FROM " & strNameTable & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODIGO = @Codigo ORDER BY CAST(CODIGO AS NVARCHAR)"

                cmde = New SqlCommand(strSQL, conne)
                cmde.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                ' The grid column is looked up by its translated name, so a column named
                ' ClsIdioma.Traducoes("Codigo") must exist in every language. The cell click uses
                ' the untranslated data field "Codigo" instead.
                cmde.Parameters.AddWithValue("@Codigo", DGVArtigos.CurrentRow.Cells(ClsIdioma.Traducoes("Codigo")).Value.ToString())
                Dim drE As SqlDataReader
                drE = cmde.ExecuteReader
                If drE.HasRows Then
                    drE.Read()
                    CodigoArtigo = drE.Item("Codigo")
                    ' DBNull becomes "" or False, so every text box receives a string and each
                    ' check box a Boolean.
                    If Not IsDBNull(drE.Item("Codigo2")) Then
                        CodBarras = drE.Item("Codigo2")
                    Else
                        CodBarras = ""
                    End If
                    If Not IsDBNull(drE.Item("Designacao")) Then
                        Designacao = drE.Item("Designacao")
                    Else
                        Designacao = ""
                    End If
                    If Not IsDBNull(drE.Item("Designacao2")) Then
                        Designacao2 = drE.Item("Designacao2")
                    Else
                        Designacao2 = ""
                    End If
                    If Not IsDBNull(drE.Item("Familia")) Then
                        Familia = drE.Item("Familia")
                    Else
                        Familia = ""
                    End If
                    If Not IsDBNull(drE.Item("N_IVA")) Then
                        NumeroIva = drE.Item("N_IVA")
                    Else
                        NumeroIva = ""
                    End If
                    If Not IsDBNull(drE.Item("IVA")) Then
                        Iva = drE.Item("IVA")
                    Else
                        Iva = ""
                    End If
                    If Not IsDBNull(drE.Item("Num_unidades")) Then
                        NumUnidades = drE.Item("Num_unidades")
                    Else
                        NumUnidades = ""
                    End If
                    If Not IsDBNull(drE.Item("Unidades")) Then
                        DescUnidades = drE.Item("Unidades")
                    Else
                        DescUnidades = ""
                    End If
                    If Not IsDBNull(drE.Item("Preco1")) Then
                        Preco1 = drE.Item("Preco1")
                    Else
                        Preco1 = ""
                    End If
                    If Not IsDBNull(drE.Item("Preco2")) Then
                        Preco2 = drE.Item("Preco2")
                    Else
                        Preco2 = ""
                    End If
                    If Not IsDBNull(drE.Item("Preco3")) Then
                        Preco3 = drE.Item("Preco3")
                    Else
                        Preco3 = ""
                    End If
                    If Not IsDBNull(drE.Item("Preco4")) Then
                        Preco4 = drE.Item("Preco4")
                    Else
                        Preco4 = ""
                    End If
                    If Not IsDBNull(drE.Item("Enviar")) Then
                        Enviar = drE.Item("Enviar")
                    Else
                        Enviar = False
                    End If
                    If Not IsDBNull(drE.Item("Flg_Preco")) Then
                        FlgPreco = drE.Item("Flg_Preco")
                    Else
                        FlgPreco = False
                    End If
                End If
                conne.Close()

                ' A blank family code skips the lookup and clears the family description.
                If Familia.Trim() = "" Then
                    TxtDescFamilia.Text = ""
                Else
                    Dim strNameTableA As String = "FAMILIAS"
                    Dim connA As SqlConnection = New SqlConnection With {.ConnectionString = ClsLigacaoSql.StrQueryLig}
                    Dim drA As SqlDataReader
                    connA.Open()
                    Dim SQLA As String = "SELECT * FROM " & strNameTableA & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa And CODFAMILIA = @CodFamilia"
                    Dim CmdA As New SqlCommand(SQLA, connA)
                    CmdA.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                    CmdA.Parameters.AddWithValue("@CodFamilia", Familia)
                    drA = CmdA.ExecuteReader
                    If drA.HasRows Then
                        drA.Read()
                        DescricaoFamiliaActiva = drA.Item("NomeFamilia")
                        connA.Close()
                        CmdA.Dispose()
                        TxtDescFamilia.Text = DescricaoFamiliaActiva
                    Else
                        connA.Close()
                        CmdA.Dispose()
                        TxtDescFamilia.Text = ""
                    End If
                End If

                ' The VAT lookup runs even when NumeroIva is "". In that case no TAXAS row matches
                ' and the description is cleared.
                Dim strNameTableB As String = "TAXAS"
                Dim connB As SqlConnection = New SqlConnection With {.ConnectionString = ClsLigacaoSql.StrQueryLig}
                Dim drB As SqlDataReader
                connB.Open()
                Dim SQLB As String = "SELECT * FROM " & strNameTableB & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa And NUMERO = @Numero"
                Dim CmdB As New SqlCommand(SQLB, connB)
                CmdB.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                CmdB.Parameters.AddWithValue("@Numero", NumeroIva)
                drB = CmdB.ExecuteReader
                If drB.HasRows Then
                    drB.Read()
                    DescricaoIva = drB.Item("Taxa")
                    connB.Close()
                    CmdB.Dispose()
                    ' The rate is shown with a percent sign, e.g. Taxa 23 gives "23 %".
                    TxtDescIva.Text = DescricaoIva & " %"
                Else
                    connB.Close()
                    CmdB.Dispose()
                    TxtDescIva.Text = ""
                End If

                If NumUnidades.Trim() = "" Then
                    TxtDescUnidades.Text = ""
                Else
                    Dim strNameTableC As String = "UNIDADES"
                    Dim connC As SqlConnection = New SqlConnection With {.ConnectionString = ClsLigacaoSql.StrQueryLig}
                    Dim drC As SqlDataReader
                    connC.Open()
                    Dim SQLC As String = "SELECT * FROM " & strNameTableC & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa And NUMERO = @Numero"
                    Dim CmdC As New SqlCommand(SQLC, connC)
                    CmdC.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                    CmdC.Parameters.AddWithValue("@Numero", NumUnidades)
                    drC = CmdC.ExecuteReader
                    If drC.HasRows Then
                        drC.Read()
                        DescUnidades = drC.Item("Descricao")
                        connC.Close()
                        CmdC.Dispose()
                    Else
                        connC.Close()
                        CmdC.Dispose()
                        TxtDescUnidades.Text = ""
                    End If
                End If

                TxtCodigo.Text = CodigoArtigo
                TxtCodEAN.Text = CodBarras
                TxtDescricao.Text = Designacao
                TxtDescricao2.Text = Designacao2
                TxtFam.Text = Familia
                TxtIva.Text = NumeroIva
                TxtUnidades.Text = NumUnidades
                ' This runs after the unit lookup, so it overrides the clearing done there. With
                ' no matching UNIDADES row the text from ARTIGOS.Unidades is shown; with a match,
                ' UNIDADES.Descricao is shown.
                TxtDescUnidades.Text = DescUnidades
                TxtCDecimais.Text = ClsIdioma.NumberDecimalSeparator
                TxtPreco1.Text = Preco1
                TxtPreco2.Text = Preco2
                TxtPreco3.Text = Preco3
                TxtPreco4.Text = Preco4
                ChkEnviar.Checked = Enviar
                ChkEnviarPreco.Checked = FlgPreco
                DGVFamilias.ClearSelection()
                DGVArtigos.ClearSelection()
            Else
                TxtCodigo.Text = ""
                TxtCodEAN.Text = ""
                TxtDescricao.Text = ""
                TxtDescricao2.Text = ""
                TxtFam.Text = ""
                TxtIva.Text = ""
                TxtUnidades.Text = ""
                TxtDescUnidades.Text = ""
                TxtCDecimais.Text = ClsIdioma.NumberDecimalSeparator
                TxtPreco1.Text = ""
                TxtPreco2.Text = ""
                TxtPreco3.Text = ""
                TxtPreco4.Text = ""
                ChkEnviar.Checked = False
                ChkEnviarPreco.Checked = False
            End If
            DGVArtigos.AllowUserToResizeRows = False
            ' Rebinding creates new rows, so the 30-pixel height is set again after each reload.
            For i As Integer = 0 To DGVArtigos.Rows.Count - 1
                Dim row As DataGridViewRow = DGVArtigos.Rows(i)
                row.Height = 30
            Next
        Else
            ' No matching product: the header colours are reset and the panel is closed before the
            ' message is shown.
            conn.Close()
            LblArtigoEsq.BackColor = Color.Silver
            CorFundo_VermelhoEditar(PnlSuperiorArtigo)
            CorTextos_Branco(LblArtigoEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            PnlMsg.Visible = False
            DGVArtigos.AllowUserToResizeRows = False
            For i As Integer = 0 To DGVArtigos.Rows.Count - 1
                Dim row As DataGridViewRow = DGVArtigos.Rows(i)
                row.Height = 30
            Next
            MsgBox(ClsIdioma.Traducoes("Não existem registos para eliminar!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If
        ' Whichever branch ran, an empty grid leaves the editor blank.
        If DGVArtigos.RowCount = 0 Then
            TxtCodigo.Text = ""
            TxtCodEAN.Text = ""
            TxtDescricao.Text = ""
            TxtDescricao2.Text = ""
            TxtFam.Text = ""
            TxtIva.Text = ""
            TxtUnidades.Text = ""
            TxtDescUnidades.Text = ""
            TxtCDecimais.Text = ClsIdioma.NumberDecimalSeparator
            TxtPreco1.Text = ""
            TxtPreco2.Text = ""
            TxtPreco3.Text = ""
            TxtPreco4.Text = ""
            ChkEnviar.Checked = False
            ChkEnviarPreco.Checked = False
        End If
        PnlMsg.Visible = False
        ' The search box goes back to its placeholder after every confirmation, whether or not
        ' anything was deleted.
        TxtProcurarArtigos.Text = ClsIdioma.Traducoes("Pesquisar")
    End Sub

    ''' <summary>
    ''' Checks the typed family code on leaving the box. A match fills the description from
    ''' FAMILIAS.
    ''' </summary>
    Private Sub TxtFam_Leave(sender As Object, e As EventArgs) Handles TxtFam.Leave
        If TxtFam.Text <> "" Then
            Dim nome As String
            Dim nome1 As String
            nome = ""
            nome1 = ""
            Dim strNameTable As String = "FAMILIAS"
            Dim conn As SqlConnection
            Dim Cmd As SqlCommand
            Dim dr As SqlDataReader
            conn = New SqlConnection With {.ConnectionString = ClsLigacaoSql.StrQueryLig}
            conn.Open()
            ' TOP 1 means only the first matching family is used if a code appears more than once
            ' for a company.
            Dim SQL As String = "SELECT TOP 1 * FROM " & strNameTable & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND CODFAMILIA = @CodFamilia"
            Cmd = New SqlCommand(SQL, conn)
            Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Cmd.Parameters.AddWithValue("@CodFamilia", TxtFam.Text)
            dr = Cmd.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                nome = dr.Item("CodFamilia")
                nome1 = dr.Item("NomeFamilia")
            End If
            conn.Close()
            TxtFam.Text = nome
            TxtDescFamilia.Text = nome1
            ' A code that is blank after trimming clears both the code and its description.
            If Trim(TxtFam.Text) = "" Then
                TxtFam.Text = ""
                TxtDescFamilia.Text = ""
            End If
        Else
            TxtFam.Text = ""
            TxtDescFamilia.Text = ""
        End If
    End Sub

End Class
