Imports System.Data.SqlClient
Partial Public Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This only acts when the grid has rows and the user answers Yes. It always returns Nothing.
    ''' </summary>
    Public Function Delete_Empresas(DGV As DataGridView, cellCodigo As String, cellDesignacao As String) As String
        Dim tabela As String = "IP"
        If DGV.RowCount > 0 Then
            If MsgBox(ClsIdioma.Traducoes("Deseja Eliminar a Loja ") + "( " + cellCodigo + " - " + cellDesignacao + " ) ?", vbYesNo + vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO")) = vbYes Then
                Dim ConnDelete As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                'apagar tabela IP
                ' The card's store of the current company, as BtnSim_Click deletes a store.
                Dim sqlDelete As SqlCommand = New SqlCommand("DELETE FROM " + tabela + " WHERE CodEmpresa = @CodEmpresa AND Posto = @Posto", ConnDelete)
                sqlDelete.Parameters.AddWithValue("@CodEmpresa", If(NEmpresa(), ""))
                sqlDelete.Parameters.AddWithValue("@Posto", If(cellCodigo, ""))
                ' Each delete opens its own connection and there is no transaction. If the CAIXAIP
                ' delete below fails, the IP rows stay deleted.
                Try
                    ConnDelete.Open()
                    sqlDelete.ExecuteNonQuery()
                Finally
                    ConnDelete.Close()
                    ConnDelete.Dispose()
                End Try
                'apagar tabela CAIXAIP
                Dim ConnCaixaIpDelete As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim sqlCaixaIpDelete As SqlCommand = New SqlCommand("DELETE FROM CAIXAIP WHERE CodEmpresa = @CodEmpresa AND Posto = @Posto", ConnCaixaIpDelete)
                ' The till rows of this store only, as for the IP row above. A Nothing key is sent
                ' as an empty string.
                sqlCaixaIpDelete.Parameters.AddWithValue("@CodEmpresa", If(NEmpresa(), ""))
                sqlCaixaIpDelete.Parameters.AddWithValue("@Posto", If(cellCodigo, ""))
                ConnCaixaIpDelete.Open()
                sqlCaixaIpDelete.ExecuteNonQuery()
                ConnCaixaIpDelete.Close()
                ConnCaixaIpDelete.Dispose()

                'select para atualizar a tabela(depois de apagar a Loja)
                Dim ii As String = ClsLigacaoSql.StrQueryLig
                Dim Strsql_1 As String
                ' The CAST sorts codes as numbers, so 2 comes before 10. SQL Server raises a
                ' conversion error if any CODEMPRESA is not numeric. NOLOCK can return uncommitted
                ' rows.
                Strsql_1 = "SELECT POSTO, NOMEPOSTO, LOCALIZACAO FROM " & tabela & " WITH (NOLOCK) ORDER BY CAST(CODEMPRESA AS INT)"
                Dim conn As New SqlConnection(ii)
                conn.Open()
                Dim sqlCmd3 As New SqlCommand(Strsql_1, conn)
                Dim SdaAdapter1 As New SqlDataAdapter(sqlCmd3)
                Dim CbrAdapter1 As New SqlCommandBuilder(SdaAdapter1)
                Dim ds3 As New DataSet
                SdaAdapter1.Fill(ds3, tabela)
                Dim dt3 As DataTable = ds3.Tables(tabela)
                conn.Close()
                conn.Dispose()

                DGV.DataSource = ds3.Tables(tabela)
                DGV.ReadOnly = True
                DGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGV.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGV.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGV.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                Dim rowCount As Integer = DGV.Rows.Count
                LblContador.Text = ClsIdioma.Traducoes("Total") + " " + ClsIdioma.Traducoes("de") + " " + CStr(rowCount) + " " + ClsIdioma.Traducoes("Lojas")
                LblTexto.Select()
                Dim row As DataGridViewRow
                For j As Integer = 0 To DGV.Rows.Count - 1
                    With DGV
                        row = .Rows(j)
                        ' Row heights are set after binding because rows exist only once
                        ' DataSource is assigned.
                        row.Height = 30
                    End With
                Next
                DGV.ClearSelection()

                PBLista.Visible = False
                PBListaRed.Visible = True
                PBGrelha.Visible = True
                PBGrelhaRed.Visible = False
                PnlEmpresas.Visible = False
                LblCCodigo.Visible = True
                LBLCDescricao.Visible = True
                LblCLocalizacao.Visible = True
                PBDelete.Visible = True
                RectangleShape7.Visible = True
                PictureBox2.Visible = True
                TxtProcurar.Visible = True
                PBApagarPesquisa.Visible = True
                pnlPrincipal.Location = New Point(-100, 0)
                PictureBoxDireita.Visible = False
                PictureBoxEsquerda.Visible = False

                ' The array starts with one empty slot. If PnlGlobal has no controls, i stays 0
                ' and the removal loop is skipped.
                Dim NomeControls() As String = {""}
                Dim i As Integer = 0
                ' Names are collected before any removal because removing controls while
                ' enumerating PnlGlobal.Controls would change the collection mid-loop.
                For Each Ctrls As Object In FrmPrincipalV2.PnlGlobal.Controls
                    ReDim Preserve NomeControls(i)
                    NomeControls(i) = Ctrls.name
                    i += 1
                Next
                If i > 0 Then
                    Dim Lowerbound As Integer = LBound(NomeControls)
                    Dim Upperbound As Integer = UBound(NomeControls)
                    For i = Lowerbound To Upperbound
                        If FrmPrincipalV2.PnlGlobal.Controls.Find(NomeControls(i), True).Length > 0 Then
                            FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(NomeControls(i))
                        End If
                    Next
                End If

                ' Both branches build and show a new FrmLojasV2, the stores screen again, whether or not
                ' one is already open.
                If FormIsOpen(Application.OpenForms, GetType(FrmLojasV2)) Then
                    ' TopLevel must be False, or adding the form to a panel's Controls throws.
                    Dim ALs As New FrmLojasV2() With {
                        .TopLevel = False,
                        .AutoSize = True
                    }
                    ALs.Dock = DockStyle.Fill
                    FrmPrincipalV2.PnlGlobal.Controls.Add(ALs)
                    ALs.Show()
                Else
                    Dim ALs As New FrmLojasV2() With {
                        .TopLevel = False,
                        .AutoSize = True
                    }
                    ALs.Dock = DockStyle.Fill
                    FrmPrincipalV2.PnlGlobal.Controls.Add(ALs)
                    ALs.Show()
                End If

            Else
                ' On cancel, the selection is cleared on DGVLojas rather than on the DGV argument.
                LblTexto.Select()
                DGVLojas.ClearSelection()
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Highlights the store card named by Objeto_Lbl ("LblCodEmpresa" for card 1, then
    ''' "LblCodEmpresa2" to "LblCodEmpresa18") and loads the store whose code is Desc into the edit
    ''' fields, as FrmEmpresasV2.Click_Empresas does for companies. It always returns Nothing.
    ''' </summary>
    Public Function Click_Empresas(DGV As DataGridView, Objeto_Lbl As String, Desc As String) As String
        Dim Campos() As TextBox = {TxtCodigo, TxtNomeLoja, TxtAno, TxtLocalizacao, TxtArmazem, TxtIp, TxtResponsavel, TxtTelefone, TxtEmail}
        Try
            If DGV.RowCount > 0 Then
                Dim Marcas() As Microsoft.VisualBasic.PowerPacks.RectangleShape = {RSPnl1, RSPnl2, RSPnl3, RSPnl4, RSPnl5, RSPnl6,
                    RSPnl7, RSPnl8, RSPnl9, RSPnl10, RSPnl11, RSPnl12, RSPnl13, RSPnl14, RSPnl15, RSPnl16, RSPnl17, RSPnl18}
                Dim Apagar() As PictureBox = {PBDelEmp1, PBDelEmp2, PBDelEmp3, PBDelEmp4, PBDelEmp5, PBDelEmp6, PBDelEmp7, PBDelEmp8,
                    PBDelEmp9, PBDelEmp10, PBDelEmp11, PBDelEmp12, PBDelEmp13, PBDelEmp14, PBDelEmp15, PBDelEmp16, PBDelEmp17, PBDelEmp18}
                ' The labels of each card: name, code caption, code, location caption and location.
                ' Card 1's name label is LblNomeEmpresa, without a number.
                Dim Etiquetas()() As Label = {
                    New Label() {LblNomeEmpresa, LblCodEmp1, LblCodEmpresa1, LblLocEmp1, LblLocEmpresa1},
                    New Label() {LblNomeEmpresa2, LblCodEmp2, LblCodEmpresa2, LblLocEmp2, LblLocEmpresa2},
                    New Label() {LblNomeEmpresa3, LblCodEmp3, LblCodEmpresa3, LblLocEmp3, LblLocEmpresa3},
                    New Label() {LblNomeEmpresa4, LblCodEmp4, LblCodEmpresa4, LblLocEmp4, LblLocEmpresa4},
                    New Label() {LblNomeEmpresa5, LblCodEmp5, LblCodEmpresa5, LblLocEmp5, LblLocEmpresa5},
                    New Label() {LblNomeEmpresa6, LblCodEmp6, LblCodEmpresa6, LblLocEmp6, LblLocEmpresa6},
                    New Label() {LblNomeEmpresa7, LblCodEmp7, LblCodEmpresa7, LblLocEmp7, LblLocEmpresa7},
                    New Label() {LblNomeEmpresa8, LblCodEmp8, LblCodEmpresa8, LblLocEmp8, LblLocEmpresa8},
                    New Label() {LblNomeEmpresa9, LblCodEmp9, LblCodEmpresa9, LblLocEmp9, LblLocEmpresa9},
                    New Label() {LblNomeEmpresa10, LblCodEmp10, LblCodEmpresa10, LblLocEmp10, LblLocEmpresa10},
                    New Label() {LblNomeEmpresa11, LblCodEmp11, LblCodEmpresa11, LblLocEmp11, LblLocEmpresa11},
                    New Label() {LblNomeEmpresa12, LblCodEmp12, LblCodEmpresa12, LblLocEmp12, LblLocEmpresa12},
                    New Label() {LblNomeEmpresa13, LblCodEmp13, LblCodEmpresa13, LblLocEmp13, LblLocEmpresa13},
                    New Label() {LblNomeEmpresa14, LblCodEmp14, LblCodEmpresa14, LblLocEmp14, LblLocEmpresa14},
                    New Label() {LblNomeEmpresa15, LblCodEmp15, LblCodEmpresa15, LblLocEmp15, LblLocEmpresa15},
                    New Label() {LblNomeEmpresa16, LblCodEmp16, LblCodEmpresa16, LblLocEmp16, LblLocEmpresa16},
                    New Label() {LblNomeEmpresa17, LblCodEmp17, LblCodEmpresa17, LblLocEmp17, LblLocEmpresa17},
                    New Label() {LblNomeEmpresa18, LblCodEmp18, LblCodEmpresa18, LblLocEmp18, LblLocEmpresa18}}
                ' The chosen card gets its marker and white text on red; every other card goes back to
                ' black on white with its marker hidden.
                For i As Integer = 0 To 17
                    Dim Escolhido As Boolean = Objeto_Lbl = "LblCodEmpresa" & If(i = 0, "", CStr(i + 1))
                    Marcas(i).Visible = Escolhido
                    For Each Etiqueta As Label In Etiquetas(i)
                        If Escolhido Then ClsCores.CorTextos_Branco(Etiqueta) : ClsCores.CorFundo_Vermelho(Etiqueta) Else ClsCores.CorTextos_Preto(Etiqueta) : ClsCores.CorFundo_Branco(Etiqueta)
                    Next
                    If Escolhido Then ClsCores.CorFundo_Vermelho(Marcas(i)) : ClsCores.CorFundo_Vermelho(Apagar(i)) Else ClsCores.CorFundo_Branco(Apagar(i))
                Next

                ' The store is read for the current company; with no match the fields are left empty.
                Using Ligacao As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                    Ligacao.Open()
                    Dim Cmd As New SqlCommand("SELECT POSTO, NOMEPOSTO, ANOATUAL, LOCALIZACAO, ARMAZEM, IP, RESPONSAVEL, TELEFONE, EMAIL FROM IP WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND POSTO = @Posto", Ligacao)
                    Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                    Cmd.Parameters.AddWithValue("@Posto", If(Desc, ""))
                    Dim Leitor As SqlDataReader = Cmd.ExecuteReader
                    Dim Encontrou As Boolean = Leitor.Read()
                    For i As Integer = 0 To Campos.Length - 1
                        Campos(i).Text = If(Encontrou, Leitor(i).ToString, "")
                    Next
                End Using
            Else
                For Each Campo As TextBox In Campos
                    Campo.Text = ""
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
        Return Nothing
    End Function

End Class
