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
                Dim sqlDelete As SqlCommand = New SqlCommand("DELETE FROM " + tabela + " WHERE CodEmpresa = @CodEmpresa", ConnDelete)
                sqlDelete.Parameters.AddWithValue("@CodEmpresa", If(cellCodigo, ""))
                ' Each delete opens its own connection and there is no transaction. If the CAIXAIP
                ' delete below fails, the IP rows stay deleted.
                ConnDelete.Open()
                sqlDelete.ExecuteNonQuery()
                ConnDelete.Close()
                ConnDelete.Dispose()
                'apagar tabela CAIXAIP
                Dim ConnCaixaIpDelete As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim sqlCaixaIpDelete As SqlCommand = New SqlCommand("DELETE FROM CAIXAIP WHERE CodEmpresa = @CodEmpresa", ConnCaixaIpDelete)
                ' The till rows are keyed by NEmpresa(), not by cellCodigo. A Nothing key is sent
                ' as an empty string.
                sqlCaixaIpDelete.Parameters.AddWithValue("@CodEmpresa", If(NEmpresa(), ""))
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

                ' Both branches build and show a new FrmEmpresasV2, whether or not one is already
                ' open.
                If FormIsOpen(Application.OpenForms, GetType(FrmEmpresasV2)) Then
                    ' TopLevel must be False, or adding the form to a panel's Controls throws.
                    Dim ALs As New FrmEmpresasV2() With {
                        .TopLevel = False,
                        .AutoSize = True
                    }
                    ALs.Dock = DockStyle.Fill
                    FrmPrincipalV2.PnlGlobal.Controls.Add(ALs)
                    ALs.Show()
                Else
                    Dim ALs As New FrmEmpresasV2() With {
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

End Class
