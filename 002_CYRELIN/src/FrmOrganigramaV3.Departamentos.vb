' Manages the sections grid of the organigram form: deleting a CAIXAIP section row, tooltips and a
' hand cursor over the icon columns, opening the section editor or the server form, and loading
' the chosen section's servers into DGVServersDep. CellEnter stores the current row's description
' and ID in the form fields NDoDep and IDDep. The edit click and the add-server click then save
' those fields to My.Settings before swapping the hosted form. Each swap empties
' FrmPrincipalV2.PnlGlobal and adds a new non-top-level form docked to fill it. The hover handlers
' take the submenu panels off PnlGlobal, and CellFormatting turns the server type into an icon and
' a translated label.
Imports System.Data.SqlClient
Imports System.ComponentModel



Imports System.Net.Sockets
Imports System.Drawing.Imaging

Partial Public Class FrmOrganigramaV3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Asks for confirmation, then deletes the CAIXAIP row whose company, Cash_ID and Cash_Desc all
    ''' match the current grid row, and rebuilds the organigram inside PnlGlobal. An empty grid does
    ''' nothing. Answering No moves focus to LblNome and leaves the data as it is.
    ''' </summary>
    Public Function Delete_Departamento() As String
        Dim TabCaixas As String = "CAIXAIP"

        If DGVDepartamentos.RowCount > 0 Then
            ' DataBoundItem is indexed by column name through late binding, so the bound item must
            ' expose a default indexer taking a name, such as a DataRowView.
            Dim LojaDepCod2 = DGVDepartamentos.CurrentRow.DataBoundItem("Cash_ID").ToString
            Dim LojaDepDesc = DGVDepartamentos.CurrentRow.DataBoundItem("Cash_Desc").ToString

            Dim answer As MsgBoxResult =
                MsgBox(ClsIdioma.Traducoes("Deseja Eliminar a Secção ") & "( " & LojaDepCod2 & " - " & LojaDepDesc & " ) ?",
                       MsgBoxStyle.YesNo + MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
            If answer = MsgBoxResult.Yes Then

                Dim con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' Only the table name is concatenated. The three values travel as parameters, so a
                ' quote in a description cannot change the statement.
                Dim cmd As New SqlCommand("DELETE FROM " & TabCaixas & " " &
                                          "WHERE CODEMPRESA = @CodEmpresa AND CASH_ID = @CashId AND CASH_DESC = @CashDesc", con)
                ' The binary If passes "" when NEmpresa() returns Nothing, so the parameter still
                ' gets a value.
                cmd.Parameters.AddWithValue("@CodEmpresa", If(NEmpresa(), ""))
                cmd.Parameters.AddWithValue("@CashId", LojaDepCod2)
                cmd.Parameters.AddWithValue("@CashDesc", LojaDepDesc)
                con.Open()
                ' If no row matches, ExecuteNonQuery just reports zero rows, and the form is
                ' rebuilt as usual.
                cmd.ExecuteNonQuery()
                con.Close()
                con.Dispose()


                ' The names are copied out first because removing controls while enumerating
                ' PnlGlobal.Controls would change the collection under the loop. With three hosted
                ' controls, ReDim Preserve grows the array to indexes 0 to 2. With none, a stays 0
                ' and nothing is removed.
                Dim Relev() As String = {""}
                Dim a As Integer = 0


                For Each c In FrmPrincipalV2.PnlGlobal.Controls
                    ReDim Preserve Relev(a)
                    Relev(a) = c.name
                    a = a + 1
                Next c

                If a > 0 Then


                    For b = LBound(Relev) To UBound(Relev)

                        ' Find searches nested children too, but RemoveByKey removes only a direct
                        ' child with that name, so a name found deeper may remove nothing.
                        If FrmPrincipalV2.PnlGlobal.Controls.Find(Relev(b), True).Length > 0 Then
                            FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Relev(b))
                        End If
                    Next
                End If


                ' Both branches build the same new form, so the FormIsOpen result does not change
                ' what is shown.
                If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then

                    ' TopLevel must be False before a Form can be added to another control's
                    ' Controls collection, and Dock Fill sizes it to the panel.
                    Dim F2 As New FrmOrganigramaV3() With {
                        .TopLevel = False,
                        .AutoSize = True
                    }
                    F2.Dock = DockStyle.Fill
                    Dim oFrm = F2
                    FrmPrincipalV2.PnlGlobal.Controls.Add(oFrm)
                    oFrm.Show()
                Else
                    Dim F2 As New FrmOrganigramaV3() With {
                        .TopLevel = False,
                        .AutoSize = True
                    }
                    F2.Dock = DockStyle.Fill
                    Dim oFrm = F2
                    FrmPrincipalV2.PnlGlobal.Controls.Add(oFrm)
                    oFrm.Show()
                End If

            Else
                LblNome.Select()
                Exit Function
            End If

        End If

        ' Every path returns Nothing, including Exit Function, so callers get no status from this
        ' function.
        Return Nothing
    End Function

    Private Sub PBEliminar_Click(sender As Object, e As EventArgs) Handles PBEliminar.Click
        Delete_Lojas(LblCodigo2.Text, LblNLoja1.Text)
    End Sub


    ''' <summary>
    ''' Because this handler is also wired to CellContentClick, tooltips and the cursor are
    ''' refreshed on clicks as well as on hover.
    ''' </summary>
    Private Sub DGVDepartamentos_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles _
        DGVDepartamentos.CellMouseEnter, DGVDepartamentos.CellContentClick
        ' The icon columns (servers, edit, delete) are found by name: Column1, Column2 and Column3
        ' (in the designer's order indices 1, 3 and 5 are Cash_Desc, the hidden Cash_ID and the spacer Vazio1).
        ' CellClick reacts to Column2 and Column3.
        Dim Coluna As String = If(e.ColumnIndex >= 0, DGVDepartamentos.Columns(e.ColumnIndex).Name, "")
        If Coluna = "Column1" Or Coluna = "Column2" Or Coluna = "Column3" Then
            Cursor = Cursors.Hand

            ' The error trap is set after the cursor change. An error while reaching the cell
            ' therefore leaves the hand cursor unless the error number is 5.
            On Error GoTo ErrMsg
            Dim NewCell As DataGridViewCell
            ' Hovering the column header gives e.RowIndex = -1. Rows(-1) then raises an error,
            ' which control passes to ErrMsg.
            NewCell = CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex)

            Select Case Coluna
                Case "Column1"
                    NewCell.ToolTipText = ClsIdioma.Traducoes("Servidores")
                Case "Column2"
                    NewCell.ToolTipText = ClsIdioma.Traducoes("Editar")
                Case "Column3"
                    NewCell.ToolTipText = ClsIdioma.Traducoes("Eliminar")
                Case Else
                    Cursor = Cursors.Default
            End Select


        Else
            Cursor = Cursors.Default

        End If
        ' Without this exit, the normal path would fall through into the ErrMsg block.
        Exit Sub
ErrMsg:
        If Err.Number = 5 Then
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub DGVDepartamentos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVDepartamentos.CellClick
        ' Column2 is the edit icon. NDoDep was filled by CellEnter when the clicked cell became
        ' current, so the saved DepLoja names the clicked section.
        If e.ColumnIndex >= 0 AndAlso DGVDepartamentos.Columns(e.ColumnIndex).Name = "Column2" Then
            EditDep = True
            My.Settings.DepLoja = NDoDep
            My.Settings.Save()


            Dim Relev() As String = {""}
            Dim a As Integer = 0


            For Each c In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve Relev(a)
                Relev(a) = c.name
                a = a + 1
            Next c

            If a > 0 Then


                For b = LBound(Relev) To UBound(Relev)

                    If FrmPrincipalV2.PnlGlobal.Controls.Find(Relev(b), True).Length > 0 Then
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Relev(b))
                    End If
                Next
            End If

            If FormIsOpen(Application.OpenForms, GetType(FrmDepartamentosV2)) Then
                ' Unlike the other swaps in this file, the section form also gets ControloInterno
                ' = True.
                Dim F2 As New FrmDepartamentosV2() With {
                        .TopLevel = False,
                        .AutoSize = True,
                        .ControloInterno = True
                    }
                F2.Dock = DockStyle.Fill
                Dim oFrm = F2
                FrmPrincipalV2.PnlGlobal.Controls.Add(oFrm)
                oFrm.Show()
            Else
                Dim F2 As New FrmDepartamentosV2() With {
                        .TopLevel = False,
                        .AutoSize = True,
                        .ControloInterno = True
                    }
                F2.Dock = DockStyle.Fill
                Dim oFrm = F2
                FrmPrincipalV2.PnlGlobal.Controls.Add(oFrm)
                oFrm.Show()
            End If


            ' Resets the main window's company and home buttons to their gray, unselected look
            ' after the content changes.
            FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16

            ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
            ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
            ClsCores.CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
            ClsCores.CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)

            FrmPrincipalV2.PBHome.Image = My.Resources.home_dark

            ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBHome)
        End If

        ' This is a separate If rather than ElseIf. The column names differ, so a click still
        ' triggers at most one action.
        If e.ColumnIndex >= 0 AndAlso DGVDepartamentos.Columns(e.ColumnIndex).Name = "Column3" Then
            Delete_Departamento()
        End If
    End Sub

    Private Sub DGVDepartamentos_CellEnter(sender As Object, e As DataGridViewCellEventArgs) _
        Handles DGVDepartamentos.CellEnter
        ' If a cell value cannot be converted to String, for example DBNull, Resume Next skips the
        ' assignment and the variable stays Nothing. That Nothing is then stored in NDoDep or
        ' IDDep.
        On Error Resume Next
        ' The section's description and ID (SERVIDORES.ID holds the section's CASH_ID).
        Dim Dados As String = DGVDepartamentos.Rows(e.RowIndex).Cells("Cash_Desc").Value
        Dim IdSeccao As String = DGVDepartamentos.Rows(e.RowIndex).Cells("Cash_ID").Value


        NDoDep = Dados

        IDDep = IdSeccao

    End Sub

    ''' <summary>
    ''' Same action as PBEliminar, for the alternate delete icon.
    ''' </summary>
    Private Sub PBEliminarBranco_Click(sender As Object, e As EventArgs) Handles PBEliminarBranco.Click
        Delete_Lojas(LblCodigo2.Text, LblNLoja1.Text)
    End Sub

    ''' <summary>
    ''' Forwards to the PBEditar handler with PBEditar as sender and no event arguments.
    ''' </summary>
    Private Sub PBEditarBranco_Click(sender As Object, e As EventArgs) Handles PBEditarBranco.Click
        PBEditar_Click(PBEditar, Nothing)
    End Sub

    ''' <summary>
    ''' ControlCollection.Remove ignores a control that is not in the collection, so these calls can
    ''' repeat on every hover without error.
    ''' </summary>
    Private Sub PnlLoja_MouseHover(sender As Object, e As EventArgs) Handles PnlLoja.MouseHover, PnlSuperior.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    Private Sub FrmOrganigramaV3_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    Private Sub LblNLoja_MouseHover(sender As Object, e As EventArgs) Handles LblNLoja.MouseHover

        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub

    ''' <summary>
    ''' One handler covers all the info labels and the picture, so hovering any of them closes the
    ''' submenu panels.
    ''' </summary>
    Private Sub LblNomeSuperior_MouseHover(sender As Object, e As EventArgs) Handles _
        LblNomeSuperior.MouseHover, LblNLoja1.MouseHover, LblNome.MouseHover, PBLoja.MouseHover,
        Lbldepartamentos.MouseHover, LblLojas2.MouseHover, LblDesignacaoLojas.MouseHover, LblLocalizacao1.MouseHover,
        LblCodigo1.MouseHover, LblIPLoja1.MouseHover, LblLocalizacao2.MouseHover, LblCodigo2.MouseHover,
        LblIpLoja2.MouseHover, LblAno1.MouseHover, LblAno2.MouseHover, LblNomeResponsavel.MouseHover,
        LblResponsavel.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub

    ''' <summary>
    ''' CellMouseMove fires continuously while the pointer moves, so these removals run many times
    ''' per hover over the grid.
    ''' </summary>
    Private Sub DGVDepartamentos_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVDepartamentos.CellMouseMove

        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)

    End Sub
    Private Sub DGVDepartamentos_MouseClick(sender As Object, e As MouseEventArgs) Handles DGVDepartamentos.MouseClick
        ' CodEmpresa takes the chosen section's ID (SERVIDORES.ID holds the section's CASH_ID). With
        ' no row chosen, or a value that cannot become a String, execution jumps to ERRO and the
        ' server grid keeps its previous contents.
        On Error GoTo ERRO
        Dim CodEmpresa As String
        CodEmpresa = DGVDepartamentos.CurrentRow.Cells("Cash_ID").Value

        Dim cmd As SqlCommand
        Dim adp As SqlDataAdapter
        Dim builder As SqlCommandBuilder
        Dim ds As DataSet
        Dim dt As DataTable

        Dim Tab As String = "SERVIDORES"

        ' A blank ID leaves the server grid and labels exactly as they were.
        If CodEmpresa.Trim = "" Then
            Exit Sub
        Else


            ' From here on, any error shows the no-servers state rather than exiting silently.
            On Error GoTo ERRO1
            ' The servers are the current company's (another company's sections may have the same
            ' ID). The join relates CaixaIP only by company, so each CaixaIP row of that company
            ' repeats the server row. DISTINCT collapses those repeats, and a company with no
            ' CaixaIP row yields nothing. NOLOCK reads without shared locks, so uncommitted rows
            ' can appear.
            Dim StrSqlQuary As String =
                    "SELECT DISTINCT Servidores.TipoServidor AS TipoServidor, Servidores.Nome AS Nome, Servidores.IP AS IP, Servidores.Porta AS Porta, '' AS T, '' as Vazio" &
                    " FROM " & Tab & " WITH (NOLOCK) INNER JOIN CaixaIP ON Servidores.ID = @ID" &
                    " AND Servidores.CodEmpresa = CaixaIP.CodEmpresa AND Servidores.CodEmpresa = @CodEmpresa "


            ' The connection is opened before Fill, so Fill leaves it open and it is closed
            ' explicitly after the table is read.
            Dim con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            con.Open()

            cmd = New SqlCommand(StrSqlQuary, con)
            cmd.Parameters.AddWithValue("@ID", CodEmpresa)
            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            adp = New SqlDataAdapter(cmd)
            builder = New SqlCommandBuilder(adp)
            ds = New DataSet()
            ' The result goes into a DataTable named after Tab, and that same name is used to bind
            ' it to the grid.
            adp.Fill(ds, Tab)
            dt = ds.Tables(Tab)
            con.Close()
            con.Dispose()
            'datagridview
            DGVServersDep.DataSource = ds.Tables(Tab)
            DGVServersDep.ReadOnly = True
            DGVServersDep.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVServersDep.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVServersDep.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVServersDep.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None


            If DGVServersDep.RowCount > 0 Then
                DGVServersDep.ColumnHeadersVisible = False
                DGVServersDep.Visible = True
                LblSemServidores.Visible = False
                PBServers.Visible = True
                LblServers.Visible = True
                LblTipoServidor.Visible = True
                LblNomeServer.Visible = True
                LblIP.Visible = True
                LblPorta.Visible = True
                LblTerminaisN.Visible = True

                ' IP and port text are joined with no separator to form the key passed to
                ' TotTerminais.
                Dim IpNSPorta As String = DGVServersDep.Rows(DGVServersDep.CurrentRow.Index).Cells("IP").Value.ToString & DGVServersDep.Rows(DGVServersDep.CurrentRow.Index).Cells("Porta").Value.ToString
                Dim TipoServidor As String = DGVServersDep.Rows(DGVServersDep.CurrentRow.Index).Cells("TipoServidor").Value.ToString
                ' The type text is compared with a Boolean, so it is converted to Boolean first.
                ' "True" becomes "1", "False" becomes "0", and text that cannot convert raises an
                ' error that jumps to ERRO1. CInt then turns "0" or "1" into the type argument.
                If TipoServidor = False Then
                    TipoServidor = 0
                Else
                    TipoServidor = 1
                End If

                ' With one row, its own type is used. With two, row 0 is counted as type 0 and row
                ' 1 as type 1, each at its own IP and port. With three or more rows, the terminal
                ' cells stay empty.
                Select Case DGVServersDep.RowCount
                    Case 1
                        DGVServersDep.Rows(0).Cells(9).Value = TotTerminais(IpNSPorta, CInt(TipoServidor))
                    Case 2
                        DGVServersDep.Rows(0).Cells(9).Value = TotTerminais(DGVServersDep.Rows(0).Cells("IP").Value.ToString & DGVServersDep.Rows(0).Cells("Porta").Value.ToString, 0)
                        DGVServersDep.Rows(1).Cells(9).Value = TotTerminais(DGVServersDep.Rows(1).Cells("IP").Value.ToString & DGVServersDep.Rows(1).Cells("Porta").Value.ToString, 1)
                End Select
            Else
                DGVServersDep.Visible = False
                LblSemServidores.Visible = True
                PBServers.Visible = True
                LblServers.Visible = True
                LblTipoServidor.Visible = False
                LblNomeServer.Visible = False
                LblIP.Visible = False
                LblPorta.Visible = False
                LblTerminaisN.Visible = False
            End If


        End If
        Exit Sub


' Reached on any error from the query onward, including an error raised inside the TotTerminais
' calls. The servers caption stays visible, and only the grid and its column labels are hidden.
ERRO1:
        '************************DATAGRID SEM SERVIDORES
        DGVServersDep.Visible = False
        LblSemServidores.Visible = True
        PBServers.Visible = True
        LblServers.Visible = True
        LblTipoServidor.Visible = False
        LblNomeServer.Visible = False
        LblIP.Visible = False
        LblPorta.Visible = False
        LblTerminaisN.Visible = False
        Exit Sub
' Errors before the query, such as no current row, leave the server panel untouched.
ERRO:
        Exit Sub
    End Sub

    ''' <summary>
    ''' The selected and unselected branches are identical, so selection has no effect on the
    ''' output. Both branches write the form fields TipoPOS and TipoBal.
    ''' </summary>
    Private Sub DGVServersDep_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVServersDep.CellFormatting
        If DGVServersDep.Rows(e.RowIndex).Selected Then
            ' Replacing e.Value with an image also records the row's type in TipoPOS/TipoBal,
            ' which the TipoServidor2 cell reads.
            If DGVServersDep.Columns(e.ColumnIndex).Name = "TipoServidor" Then
                If Not (e.Value Is Nothing) Then
                    If CInt(e.Value) = True Then
                        e.Value = My.Resources.pos_fundo
                        TipoPOS = "POS"
                        TipoBal = ""
                    Else
                        e.Value = My.Resources.balanca_fundo
                        TipoBal = "Balança"
                        TipoPOS = ""
                    End If
                End If
            End If
            ' This cell has no type of its own. It shows whichever type the last formatted
            ' TipoServidor cell recorded, so it is right only when that column is formatted before
            ' this one in the same row.
            If DGVServersDep.Columns(e.ColumnIndex).Name = "TipoServidor2" Then
                If TipoBal = "Balança" Then
                    e.Value = ClsIdioma.Traducoes("Balança")
                ElseIf TipoPOS = "POS" Then
                    e.Value = ClsIdioma.Traducoes("POS")
                End If
            End If

        Else
            If DGVServersDep.Columns(e.ColumnIndex).Name = "TipoServidor" Then
                If Not (e.Value Is Nothing) Then
                    If CInt(e.Value) = True Then
                        e.Value = My.Resources.pos_fundo
                        TipoPOS = "POS"
                        TipoBal = ""
                    Else
                        e.Value = My.Resources.balanca_fundo
                        TipoBal = "Balança"
                        TipoPOS = ""
                    End If
                End If
            End If
            If DGVServersDep.Columns(e.ColumnIndex).Name = "TipoServidor2" Then
                If TipoBal = "Balança" Then
                    e.Value = ClsIdioma.Traducoes("Balança")
                ElseIf TipoPOS = "POS" Then
                    e.Value = ClsIdioma.Traducoes("POS")
                End If
            End If
        End If

        ' Runs for every cell formatted, so painting a grid of r rows and c columns sets row
        ' heights r×c times.
        For Total As Integer = 0 To DGVServersDep.Rows.Count - 1
            Dim linha As DataGridViewRow = Me.DGVServersDep.Rows(Total)
            linha.Height = 40

        Next

    End Sub

    Private Sub DGVDepartamentos_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVDepartamentos.KeyDown
        ' Marking these keys handled stops the grid's own handling, so the current row cannot move
        ' by keyboard or react to Delete. Selection then changes only by mouse, which is what
        ' reloads the server grid.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    Private Sub PBSeccoes_Click(sender As Object, e As EventArgs) Handles PBSeccoes.Click
        ' Forwards to the PBDepartamentos handler with that control as sender.
        PBDepartamentos_Click(PBDepartamentos, Nothing)
    End Sub

    Private Sub PBServidoresAdd_Click(sender As Object, e As EventArgs) Handles PBServidoresAdd.Click
        ' Opens the server form only when the company has at least one CAIXAIP section. Otherwise
        ' it shows a message and nothing else changes.
        If QtdCaixaIP_Total(NEmpresa()) > 0 Then

            ' The ID and description come from the last CellEnter. If no row was entered, they
            ' keep whatever values those fields held before.
            My.Settings.IDDepLoja = IDDep
            My.Settings.DepLoja = NDoDep
            My.Settings.Save()


            Dim Relev() As String = {""}
            Dim a As Integer = 0


            For Each c In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve Relev(a)
                Relev(a) = c.name
                a = a + 1
            Next c

            If a > 0 Then


                For b = LBound(Relev) To UBound(Relev)

                    If FrmPrincipalV2.PnlGlobal.Controls.Find(Relev(b), True).Length > 0 Then
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Relev(b))
                    End If
                Next
            End If

            ' As in the other swaps, both branches build the same FrmServidores3, so the
            ' FormIsOpen check does not change the result.
            If FormIsOpen(Application.OpenForms, GetType(FrmServidores3)) Then
                Dim F2 As New FrmServidores3() With {
                        .TopLevel = False,
                        .AutoSize = True
                    }
                F2.Dock = DockStyle.Fill
                Dim oFrm = F2
                FrmPrincipalV2.PnlGlobal.Controls.Add(oFrm)
                oFrm.Show()
            Else
                Dim F2 As New FrmServidores3() With {
                        .TopLevel = False,
                        .AutoSize = True
                    }
                F2.Dock = DockStyle.Fill
                Dim oFrm = F2
                FrmPrincipalV2.PnlGlobal.Controls.Add(oFrm)
                oFrm.Show()
            End If

            FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16

            ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
            ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
            ClsCores.CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
            ClsCores.CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)

            FrmPrincipalV2.PBHome.Image = My.Resources.home_dark

            ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBHome)
        Else
            MsgBox(ClsIdioma.Traducoes("Não existem Secções") & "!", MsgBoxStyle.Information,
                   ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If

    End Sub

    Private Sub DGVServersDep_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVServersDep.KeyDown
        ' Same key suppression as the sections grid, so the servers grid's current row also stays
        ' where the mouse put it.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

End Class
