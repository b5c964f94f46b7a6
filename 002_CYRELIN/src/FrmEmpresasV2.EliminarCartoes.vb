Imports System.Data.SqlClient
Partial Public Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

    Private Sub PBDelEmp1_Click(sender As Object, e As EventArgs) Handles PBDelEmp1.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa", LblCodEmpresa1.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa1.Text, LblNomeEmpresa.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp2_Click(sender As Object, e As EventArgs) Handles PBDelEmp2.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa2", LblCodEmpresa2.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa2.Text, LblNomeEmpresa2.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp3_Click(sender As Object, e As EventArgs) Handles PBDelEmp3.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa3", LblCodEmpresa3.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa3.Text, LblNomeEmpresa3.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp4_Click(sender As Object, e As EventArgs) Handles PBDelEmp4.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa4", LblCodEmpresa4.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa4.Text, LblNomeEmpresa4.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp5_Click(sender As Object, e As EventArgs) Handles PBDelEmp5.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa5", LblCodEmpresa5.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa5.Text, LblNomeEmpresa5.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp6_Click(sender As Object, e As EventArgs) Handles PBDelEmp6.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa6", LblCodEmpresa6.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa6.Text, LblNomeEmpresa6.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp7_Click(sender As Object, e As EventArgs) Handles PBDelEmp7.Click
        ' Each icon first loads its own card's company, so ChkAtual holds that company's in-use flag.
        ' A CheckState converts to Boolean as True for both Checked and Indeterminate, so only
        ' Unchecked lets the delete go ahead.
        Click_Empresas(DGVEmpresas, "LblCodEmpresa7", LblCodEmpresa7.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa7.Text, LblNomeEmpresa7.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp8_Click(sender As Object, e As EventArgs) Handles PBDelEmp8.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa8", LblCodEmpresa8.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa8.Text, LblNomeEmpresa8.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp9_Click(sender As Object, e As EventArgs) Handles PBDelEmp9.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa9", LblCodEmpresa9.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa9.Text, LblNomeEmpresa9.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp10_Click(sender As Object, e As EventArgs) Handles PBDelEmp10.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa10", LblCodEmpresa10.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa10.Text, LblNomeEmpresa10.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp11_Click(sender As Object, e As EventArgs) Handles PBDelEmp11.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa11", LblCodEmpresa11.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa11.Text, LblNomeEmpresa11.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp12_Click(sender As Object, e As EventArgs) Handles PBDelEmp12.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa12", LblCodEmpresa12.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa12.Text, LblNomeEmpresa12.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp13_Click(sender As Object, e As EventArgs) Handles PBDelEmp13.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa13", LblCodEmpresa13.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa13.Text, LblNomeEmpresa13.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp14_Click(sender As Object, e As EventArgs) Handles PBDelEmp14.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa14", LblCodEmpresa14.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa14.Text, LblNomeEmpresa14.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp15_Click(sender As Object, e As EventArgs) Handles PBDelEmp15.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa15", LblCodEmpresa15.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa15.Text, LblNomeEmpresa15.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp16_Click(sender As Object, e As EventArgs) Handles PBDelEmp16.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa16", LblCodEmpresa16.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa16.Text, LblNomeEmpresa16.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp17_Click(sender As Object, e As EventArgs) Handles PBDelEmp17.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa17", LblCodEmpresa17.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa17.Text, LblNomeEmpresa17.Text, Me.ChkAtual.CheckState)
    End Sub
    Private Sub PBDelEmp18_Click(sender As Object, e As EventArgs) Handles PBDelEmp18.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa18", LblCodEmpresa18.Text)
        Delete_Empresas(DGVEmpresas, LblCodEmpresa18.Text, LblNomeEmpresa18.Text, Me.ChkAtual.CheckState)
    End Sub

