Imports System.Data.SqlClient

Partial Public Class FrmFamiliasV3
    Inherits Form

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''' GRAVAR/ CRIAR FAMÍLIA
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click
        ' A type must be chosen before anything is saved, because Tipo_produto is sent as a
        ' decimal taken from the selected item. Without a selection, nothing is read or written.
        If Not CmbTipo.SelectedIndex = -1 Then

            Dim CodFamiliaNova As String

            Dim LigacaoEstados As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            LigacaoEstados.Open()

            ' Whether this code already exists for the current company decides between the insert
            ' and the update branch. The code is compared trimmed and in upper case.
            Dim CmdEstados = New SqlCommand("SELECT * FROM FAMILIAS WITH(NOLOCK) WHERE CODFAMILIA = @CodFamiliaPesq AND CODEMPRESA = " & NEmpresa.ToString & "", LigacaoEstados)
            CmdEstados.Parameters.Add("@CodFamiliaPesq", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper
            Dim RsEstados As SqlDataReader = CmdEstados.ExecuteReader

            If RsEstados.HasRows = False Then
                ' The reader is still open on this connection, and a second command cannot run on
                ' it until it is closed. It is reopened just before the insert runs.
                LigacaoEstados.Close()

                Dim CMD As SqlCommand = New SqlCommand( _
                    "INSERT INTO FAMILIAS(CodFamilia,CodEmpresa,NomeFamilia,Descricao2,Tipo_produto,Categoria,Seccao,Seccao2,Enviar,FAMILIASELECT)" & _
                    " Values (@CodFamilia,@CodEmpresa,@NomeFamilia,@Descricao2,@Tipo_produto,@Categoria,@Seccao,@Seccao2,@Enviar,@FAMILIASELECT)", LigacaoEstados)

                ' A typed code is stored as given. An empty code takes the next one after
                ' MAXFamilias, so a maximum of 41 gives 42.
                If Not TxtCodigo.Text.Trim() = "" Then
                    ' SqlClient adds the @ prefix when it is missing, so these names bind to the @
                    ' placeholders in the statement.
                    CMD.Parameters.Add("CodFamilia", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
                    CodFamiliaNova = Trim(TxtCodigo.Text)
                Else
                    CMD.Parameters.Add("CodFamilia", SqlDbType.VarChar).Value = MAXFamilias() + 1
                    ' The code is kept here so that the Blacklist update below targets the same
                    ' row that was just inserted.
                    CodFamiliaNova = MAXFamilias() + 1
                End If

                CMD.Parameters.Add("CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
                CMD.Parameters.Add("NomeFamilia", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)
                CMD.Parameters.Add("Descricao2", SqlDbType.VarChar).Value = Trim(TxtDescricao2.Text)
                ' The trimmed item text is converted to decimal when the command runs. Every item
                ' in CmbTipo must therefore be numeric text, or the save throws.
                CMD.Parameters.Add("Tipo_produto", SqlDbType.Decimal).Value = Trim(CmbTipo.SelectedItem)
                CMD.Parameters.Add("Categoria", SqlDbType.VarChar).Value = Trim(CmbCategoria.SelectedItem)
                CMD.Parameters.Add("Seccao", SqlDbType.VarChar).Value = Trim(TxtSeccao.Text)
                CMD.Parameters.Add("Seccao2", SqlDbType.VarChar).Value = Trim(TxtSeccao2.Text)
                ' Enviar and FAMILIASELECT are always set to 1 on save, in both the insert and the
                ' update.
                CMD.Parameters.Add("Enviar", SqlDbType.Int).Value = 1
                CMD.Parameters.Add("FAMILIASELECT", SqlDbType.Int).Value = 1
                LigacaoEstados.Open()
                CMD.ExecuteNonQuery()
                LigacaoEstados.Close()
                LigacaoEstados.Dispose()

                ' Blacklist is written in a second statement after the insert, keyed on company
                ' and the code kept above.
                Dim LigacaoProdFornAlt As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim CmdCmdProdFornAlt = New SqlCommand("UPDATE FAMILIAS SET Blacklist = 'AAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAAA='" _
                                           & " WHERE CodEmpresa = " & NEmpresa() & " AND CODFAMILIA = @CodFamilia", LigacaoProdFornAlt)
                CmdCmdProdFornAlt.Parameters.Add("@CodFamilia", SqlDbType.VarChar).Value = CodFamiliaNova

                LigacaoProdFornAlt.Open()
                CmdCmdProdFornAlt.ExecuteNonQuery()

                LigacaoProdFornAlt.Close()
                LigacaoProdFornAlt.Dispose()
                ' As in the update branch, the edits are saved: binding the grid again below moves
                ' its current cell, and CellEnter would ask to discard them.
                BCancelar = False

                Dim CountTotRegistos As Integer
                ' The row count before reloading is the index of the new family after reloading
                ' only when its code sorts after every other; the family is therefore read back by
                ' its code below, and SelecaoGrid selects its row.
                CountTotRegistos = DGVFamilias.Rows.Count

                '''''''''''''''''''''''''''''''' RECARREGA DGVFAMILIAS
                Dim StrTabelaFamilias As String = "FAMILIAS"

                Dim StrLig As String = ClsLigacaoSql.StrQueryLig
                ' Codes are ordered as integers, so 10 follows 9 rather than 1. Every code for the
                ' company must convert to INT, or the query fails.
                Dim StrSQL As String = "SELECT CODFAMILIA, NOMEFAMILIA FROM " & StrTabelaFamilias & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY Cast(CODFAMILIA AS INT)"

                Dim LigacaoStr As New SqlConnection(StrLig)
                LigacaoStr.Open()
                Dim CMDNormal As SqlCommand = New SqlCommand(StrSQL, LigacaoStr)
                Dim DataDisp As New SqlDataAdapter(CMDNormal)
                Dim CMDBuil As New SqlCommandBuilder(DataDisp)
                Dim DsStr As New DataSet
                DataDisp.Fill(DsStr, StrTabelaFamilias)
                Dim DtStr As DataTable = DsStr.Tables(StrTabelaFamilias)

                LigacaoStr.Close()
                LigacaoStr.Dispose()

                ' Binding replaces all grid rows. Row heights, selection and the counter are set
                ' again after this line.
                DGVFamilias.DataSource = DsStr.Tables(StrTabelaFamilias)

                DGVFamilias.ReadOnly = True
                DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                Dim CountTotalRegistosPos As Integer
                CountTotalRegistosPos = DGVFamilias.Rows.Count

                ' The counter is taken from the grid after rebinding, so it already includes the
                ' saved family.
                LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & CountTotalRegistosPos & " " & ClsIdioma.Traducoes("Famílias")
                LblTexto.Select()

                LblFamiliaEsq.Text = ClsIdioma.Traducoes("Famílias")
                LblFamiliaEsq.BackColor = Color.Silver
                ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)

                RSGravar.Visible = False
                PBGrava.Visible = False
                LblGravar.Visible = False

                DGVFamilias.AllowUserToResizeRows = False

                ' Heights are set on every row because rebinding created new rows with default
                ' height.
                For I As Integer = 0 To DGVFamilias.Rows.Count - 1
                    With DGVFamilias.Rows(I)
                        .Height = 30
                    End With
                Next

                ClsCores.CorTextos_Vermelho(LblNovo)
                ClsCores.CorTextos_Vermelho(LblNome)
                ClsCores.CorTextos_Preto(LblGravar)
                ClsCores.CorTextos_PretoMAX(LblCancelar)
                ClsCores.CorTextos_PretoMAX(LblEnviar)
                ClsCores.CorTextos_PretoMAX(LblReceber)
                ClsCores.CorTextos_PretoMAX(LblIndicacao)

                LblFamiliaEsq.BackColor = Color.Silver
                ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
                ClsCores.CorTextos_Branco(LblFamiliaEsq)

                TxtCodigo.BackColor = Color.WhiteSmoke
                TxtDescricao.BackColor = Color.WhiteSmoke
                TxtDescricao2.BackColor = Color.WhiteSmoke
                CmbTipo.BackColor = Color.White
                CmbCategoria.BackColor = Color.White
                TxtSeccao.BackColor = Color.WhiteSmoke
                TxtSeccao2.BackColor = Color.WhiteSmoke
                PBEscImg.BackColor = Color.WhiteSmoke

                RSCodigo.Visible = True
                RSDescricao_1.Visible = True
                RSDescricao_2.Visible = True
                RSTipo.Visible = True
                RSCategoria.Visible = True
                RSSeccao_1.Visible = True
                RSSeccao_2.Visible = True
                RSCodigo2.Visible = False
                RSDescricao_1_2.Visible = False
                RSDescricao_2_2.Visible = False
                RSTipo2.Visible = False
                RSCategoria2.Visible = False
                RSSeccao_1_2.Visible = False
                RSSeccao_2_2.Visible = False

                LblFamiliaEsq.Text = ClsIdioma.Traducoes("Famílias")
                RSGravar.Visible = False
                PBGrava.Visible = False
                LblGravar.Visible = False
                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True
                ClsCores.CorTextos_Preto(LblNovo)
                ClsCores.CorFundo_Branco(LblNovo)

                ' After an insert, type and category are locked until the form is edited again.
                CmbTipo.Enabled = False
                CmbCategoria.Enabled = False
                PBTipo.Visible = True
                PBCategoria.Visible = True

                DGVFamilias.ClearSelection()
                ' This index is the row count taken before the reload. It is the new family's row
                ' only if that family sorted last; SelecaoGrid, after the message, selects the
                ' saved one.
                DGVFamilias.Rows(CountTotRegistos).Selected = True


                Dim ROWDGV As DataGridViewRow = DGVFamilias.Rows(CountTotRegistos)
                ' The grid holds only code and name, so the full record of the family just saved is
                ' read back from the database by its code, as the sections screen does.
                Dim NumeroCodFamilia As String = CodFamiliaNova
                Dim Codigo As String = ""
                Dim Descricao As String = ""
                Dim Descricao2 As String = ""
                Dim Tipo As String = ""
                Dim Categoria As String = ""
                Dim Seccao As String = ""
                Dim Seccao2 As String = ""
                Dim Departamento As String
                Dim NomeImagemFamilia As String = ""

                Dim LIGACAO As New SqlConnection
                LIGACAO.ConnectionString = ClsLigacaoSql.StrQueryLig
                LIGACAO.Open()
                Dim SQLQUERY As String = "SELECT * FROM FAMILIAS WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND CODFAMILIA = @CodFamilia"
                Dim SCMD As New SqlCommand(SQLQUERY, LIGACAO)
                SCMD.Parameters.Add("@CodFamilia", SqlDbType.VarChar).Value = NumeroCodFamilia
                Dim RsDadosCliente As SqlDataReader = SCMD.ExecuteReader
                If RsDadosCliente.HasRows Then
                    RsDadosCliente.Read()

                    ' CodFamilia is read without a null check, so a matching row must always have
                    ' a code.
                    Codigo = RsDadosCliente.Item("CodFamilia")
                    If Not IsDBNull(RsDadosCliente.Item("NomeFamilia")) Then
                        Descricao = RsDadosCliente.Item("NomeFamilia")
                    Else
                        Descricao = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Descricao2")) Then
                        Descricao2 = RsDadosCliente.Item("Descricao2")
                    Else
                        Descricao2 = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Tipo_produto")) Then
                        Tipo = RsDadosCliente.Item("Tipo_produto")
                    Else
                        Tipo = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Categoria")) Then
                        Categoria = RsDadosCliente.Item("Categoria")
                    Else
                        Categoria = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Seccao")) Then
                        Seccao = RsDadosCliente.Item("Seccao")
                    Else
                        Seccao = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Seccao2")) Then
                        Seccao2 = RsDadosCliente.Item("Seccao2")
                    Else
                        Seccao2 = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Departamento")) Then
                        Departamento = RsDadosCliente.Item("Departamento")
                    Else
                        Departamento = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("ImagemFamilia")) Then
                        NomeImagemFamilia = RsDadosCliente.Item("ImagemFamilia")
                    Else
                        ' With no stored image name, the field shows the translated prompt text
                        ' instead of a file name.
                        NomeImagemFamilia = ClsIdioma.Traducoes("Escolher Imagem")
                    End If

                End If
                ' Closing the connection also ends the open reader.
                LIGACAO.Close()

                ' The fields are filled from what the database stored rather than from what was
                ' typed. They therefore show the trimmed and converted values.
                TxtCodigo.Text = Codigo
                TxtDescricao.Text = Descricao
                TxtDescricao2.Text = Descricao2
                CmbTipo.Text = Tipo
                CmbCategoria.Text = Categoria
                TxtSeccao.Text = Seccao
                TxtSeccao2.Text = Seccao2
                TxtEscolherImagem.Text = NomeImagemFamilia

                EditAllIn()
                ' The success message is shown only after the grid and fields reflect the saved
                ' row.
                MsgBox(ClsIdioma.Traducoes("Família inserida com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

                SelecaoGrid(DGVFamilias)

                BCancelar = False

            Else
                ' The code exists for this company, so the family is updated in place.
                BCancelar = False
                LigacaoEstados.Close()

                ' CodFamilia is set from the same parameter used in the WHERE clause, so this
                ' statement never changes a family's code.
                Dim CMD As SqlCommand = New SqlCommand( _
                    "UPDATE FAMILIAS SET CodFamilia = @CodFamilia, CodEmpresa = @CodEmpresa, NomeFamilia = @NomeFamilia, Descricao2 = @Descricao2, Tipo_produto = @Tipo_produto, Categoria = @Categoria, Seccao = @Seccao, Seccao2 = @Seccao2, Enviar = @Enviar, FAMILIASELECT = @FAMILIASELECT" & _
                    " WHERE CodFamilia = @CodFamilia AND CODEMPRESA = " & NEmpresa.ToString & "", LigacaoEstados)

                CMD.Parameters.Add("@CodFamilia", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
                CMD.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
                CMD.Parameters.Add("@NomeFamilia", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)
                CMD.Parameters.Add("@Descricao2", SqlDbType.VarChar).Value = Trim(TxtDescricao2.Text)
                CMD.Parameters.Add("@Tipo_produto", SqlDbType.Decimal).Value = Trim(CmbTipo.SelectedItem)
                CMD.Parameters.Add("@Categoria", SqlDbType.VarChar).Value = Trim(CmbCategoria.SelectedItem)
                CMD.Parameters.Add("@Seccao", SqlDbType.VarChar).Value = Trim(TxtSeccao.Text)
                CMD.Parameters.Add("@Seccao2", SqlDbType.VarChar).Value = Trim(TxtSeccao2.Text)
                CMD.Parameters.Add("Enviar", SqlDbType.Int).Value = 1
                CMD.Parameters.Add("FAMILIASELECT", SqlDbType.Int).Value = 1
                LigacaoEstados.Open()
                CMD.ExecuteNonQuery()
                LigacaoEstados.Close()
                LigacaoEstados.Dispose()

                ' The row index is captured before rebinding replaces the rows. The same index is
                ' reused afterwards, which holds because the code is unchanged and the order is by
                ' code. A current cell must exist here.
                Dim ROWDGV As Integer = Me.DGVFamilias.CurrentCell.RowIndex

                '''''''''''''''''''''''''''''''' RECARREGA DGVFAMILIAS
                Dim StrTabelaFamilias As String = "FAMILIAS"

                Dim StrLig As String = ClsLigacaoSql.StrQueryLig
                Dim StrSQL As String = "SELECT CODFAMILIA, NOMEFAMILIA FROM " & StrTabelaFamilias & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " ORDER BY Cast(CODFAMILIA AS INT)"

                Dim LigacaoStr As New SqlConnection(StrLig)
                LigacaoStr.Open()
                Dim CMDNormal As SqlCommand = New SqlCommand(StrSQL, LigacaoStr)
                Dim DataDisp As New SqlDataAdapter(CMDNormal)
                Dim CMDBuil As New SqlCommandBuilder(DataDisp)
                Dim DsStr As New DataSet
                DataDisp.Fill(DsStr, StrTabelaFamilias)
                Dim DtStr As DataTable = DsStr.Tables(StrTabelaFamilias)

                LigacaoStr.Close()
                LigacaoStr.Dispose()

                ' The reload after the update uses the same query and ordering as after an insert.
                DGVFamilias.DataSource = DsStr.Tables(StrTabelaFamilias)

                DGVFamilias.ReadOnly = True
                DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                Dim CountTotalRegistosPos As Integer
                CountTotalRegistosPos = DGVFamilias.Rows.Count
                LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & CountTotalRegistosPos & " " & ClsIdioma.Traducoes("Famílias")
                LblTexto.Select()

                LblFamiliaEsq.Text = ClsIdioma.Traducoes("Famílias")
                LblFamiliaEsq.BackColor = Color.Silver
                ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)

                RSGravar.Visible = False
                PBGrava.Visible = False
                LblGravar.Visible = False

                DGVFamilias.AllowUserToResizeRows = False

                For I As Integer = 0 To DGVFamilias.Rows.Count - 1
                    With DGVFamilias.Rows(I)
                        .Height = 30
                    End With
                Next

                ClsCores.CorTextos_Vermelho(LblNovo)
                ClsCores.CorTextos_Vermelho(LblNome)
                ClsCores.CorTextos_Preto(LblGravar)
                ClsCores.CorTextos_PretoMAX(LblCancelar)
                ClsCores.CorTextos_PretoMAX(LblEnviar)
                ClsCores.CorTextos_PretoMAX(LblReceber)
                ClsCores.CorTextos_PretoMAX(LblIndicacao)

                LblFamiliaEsq.BackColor = Color.Silver
                ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
                ClsCores.CorTextos_Branco(LblFamiliaEsq)

                TxtCodigo.BackColor = Color.WhiteSmoke
                TxtDescricao.BackColor = Color.WhiteSmoke
                TxtDescricao2.BackColor = Color.WhiteSmoke
                CmbTipo.BackColor = Color.White
                CmbCategoria.BackColor = Color.White
                TxtSeccao.BackColor = Color.WhiteSmoke
                TxtSeccao2.BackColor = Color.WhiteSmoke
                PBEscImg.BackColor = Color.WhiteSmoke

                RSCodigo.Visible = True
                RSDescricao_1.Visible = True
                RSDescricao_2.Visible = True
                RSTipo.Visible = True
                RSCategoria.Visible = True
                RSSeccao_1.Visible = True
                RSSeccao_2.Visible = True
                RSCodigo2.Visible = False
                RSDescricao_1_2.Visible = False
                RSDescricao_2_2.Visible = False
                RSTipo2.Visible = False
                RSCategoria2.Visible = False
                RSSeccao_1_2.Visible = False
                RSSeccao_2_2.Visible = False

                LblFamiliaEsq.Text = ClsIdioma.Traducoes("Famílias")
                RSGravar.Visible = False
                PBGrava.Visible = False
                LblGravar.Visible = False
                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True
                PBTipo.Visible = True
                PBCategoria.Visible = True
                ClsCores.CorTextos_Preto(LblNovo)
                ClsCores.CorFundo_Branco(LblNovo)

                DGVFamilias.ClearSelection()
                ' The row at the index captured before the reload is reselected.
                DGVFamilias.Rows(ROWDGV).Selected = True

                Dim ROWDGV_1 As DataGridViewRow = DGVFamilias.Rows(ROWDGV)
                ' As after an insert, the record is reread by the code just saved (the rebinding
                ' above has loaded a grid row into the fields, and the reselected row need not
                ' hold that code).
                Dim NumeroCodFamilia As String = CMD.Parameters("@CodFamilia").Value
                Dim Codigo As String = ""
                Dim Descricao As String = ""
                Dim Descricao2 As String = ""
                Dim Tipo As String = ""
                Dim Categoria As String = ""
                Dim Seccao As String = ""
                Dim Seccao2 As String = ""
                Dim Departamento As String
                Dim NomeImagemFamilia As String = ""

                Dim LIGACAO As New SqlConnection
                LIGACAO.ConnectionString = ClsLigacaoSql.StrQueryLig

                LIGACAO.Open()
                Dim SQLQUERY As String = "SELECT * FROM FAMILIAS WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND CODFAMILIA = @CodFamilia"
                Dim SCMD As New SqlCommand(SQLQUERY, LIGACAO)
                SCMD.Parameters.Add("@CodFamilia", SqlDbType.VarChar).Value = NumeroCodFamilia
                Dim RsDadosCliente As SqlDataReader = SCMD.ExecuteReader
                If RsDadosCliente.HasRows Then
                    RsDadosCliente.Read()

                    Codigo = RsDadosCliente.Item("CodFamilia")
                    If Not IsDBNull(RsDadosCliente.Item("NomeFamilia")) Then
                        Descricao = RsDadosCliente.Item("NomeFamilia")
                    Else
                        Descricao = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Descricao2")) Then
                        Descricao2 = RsDadosCliente.Item("Descricao2")
                    Else
                        Descricao2 = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Tipo_produto")) Then
                        Tipo = RsDadosCliente.Item("Tipo_produto")
                    Else
                        Tipo = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Categoria")) Then
                        Categoria = RsDadosCliente.Item("Categoria")
                    Else
                        Categoria = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Seccao")) Then
                        Seccao = RsDadosCliente.Item("Seccao")
                    Else
                        Seccao = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Seccao2")) Then
                        Seccao2 = RsDadosCliente.Item("Seccao2")
                    Else
                        Seccao2 = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("Departamento")) Then
                        Departamento = RsDadosCliente.Item("Departamento")
                    Else
                        Departamento = ""
                    End If

                    If Not IsDBNull(RsDadosCliente.Item("ImagemFamilia")) Then
                        NomeImagemFamilia = RsDadosCliente.Item("ImagemFamilia")
                    Else
                        NomeImagemFamilia = ClsIdioma.Traducoes("Escolher Imagem")
                    End If
                End If
                LIGACAO.Close()

                TxtCodigo.Text = Codigo
                TxtDescricao.Text = Descricao
                TxtDescricao2.Text = Descricao2
                CmbTipo.Text = Tipo
                CmbCategoria.Text = Categoria
                TxtSeccao.Text = Seccao
                TxtSeccao2.Text = Seccao2
                TxtEscolherImagem.Text = NomeImagemFamilia

                EditAllIn()
                ' This message confirms the update, after the fields are refilled from the
                ' database.
                MsgBox(ClsIdioma.Traducoes("Família alterada com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
                VerificaAlteracoes(TxtDescricao2)
                SelecaoGrid(DGVFamilias)
                BCancelar = False
            End If
        Else
            ' No type is selected. The user is told and focus moves to the type list.
            MsgBox(ClsIdioma.Traducoes("Indique o Tipo!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
            CmbTipo.Select()
        End If
    End Sub

End Class
