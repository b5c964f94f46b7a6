Imports System.Data.SqlClient
Partial Public Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the company code labels and always returns Nothing; callers get no value from it.
    ''' </summary>
    Public Function CleanEmpresas() As String

        LblCodEmpresa1.Text = ""
        LblCodEmpresa2.Text = ""
        LblCodEmpresa3.Text = ""
        LblCodEmpresa4.Text = ""
        LblCodEmpresa5.Text = ""
        LblCodEmpresa6.Text = ""
        LblCodEmpresa7.Text = ""
        LblCodEmpresa8.Text = ""
        LblCodEmpresa9.Text = ""
        LblCodEmpresa10.Text = ""
        LblCodEmpresa11.Text = ""
        LblCodEmpresa12.Text = ""
        LblCodEmpresa13.Text = ""
        LblCodEmpresa14.Text = ""
        LblCodEmpresa15.Text = ""
        LblCodEmpresa16.Text = ""
        LblCodEmpresa17.Text = ""
        LblCodEmpresa18.Text = ""

        ' This block repeats the clearing of code labels 1 to 17.
        LblCodEmpresa1.Text = ""
        LblCodEmpresa2.Text = ""
        LblCodEmpresa3.Text = ""
        LblCodEmpresa4.Text = ""
        LblCodEmpresa5.Text = ""
        LblCodEmpresa6.Text = ""
        LblCodEmpresa7.Text = ""
        LblCodEmpresa8.Text = ""
        LblCodEmpresa9.Text = ""
        LblCodEmpresa10.Text = ""
        LblCodEmpresa11.Text = ""
        LblCodEmpresa12.Text = ""
        LblCodEmpresa13.Text = ""
        LblCodEmpresa14.Text = ""
        LblCodEmpresa15.Text = ""
        LblCodEmpresa16.Text = ""
        LblCodEmpresa17.Text = ""

        ' Of the name labels, only the 18th is cleared here.
        LblNomeEmpresa18.Text = ""

        Return Nothing

    End Function

    ''' <summary>
    ''' Only column 0 gets the hand cursor, marking it as the clickable column.
    ''' </summary>
    Private Sub DGVEmpresas_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVEmpresas.CellMouseEnter
        If e.ColumnIndex = 0 Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Any click in a grid cell restores the placeholder when the search box is empty.
    ''' </summary>
    Private Sub DGVEmpresas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEmpresas.CellContentClick

        If TxtProcurar.Text.Length = 0 Then
            ' The placeholder is passed through Traducoes, so it follows the interface language.
            TxtProcurar.Text = Traducoes("Pesquisar")
        End If

    End Sub

    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click

        ' Deletion is refused only when exactly one company remains, so the last company cannot be
        ' removed from this button.
        If TotalEmpresas() = 1 Then
            Exit Sub
        End If

        ' The delete confirmation opens modally; this handler resumes only after it closes.
        FrmEliminarTEmpresas.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cancelling only hides the confirmation panel; nothing is deleted.
    ''' </summary>
    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        PnlMsg.Visible = False
    End Sub

    ''' <summary>
    ''' Closing the panel behaves the same as Cancel.
    ''' </summary>
    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        PnlMsg.Visible = False
    End Sub

    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click

        'CLICK AO BOTÃO SIm

        Dim conn As SqlClient.SqlConnection = New SqlConnection(StrQueryLig)
        Dim str As String
        conn.Open()
        ' WITH(NOLOCK) reads uncommitted data, so this existence check can see a row another
        ' session has not committed yet, or miss one being inserted.
        str = "SELECT CODEMPRESA, NOMEEMPRESA FROM EMPRESAS WITH(NOLOCK) " _
        & "WHERE CODEMPRESA = @CodEmpresa"
        Dim dcmd As SqlCommand = New SqlCommand(str, conn)
        dcmd.Parameters.AddWithValue("@CodEmpresa", TxtCodigo.Text)
        Dim dourdr As SqlDataReader = dcmd.ExecuteReader

        ' The existence check comes before the in-use check, so an unknown code shows the "no
        ' records" message even when ChkAtual is ticked.
        If dourdr.HasRows = True Then
            ' ChkAtual marks the screen's company as the one in use; that company is never deleted
            ' and the panel closes before the message.
            If ChkAtual.Checked = True Then
                PnlMsg.Visible = False
                MsgBox(Traducoes("Não pode eliminar a empresa em uso"), MsgBoxStyle.Exclamation, Traducoes("INFORMAÇÃO"))
                conn.Close()
                Exit Sub
            End If

            ' Closing this connection also ends its open reader; the delete then runs on a
            ' connection of its own.
            conn.Close()

            'INICIO DO DELETE

            Dim DeleteEmp As String = "EMPRESAS"
            Dim accessEmp As New SqlConnection(StrQueryLig)
            ' DeleteEmp is the constant "EMPRESAS", so the concatenation only ever builds this one
            ' table name; the code itself goes in as a parameter.
            Dim SqlDeleteEmp As New SqlCommand("DELETE FROM " & DeleteEmp & " WHERE CODEMPRESA = @CodEmpresa", accessEmp)
            SqlDeleteEmp.Parameters.AddWithValue("@CodEmpresa", TxtCodigo.Text)

            accessEmp.Open()
            SqlDeleteEmp.ExecuteNonQuery()

            'FIM DO DELETE
            accessEmp.Close()
            Dim strC As String = StrQueryLig
            ' CAST(... AS INT) sorts the grid numerically: codes "2" and "10" list as 2, 10 rather
            ' than "10", "2". Every code must convert to an integer or the query fails.
            Dim sqlStr As String = "SELECT CODEMPRESA, NOMEEMPRESA FROM " & DeleteEmp & " WITH (NOLOCK) ORDER BY CAST(CODEMPRESA AS INT)"
            Dim sqlCon As New SqlConnection(strC)
            sqlCon.Open()

            Dim cmd As SqlCommand = New SqlCommand(sqlStr, sqlCon)
            Dim da As New SqlDataAdapter(cmd)
            Dim cb As New SqlCommandBuilder(da)
            Dim ds As New DataSet
            da.Fill(ds, DeleteEmp)
            Dim dt As DataTable = ds.Tables(DeleteEmp)
            sqlCon.Close()
            sqlCon.Dispose()
            DGVEmpresas.DataSource = ds.Tables(DeleteEmp)
            DGVEmpresas.ReadOnly = True

            DGVEmpresas.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            DGVEmpresas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVEmpresas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVEmpresas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            ' The label shows the grid's row count after the reload, e.g. "Total de 5 Empresas".
            Dim Row As Integer = DGVEmpresas.Rows.Count
            LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & Row & " " & Traducoes("Empresas")

            If DGVEmpresas.RowCount > 0 Then

                ' NCD, TamCodArtigo and TamCodFamilia are read by name from the current row; the
                ' grid must hold columns with those names.
                TxtCodigo.Text = DGVEmpresas.CurrentRow.Cells("CodEmpresa").Value
                TxtDescricao.Text = DGVEmpresas.CurrentRow.Cells("NomeEmpresa").Value
                TxtCDecimais.Text = DGVEmpresas.CurrentRow.Cells("NCD").Value
                CmbArtigos.Text = DGVEmpresas.CurrentRow.Cells("TamCodArtigo").Value
                CmbFamilias.Text = DGVEmpresas.CurrentRow.Cells("TamCodFamilia").Value

            Else
                TxtCodigo.Text = ""
                TxtDescricao.Text = ""
                TxtCDecimais.Text = ""
                CmbArtigos.Text = ""
                CmbFamilias.Text = ""
            End If

            DGVEmpresas.AllowUserToResizeRows = False
            For i As Integer = 0 To DGVEmpresas.Rows.Count - 1
                Dim row2 As DataGridViewRow = DGVEmpresas.Rows(i)
                row2.Height = 30
            Next

            ' Rows are 30 px high, so 17 rows already need 510 px. Past 16 rows the grid's own
            ' scroll bars are turned off and a 3 px custom bar is docked inside it.
            If DGVEmpresas.Rows.Count > 16 Then
                VScrollBar1.Width = 3
                VScrollBar1.Dock = DockStyle.Right
                VScrollBar1.Height = DGVEmpresas.Height
                DGVEmpresas.ScrollBars = ScrollBars.None
                DGVEmpresas.Controls.Add(VScrollBar1)
            Else
                VScrollBar1.Visible = False
            End If

            'INICIO DA VERIFICAÇÃO DA TOTAL DE EMPRESAS
            FrmPrincipalV2.CmbEmpresas.Items.Clear()

            Dim QUERY As String = "EMPRESAS"
            Dim conntt As New SqlConnection
            conntt.ConnectionString = StrQueryLig
            conntt.Open()
            Dim COMMAND As String

            ' This query has no CAST, so the picker follows the stored order of CODEMPRESA, which
            ' can differ from the numeric order in the grid.
            COMMAND = "SELECT CODEMPRESA, NOMEEMPRESA FROM " & QUERY & " WITH(NOLOCK) ORDER BY CODEMPRESA ASC "
            Dim SQLCOMMND As New SqlCommand(COMMAND, conntt)

            Dim READERTT As SqlDataReader = SQLCOMMND.ExecuteReader

            ' Adds one name per company counted by TotalEmpresas(); that count and this query must
            ' cover the same rows, since one row is read per pass.
            For i As Integer = 1 To TotalEmpresas()
                If READERTT.HasRows = True Then
                    READERTT.Read()
                    FrmPrincipalV2.CmbEmpresas.Items.Add(READERTT("NomeEmpresa"))
                End If
            Next

            conntt.Close()

            'FIM DA VERIFICAÇÃO DA TOTAL DE EMPRESAS

            'INICIO COLOCAR X DEFAULT ATUAL

            If FrmPrincipalV2.CmbEmpresas.Items.Count > 0 Then
                Dim QUERYA As String = "EMPRESAS"
                Dim conntta As New SqlConnection
                conntta.ConnectionString = StrQueryLig
                conntta.Open()
                Dim COMMANDA As String

                ' TOP 1 picks a single row if more than one company has EMPRESAATUAL = 1; with
                ' none flagged, the picker's text is left unchanged.
                COMMANDA = "SELECT TOP 1 * FROM " & QUERYA & " WITH(NOLOCK) WHERE EMPRESAATUAL = 1"
                Dim SQLCOMMNDA As New SqlCommand(COMMANDA, conntta)

                Dim READERTTA As SqlDataReader = SQLCOMMNDA.ExecuteReader

                If READERTTA.HasRows = True Then
                    READERTTA.Read()
                    FrmPrincipalV2.CmbEmpresas.Text = READERTTA("NomeEmpresa")
                End If

                conntta.Close()
            End If

            'FIM COLOCAR X DEFAULT ATUAL

            Dim array() As String = {""}

            Dim i2 As Integer = 0

            ' Names are copied out first because removing controls while enumerating
            ' PnlGlobal.Controls would change the collection being walked.
            For Each c As Object In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve array(i2)
                array(i2) = c.name
                i2 += 1
            Next

            ' With no controls in PnlGlobal, i2 stays 0 and nothing is removed.
            If i2 > 0 Then
                For i2 = LBound(array) To UBound(array)
                    ' Find with True also searches nested controls; RemoveByKey only takes the
                    ' control off PnlGlobal itself.
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(array(i2), True).Length > 0 Then
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(array(i2))
                    End If
                Next
            End If

            ' Either way, a new instance of this screen is embedded in PnlGlobal, so the main
            ' window shows a freshly loaded copy after the delete.
            If FormIsOpen(Application.OpenForms, GetType(FrmEmpresasV2)) = True Then
                ' TopLevel must be False before a Form can be added as a child control of a panel.
                Dim FRMARTIGOSN As New FrmEmpresasV2 With {.TopLevel = False, .AutoSize = True}
                FRMARTIGOSN.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FRMARTIGOSN)
                FRMARTIGOSN.Show()
            Else
                Dim FRMARTIGOSN As New FrmEmpresasV2 With {.TopLevel = False, .AutoSize = True}
                FRMARTIGOSN.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FRMARTIGOSN)
                FRMARTIGOSN.Show()
            End If

        Else

            'NÃO EXISTEM EMPRESAS PARA ELIMINAR
            LblEmpresasEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblEmpresasEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            PnlMsg.Visible = False
            DGVEmpresas.AllowUserToResizeRows = False
            For i As Integer = 0 To DGVEmpresas.Rows.Count - 1
                Dim row As DataGridViewRow = DGVEmpresas.Rows(i)
                row.Height = 30
            Next

            If DGVEmpresas.Rows.Count > 16 Then
                VScrollBar1.Width = 3
                VScrollBar1.Dock = DockStyle.Right
                VScrollBar1.Height = DGVEmpresas.Height
                DGVEmpresas.ScrollBars = ScrollBars.None
                DGVEmpresas.Controls.Add(VScrollBar1)
            Else
                VScrollBar1.Visible = False
            End If

            LblEmpresasEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblEmpresasEsq)
            CorTextos_CinzaEscuro(LblIndicacao)

            ' The message is shown after the panel is hidden and the grid restyled, so the screen
            ' is already reset when it appears.
            MsgBox(Traducoes("Não existem registos para eliminar!"), MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))


        End If

        ' Runs after either branch, so an empty grid always leaves the code, description and
        ' decimals fields blank.
        If DGVEmpresas.RowCount = 0 Then
            TxtCodigo.Text = ""
            TxtDescricao.Text = ""
            TxtCDecimais.Text = ""
        End If

        PnlMsg.Visible = False
        ' Puts the search box back to its placeholder text, whatever the outcome.
        TxtProcurar.Text = Traducoes("Pesquisar")

    End Sub

    ''' <summary>
    ''' On hover the picture box is hidden and the red-bordered shape shown in its place; the
    ''' matching MouseLeave handler swaps them back.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBCancelar.MouseHover
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub PBReceberVer_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBReceber.MouseHover
        CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub PBEnviar_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBEnviar.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    ''' <summary>
    ''' The label and the picture box share the same hover effect, so both parts of the button react
    ''' alike.
    ''' </summary>
    Private Sub LblCancelar_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblCancelar.MouseHover
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblReceber_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblReceber.MouseHover
        CorBorder_Vermelho(RSReceberVer)
        RSReceberVer.Visible = True
        PBReceber.Visible = False
    End Sub

    Private Sub LblEnviar_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblEnviar.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub

    ''' <summary>
    ''' Restores the normal picture box hidden on hover.
    ''' </summary>
    Private Sub PBCancelar_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True

    End Sub

    Private Sub PBReceber_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBReceber.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub PBEnviar_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub LblCancelar_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblReceber_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblReceber.MouseLeave
        RSReceberVer.Visible = False
        PBReceber.Visible = True
    End Sub

    Private Sub LblEnviar_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblEnviar.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub

    Private Sub LblCodEmpresa1_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa1.Click
        ' Slot 1 passes "LblCodEmpresa" without a number, unlike the other slots.
        Click_Empresas(DGVEmpresas, "LblCodEmpresa", LblCodEmpresa1.Text)
    End Sub

    ''' <summary>
    ''' Code, short-code and name labels of a slot all pass the code label's text, so a click
    ''' anywhere on the row selects by code.
    ''' </summary>
    Private Sub LblCodEmp1_Click(sender As Object, e As EventArgs) Handles LblCodEmp1.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa", LblCodEmpresa1.Text)
    End Sub

    Private Sub LblNomeEmpresa_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa", LblCodEmpresa1.Text)
    End Sub

    Private Sub LblCodEmpresa2_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa2.Click
        ' Each slot passes its own label name along with that label's code text.
        Click_Empresas(DGVEmpresas, "LblCodEmpresa2", LblCodEmpresa2.Text)
    End Sub

    Private Sub LblCodEmp2_Click(sender As Object, e As EventArgs) Handles LblCodEmp2.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa2", LblCodEmpresa2.Text)
    End Sub

    Private Sub LblNomeEmpresa2_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa2.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa2", LblCodEmpresa2.Text)
    End Sub

    Private Sub LblCodEmpresa3_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa3.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa3", LblCodEmpresa3.Text)
    End Sub

    Private Sub LblCodEmp3_Click(sender As Object, e As EventArgs) Handles LblCodEmp3.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa3", LblCodEmpresa3.Text)
    End Sub

    Private Sub LblNomeEmpresa3_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa3.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa3", LblCodEmpresa3.Text)
    End Sub

    Private Sub LblCodEmpresa4_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa4.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa4", LblCodEmpresa4.Text)
    End Sub

    Private Sub LblCodEmp4_Click(sender As Object, e As EventArgs) Handles LblCodEmp4.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa4", LblCodEmpresa4.Text)
    End Sub

    Private Sub LblNomeEmpresa4_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa4.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa4", LblCodEmpresa4.Text)
    End Sub

    Private Sub LblCodEmpresa5_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa5.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa5", LblCodEmpresa5.Text)
    End Sub

    Private Sub LblCodEmp5_Click(sender As Object, e As EventArgs) Handles LblCodEmp5.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa5", LblCodEmpresa5.Text)
    End Sub

    Private Sub LblNomeEmpresa5_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa5.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa5", LblCodEmpresa5.Text)
    End Sub

    Private Sub LblCodEmpresa6_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa6.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa6", LblCodEmpresa6.Text)
    End Sub

    Private Sub LblCodEmp6_Click(sender As Object, e As EventArgs) Handles LblCodEmp6.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa6", LblCodEmpresa6.Text)
    End Sub

    Private Sub LblNomeEmpresa6_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa6.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa6", LblCodEmpresa6.Text)
    End Sub

    Private Sub LblCodEmpresa7_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa7.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa7", LblCodEmpresa7.Text)
    End Sub

    Private Sub LblCodEmp7_Click(sender As Object, e As EventArgs) Handles LblCodEmp7.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa7", LblCodEmpresa7.Text)
    End Sub

    Private Sub LblNomeEmpresa7_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa7.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa7", LblCodEmpresa7.Text)
    End Sub

    Private Sub LblCodEmpresa8_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa8.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa8", LblCodEmpresa8.Text)
    End Sub

    Private Sub LblNomeEmpresa8_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa8.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa8", LblCodEmpresa8.Text)
    End Sub

    Private Sub LblCodEmp8_Click(sender As Object, e As EventArgs) Handles LblCodEmp8.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa8", LblCodEmpresa8.Text)
    End Sub

    Private Sub LblCodEmpresa9_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa9.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa9", LblCodEmpresa9.Text)
    End Sub

    Private Sub LblCodEmp9_Click(sender As Object, e As EventArgs) Handles LblCodEmp9.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa9", LblCodEmpresa9.Text)
    End Sub

    Private Sub LblNomeEmpresa9_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa9.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa9", LblCodEmpresa9.Text)
    End Sub

    Private Sub LblCodEmpresa10_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa10.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa10", LblCodEmpresa10.Text)
    End Sub

    Private Sub LblCodEmp10_Click(sender As Object, e As EventArgs) Handles LblCodEmp10.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa10", LblCodEmpresa10.Text)
    End Sub

    Private Sub LblNomeEmpresa10_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa10.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa10", LblCodEmpresa10.Text)
    End Sub

    Private Sub LblCodEmpresa11_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa11.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa11", LblCodEmpresa11.Text)
    End Sub

    Private Sub LblNomeEmpresa11_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa11.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa11", LblCodEmpresa11.Text)
    End Sub

    Private Sub LblCodEmp11_Click(sender As Object, e As EventArgs) Handles LblCodEmp11.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa11", LblCodEmpresa11.Text)
    End Sub

    Private Sub LblCodEmpresa12_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa12.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa12", LblCodEmpresa12.Text)
    End Sub

    Private Sub LblCodEmp12_Click(sender As Object, e As EventArgs) Handles LblCodEmp12.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa12", LblCodEmpresa12.Text)
    End Sub

    Private Sub LblNomeEmpresa12_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa12.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa12", LblCodEmpresa12.Text)
    End Sub

    Private Sub LblCodEmpresa13_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa13.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa13", LblCodEmpresa13.Text)
    End Sub

    Private Sub LblCodEmp13_Click(sender As Object, e As EventArgs) Handles LblCodEmp13.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa13", LblCodEmpresa13.Text)
    End Sub

    Private Sub LblNomeEmpresa13_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa13.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa13", LblCodEmpresa13.Text)
    End Sub

    Private Sub LblCodEmpresa14_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa14.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa14", LblCodEmpresa14.Text)
    End Sub

    Private Sub LblCodEmp14_Click(sender As Object, e As EventArgs) Handles LblCodEmp14.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa14", LblCodEmpresa14.Text)
    End Sub

    Private Sub LblNomeEmpresa14_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa14.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa14", LblCodEmpresa14.Text)
    End Sub

    Private Sub LblCodEmpresa15_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa15.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa15", LblCodEmpresa15.Text)
    End Sub

    Private Sub LblCodEmp15_Click(sender As Object, e As EventArgs) Handles LblCodEmp15.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa15", LblCodEmpresa15.Text)
    End Sub

    Private Sub LblNomeEmpresa15_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa15.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa15", LblCodEmpresa15.Text)
    End Sub

    Private Sub LblCodEmpresa16_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa16.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa16", LblCodEmpresa16.Text)
    End Sub

    Private Sub LblCodEmp16_Click(sender As Object, e As EventArgs) Handles LblCodEmp16.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa16", LblCodEmpresa16.Text)
    End Sub

    Private Sub LblNomeEmpresa16_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa16.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa16", LblCodEmpresa16.Text)
    End Sub

    Private Sub LblCodEmpresa17_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa17.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa17", LblCodEmpresa17.Text)
    End Sub

    Private Sub LblCodEmp17_Click(sender As Object, e As EventArgs) Handles LblCodEmp17.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa17", LblCodEmpresa17.Text)
    End Sub

    Private Sub LblNomeEmpresa17_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa17.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa17", LblCodEmpresa17.Text)
    End Sub

    Private Sub LblCodEmpresa18_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa18.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa18", LblCodEmpresa18.Text)
    End Sub

    Private Sub LblCodEmp18_Click(sender As Object, e As EventArgs) Handles LblCodEmp18.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa18", LblCodEmpresa18.Text)
    End Sub

    Private Sub LblNomeEmpresa18_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa18.Click
        Click_Empresas(DGVEmpresas, "LblCodEmpresa18", LblCodEmpresa18.Text)
    End Sub

    ''' <summary>
    ''' Saves the company in the edit fields to EMPRESAS: a code not there yet is inserted (not the
    ''' current company, this year, the decimals shown), an existing one gets its name, code sizes
    ''' and change date updated. The main window's company list is refreshed and the screen is
    ''' rebuilt, as after a delete. PBGrava and RSGravar call it with e = Nothing.
    ''' </summary>
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click
        ' A company needs its code and its name; focus goes to the first one missing.
        If TxtCodigo.Text.Trim = "" Then
            TxtCodigo.Focus()
            Exit Sub
        End If
        If TxtDescricao.Text.Trim = "" Then
            TxtDescricao.Focus()
            Exit Sub
        End If

        Dim Novo As Boolean
        Try
            Using Ligacao As New SqlConnection(StrQueryLig)
                Ligacao.Open()
                Dim Existe As New SqlCommand("SELECT COUNT(*) FROM EMPRESAS WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa", Ligacao)
                Existe.Parameters.AddWithValue("@CodEmpresa", TxtCodigo.Text.Trim)
                Novo = CInt(Existe.ExecuteScalar()) = 0

                Dim Sql As String
                If Novo Then
                    Sql = "INSERT INTO EMPRESAS (CodEmpresa, NomeEmpresa, DataCriacao, DataAlteracao, NCD, AnoAtual, TamCodArtigo, TamCodFamilia, EmpresaAtual) " &
                          "VALUES (@CodEmpresa, @NomeEmpresa, @Data, @Data, @NCD, @AnoAtual, @TamCodArtigo, @TamCodFamilia, 0)"
                Else
                    Sql = "UPDATE EMPRESAS SET NomeEmpresa = @NomeEmpresa, DataAlteracao = @Data, TamCodArtigo = @TamCodArtigo, TamCodFamilia = @TamCodFamilia " &
                          "WHERE CODEMPRESA = @CodEmpresa"
                End If
                Dim Cmd As New SqlCommand(Sql, Ligacao)
                Cmd.Parameters.AddWithValue("@CodEmpresa", TxtCodigo.Text.Trim)
                Cmd.Parameters.AddWithValue("@NomeEmpresa", TxtDescricao.Text)
                ' The date goes as text in the form the DEMO seed uses.
                Cmd.Parameters.AddWithValue("@Data", Date.Now.ToString("yyyy-MM-dd HH:mm:ss"))
                Cmd.Parameters.AddWithValue("@NCD", TxtCDecimais.Text)
                Cmd.Parameters.AddWithValue("@AnoAtual", CStr(Year(Now)))
                Cmd.Parameters.AddWithValue("@TamCodArtigo", CmbArtigos.Text)
                Cmd.Parameters.AddWithValue("@TamCodFamilia", CmbFamilias.Text)
                Cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Exit Sub
        End Try

        BCancelar = False
        If Novo Then
            MsgBox(Traducoes("Empresa inserida com sucesso!"), vbInformation, Traducoes("INFORMAÇÃO"))
        Else
            MsgBox(Traducoes("Empresa alterada com sucesso!"), vbInformation, Traducoes("INFORMAÇÃO"))
        End If

        CEmpresas()
        FrmPrincipalV2.PnlGlobal.Controls.Clear()
        Dim Empresas As New FrmEmpresasV2 With {.TopLevel = False, .AutoSize = True, .Dock = DockStyle.Fill}
        FrmPrincipalV2.PnlGlobal.Controls.Add(Empresas)
        Empresas.Show()
    End Sub

    Private Sub PBGrava_Click(sender As Object, e As EventArgs) Handles PBGrava.Click
        ' Forwards to the save handler with LblGravar as sender and Nothing as the event
        ' arguments, so that handler must not use e.
        LblGravar_Click(LblGravar, Nothing)
    End Sub

    Private Sub RSGravar_Click(sender As Object, e As EventArgs) Handles RSGravar.Click
        ' Same forwarding as the picture box, so either control saves.
        LblGravar_Click(LblGravar, Nothing)
    End Sub

    ''' <summary>
    ''' Hovering this panel takes the other screens' panels off PnlGlobal, leaving this screen in
    ''' front.
    ''' </summary>
    Private Sub Panel3_MouseHover(sender As Object, e As EventArgs) Handles Panel3.MouseHover
        'Fecha os outros forms
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

    ''' <summary>
    ''' Same removal as the Panel3 hover, triggered from the top bar.
    ''' </summary>
    Private Sub PnlSuperiorBlack_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover
        'Fecha os outros forms
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlVisualizacaoV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
    End Sub

End Class