#Region "Accoes Principais"
    ''' <summary>
    ''' Deletes one company by code and rebuilds this screen and the main window's selector. It
    ''' always returns Nothing, so callers get no result from it.
    ''' </summary>
    Public Function Delete_Empresas(ByVal DGV As DataGridView, ByVal cellCodigo As String, ByVal cellDesignacao As String, ByVal EmprAct As Boolean) As String

        Dim TableName As String = "EMPRESAS"
        Dim qString As String

        ' When the grid has no rows, nothing happens: no message, no delete, no refresh.
        If DGV.RowCount > 0 Then
            ' Deleting the company in use is refused before any database work is done.
            If EmprAct = True Then
                MsgBox(ClsIdioma.Traducoes("Não pode eliminar a empresa em uso"), MsgBoxStyle.Exclamation, ClsIdioma.Traducoes("INFORMAÇÃO"))
                Return Nothing
            Else
                ' The code and name are appended after translation, so they appear exactly as
                ' shown in the slot labels.
                If MsgBox(ClsIdioma.Traducoes("Deseja Eliminar a Empresa ") & "( " & cellCodigo & " - " & cellDesignacao & " ) ?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO")) = vbYes Then

                    Dim cn = New SqlConnection(ClsLigacaoSql.StrQueryLig)
                    ' The table name comes from a fixed constant. The company code goes in as a
                    ' parameter, never as SQL text.
                    Dim cm = New SqlCommand("DELETE FROM " & TableName & " WHERE CodEmpresa = @CodEmpresa", cn)
                    cm.Parameters.AddWithValue("@CodEmpresa", cellCodigo)
                    cn.Open()
                    cm.ExecuteNonQuery()
                    ' The delete's connection is closed before the reload opens its own.
                    cn.Close() : cn.Dispose()

                    qString = ClsLigacaoSql.StrQueryLig
                    ' The cast sorts codes numerically, so 2 comes before 10. A code that is not
                    ' an integer makes this query fail.
                    Dim query As String = "SELECT CODEMPRESA, NOMEEMPRESA FROM " & TableName & " WITH (NOLOCK) ORDER BY CAST(CODEMPRESA AS INT)"

                    Dim cn1 = New SqlConnection(qString)
                    Dim cm1 As SqlCommand
                    Dim da As SqlDataAdapter
                    Dim cmdBld As SqlCommandBuilder
                    Dim ds As DataSet
                    Dim DT1 As DataTable

                    cn1.Open()

                    cm1 = New SqlCommand(query, cn1)
                    da = New SqlDataAdapter(cm1)
                    cmdBld = New SqlCommandBuilder(da)

                    ds = New DataSet
                    da.Fill(ds, TableName)
                    DT1 = ds.Tables(TableName)

                    cn1.Close()
                    cn1.Dispose()

                    ' Binding to the new table replaces the previous source, so the deleted
                    ' company disappears from the grid.
                    DGV.DataSource = ds.Tables(TableName)
                    DGV.ReadOnly = True
                    DGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DGV.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGV.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    DGV.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                    Dim rowcount As Integer = DGV.Rows.Count
                    LblContador.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & rowcount & " " & ClsIdioma.Traducoes("Empresas")
                    LblTexto.Select()

                    ' Row height is set row by row after binding, so it has to be set again after
                    ' every reload.
                    For i As Integer = 0 To DGV.Rows.Count - 1 Step 1
                        Dim row As DataGridViewRow = DGV.Rows(i)
                        row.Height() = 30
                    Next

                    DGV.ClearSelection()

                    ' These steps put the screen back in list mode: the grid and search controls
                    ' show, and the card panel hides.
                    PBLista.Visible = False
                    PBListaRed.Visible = True
                    PBGrelha.Visible = True
                    PBGrelhaRed.Visible = False
                    PnlEmpresas.Visible = False

                    LblCCodigo.Visible = True
                    LBLCDescricao.Visible = True
                    PBDelete.Visible = True
                    RectangleShape7.Visible = True
                    PictureBox2.Visible = True
                    TxtProcurar.Visible = True
                    PBApagarPesquisa.Visible = True

                    pnlPrincipal.Location = New Point(-100, 0)
                    PictureBoxDireita.Visible = False
                    PictureBoxEsquerda.Visible = False

                    'LIMPA A LISTA DE EMPRESAS PARA ACTUALIZAR
                    FrmPrincipalV2.CmbEmpresas.Items.Clear()
                    ' The selector is cleared first so it can be refilled without duplicates.
                    Dim tb2 As String = "EMPRESAS"
                    Dim cn2 As SqlConnection = New SqlConnection()
                    cn2.ConnectionString = ClsLigacaoSql.StrQueryLig
                    cn2.Open()
                    ' This query has no numeric cast, so it may order companies differently from
                    ' the grid.
                    Dim query2 As String = "SELECT CODEMPRESA, NOMEEMPRESA FROM " & tb2 & " WITH(NOLOCK) ORDER BY CODEMPRESA ASC "
                    Dim cm2 As SqlCommand = New SqlCommand(query2, cn2)
                    Dim reader2 As SqlDataReader = cm2.ExecuteReader()
                    ' At most TotalEmpresas() names are added, read one per pass.
                    For i As Integer = 1 To TotalEmpresas()
                        If reader2.HasRows Then
                            reader2.Read()
                            FrmPrincipalV2.CmbEmpresas.Items.Add(reader2("NomeEmpresa"))
                        End If
                    Next i
                    cn2.Close()

                    'SE HOUVER EMPRESAS DEFINE A EMPRESA ACTUAL
                    If FrmPrincipalV2.CmbEmpresas.Items.Count > 0 Then
                        ' The current company is looked up only when the selector has items. If no
                        ' row has EMPRESAATUAL = 1, the selector text stays as it was.
                        Dim tb3 As String = "EMPRESAS"
                        Dim cn3 As SqlConnection = New SqlConnection()
                        cn3.ConnectionString = ClsLigacaoSql.StrQueryLig
                        cn3.Open()
                        Dim query3 As String = "SELECT TOP 1 * FROM " & tb3 & " WITH(NOLOCK) WHERE EMPRESAATUAL = 1"
                        Dim cm3 As SqlCommand = New SqlCommand(query3, cn3)
                        Dim reader3 As SqlDataReader = cm3.ExecuteReader()
                        If reader3.HasRows Then
                            reader3.Read()
                            ' Setting Text to a name that matches an item selects that item.
                            FrmPrincipalV2.CmbEmpresas.Text = reader3("NomeEmpresa")
                        End If
                        reader3.Close() : cn3.Close()
                    End If

                    'ESPAÇO LIMPO 
                    Dim myString() As String = {""}
                    ' Names are collected first and removed in a second pass. Removing controls
                    ' inside the For Each would change the collection while it is being
                    ' enumerated.
                    Dim uCtl As Integer = 0
                    For Each ctl In FrmPrincipalV2.PnlGlobal.Controls
                        ' The array grows by one slot per control. With an empty panel it stays
                        ' {""} and uCtl stays 0, so the removal pass is skipped.
                        ReDim Preserve myString(uCtl)
                        myString(uCtl) = ctl.name
                        uCtl += 1
                    Next

                    'BUSCA INFO ESPAÇO 
                    If uCtl > 0 Then
                        Dim minindex As Integer = LBound(myString)
                        Dim maxindex As Integer = UBound(myString)
                        For uCtl = minindex To maxindex
                            ' Find searches nested children too, but RemoveByKey removes only a
                            ' direct child of PnlGlobal with that name.
                            Dim matchingControls = FrmPrincipalV2.PnlGlobal.Controls.Find(myString(uCtl), True)
                            If matchingControls.Length > 0 Then
                                FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(myString(uCtl))
                            End If
                        Next
                    End If

                    If FormIsOpen(Application.OpenForms, GetType(FrmEmpresasV2)) Then
                        ' A Form can only be added to another control's collection when TopLevel
                        ' is False; otherwise Controls.Add throws ArgumentException. The new
                        ' instance fills PnlGlobal.
                        Dim oFrmX As New FrmEmpresasV2
                        With oFrmX
                            .TopLevel = False
                            .AutoSize = True
                            .Dock = DockStyle.Fill
                            FrmPrincipalV2.PnlGlobal.Controls.Add(oFrmX)
                            .Show()
                        End With
                    Else
                        Dim oFrmX As New FrmEmpresasV2
                        With oFrmX
                            .TopLevel = False
                            .AutoSize = True
                            .Dock = DockStyle.Fill
                            FrmPrincipalV2.PnlGlobal.Controls.Add(oFrmX)
                            .Show()
                        End With
                    End If

                Else
                    ' If the user answers No, focus moves to LblTexto and the grid selection is
                    ' cleared, so no row stays highlighted.
                    LblTexto.Select()
                    DGVEmpresas.ClearSelection()
                End If
            End If
        End If
        Return Nothing
    End Function
#End Region

End Class
