Imports System.Data.SqlClient

Partial Public Class FrmEnviarArtigos
    Inherits System.Windows.Forms.Form

#Region "Checkbox_Precos"
    ''' <summary>
    ''' Checking the box clears the price flag (SELECTEDPR = 0) and unchecking sets it to 1, so the
    ''' checked state is the inverse of the value written. PBChkVerF decides the scope: when it is
    ''' visible (set by LblTodos_Click) every article of the company is changed; when it is hidden
    ''' only the family held in TxtControloF is changed.
    ''' </summary>
    Private Sub ChkPrecos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkPrecos.CheckedChanged


        If ChkPrecos.Checked Then

            PBChkPrGrey.Visible = True
            PBChkPrVer.Visible = False

            Dim cn As New SqlConnection(StrQueryLig)

            ' The database is updated first and the grid is reloaded afterwards, so the list shows
            ' the flag values just written rather than those from before the click.
            If PBChkVerF.Visible = True Then

                'Alterar a seleção de todos os artigos da empresa para NÃO SELECIONADO 
                Dim cmdLimpar_Act As New SqlCommand("UPDATE ARTIGOS SET SELECTEDPR = 0 WHERE CODEMPRESA = @CodEmpresa", cn)
                cmdLimpar_Act.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                cn.Open()
                cmdLimpar_Act.ExecuteNonQuery()
                cn.Close()
                cn.Dispose()

                Dim Cmd As SqlCommand
                Dim adp As SqlDataAdapter
                Dim cb As SqlCommandBuilder
                Dim ds As DataSet
                Dim dt As DataTable

                Dim Consulta As String = "ARTIGOS"
                Dim sqlconn As String = StrQueryLig
                Dim sqlquery As String

                ' WITH (NOLOCK) reads the rows without waiting on locks held by other sessions, so
                ' rows from transactions that are not yet committed may be listed.
                sqlquery = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Consulta & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
                Dim cnU As New SqlClient.SqlConnection(sqlconn)
                cnU.Open()
                Cmd = New SqlCommand(sqlquery, cnU)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                adp = New SqlDataAdapter(Cmd)
                cb = New SqlCommandBuilder(adp)
                ds = New DataSet
                adp.Fill(ds, Consulta)
                dt = ds.Tables(Consulta)
                cnU.Close()
                cnU.Dispose()

                DGVArtigos.DataSource = ds.Tables(Consulta)
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                ' Row heights can only be set after DataSource is assigned, because the rows exist
                ' only once the table is bound.
                For i As Integer = 0 To DGVArtigos.Rows.Count - 1
                    Dim row As DataGridViewRow = DGVArtigos.Rows(i)
                    row.Height = 30
                Next
                DGVArtigos.Focus()

                ' When ToTalArtEdit returns 0, LblTodos_Click reloads the grid with every article
                ' of the company and shows PBChkVerF, replacing the family list loaded just above.
                If ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    ' LblEditados.ForeColor acts as the mode flag: Silver means the full list is
                    ' shown (LblTodos_Click sets it) and Black means the edited list is shown
                    ' (LblEditados_Click sets it).
                    If LblEditados.ForeColor = Color.Silver Then

                        ' With TGlobalArtigos returning 120 and ToTalArtEdit returning 5, this
                        ' reads "[Total] [de] 120 [Artigos] | 5 [Editados]/[Seleccionados]", where
                        ' each bracket is the text returned by Traducoes.
                        LblContadorArt.Text = Traducoes("Total") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados")
                    Else

                        ' With the same numbers this reads "5 [Editados]/[Seleccionados] [de] 120
                        ' [Artigos]".
                        LblContadorArt.Text = ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos")
                    End If
                End If

            Else

                ' A blank family is replaced by "0" before it becomes the @Familia parameter, and
                ' the text box keeps that "0" for later queries.
                If TxtControloF.Text.Trim = "" Then
                    TxtControloF.Text = "0"
                End If

                'Alterar a seleção de todos os artigos da empresa para NÃO SELECIONADO 
                Dim cmdLimpar_Act As New SqlCommand("UPDATE ARTIGOS SET SELECTEDPR = 0 WHERE CODEMPRESA = @CodEmpresa AND FAMILIA = @Familia", cn)
                cmdLimpar_Act.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                ' The family is passed as the text box's text, so it is compared as text.
                cmdLimpar_Act.Parameters.AddWithValue("@Familia", TxtControloF.Text)
                cn.Open()
                cmdLimpar_Act.ExecuteNonQuery()
                cn.Close()
                cn.Dispose()

                Dim Cmd As SqlCommand
                Dim adp As SqlDataAdapter
                Dim cb As SqlCommandBuilder
                Dim ds As DataSet
                Dim dt As DataTable

                Dim Consulta As String = "ARTIGOS"
                Dim sqlconn As String = StrQueryLig
                Dim sqlquery As String

                sqlquery = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Consulta & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND FAMILIA = @Familia"
                Dim cnU As New SqlClient.SqlConnection(sqlconn)
                cnU.Open()
                Cmd = New SqlCommand(sqlquery, cnU)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Cmd.Parameters.AddWithValue("@Familia", TxtControloF.Text)
                adp = New SqlDataAdapter(Cmd)
                cb = New SqlCommandBuilder(adp)
                ds = New DataSet
                adp.Fill(ds, Consulta)
                dt = ds.Tables(Consulta)
                cnU.Close()
                cnU.Dispose()

                DGVArtigos.DataSource = ds.Tables(Consulta)
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                For i As Integer = 0 To DGVArtigos.Rows.Count - 1
                    Dim row As DataGridViewRow = DGVArtigos.Rows(i)
                    row.Height = 30
                Next
                DGVArtigos.Focus()

                If ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    If LblEditados.ForeColor = Color.Silver Then

                        LblContadorArt.Text = Traducoes("Total") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados")
                    Else

                        LblContadorArt.Text = ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos")
                    End If
                End If
            End If


        Else

            ' In this branch the picture boxes are switched inside each scope, while the checked
            ' branch switches them once before the scope test.
            If PBChkVerF.Visible = True Then

                PBChkPrGrey.Visible = False
                PBChkPrVer.Visible = True

                Dim cn As New SqlConnection(StrQueryLig)

                'Alterar a seleção de todos os artigos da empresa para SELECIONADO
                Dim cmdLimpar_Act As New SqlCommand("UPDATE ARTIGOS SET SELECTEDPR = 1 WHERE CODEMPRESA = @CodEmpresa", cn)
                cmdLimpar_Act.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                cn.Open()
                cmdLimpar_Act.ExecuteNonQuery()
                cn.Close()
                cn.Dispose()

                Dim Cmd As SqlCommand
                Dim adp As SqlDataAdapter
                Dim cb As SqlCommandBuilder
                Dim ds As DataSet
                Dim dt As DataTable

                Dim Consulta As String = "ARTIGOS"
                Dim sqlconn As String = StrQueryLig
                Dim sqlquery As String

                sqlquery = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Consulta & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
                Dim cnU As New SqlClient.SqlConnection(sqlconn)
                cnU.Open()
                Cmd = New SqlCommand(sqlquery, cnU)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                adp = New SqlDataAdapter(Cmd)
                cb = New SqlCommandBuilder(adp)
                ds = New DataSet
                adp.Fill(ds, Consulta)
                dt = ds.Tables(Consulta)
                cnU.Close()
                cnU.Dispose()

                DGVArtigos.DataSource = ds.Tables(Consulta)
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                For i As Integer = 0 To DGVArtigos.Rows.Count - 1
                    Dim row As DataGridViewRow = DGVArtigos.Rows(i)
                    row.Height = 30
                Next
                DGVArtigos.Focus()

                If ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    If LblEditados.ForeColor = Color.Silver Then

                        LblContadorArt.Text = Traducoes("Total") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados")
                    Else

                        LblContadorArt.Text = ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos")
                    End If
                End If
            Else

                PBChkPrGrey.Visible = False
                PBChkPrVer.Visible = True

                Dim cn As New SqlConnection(StrQueryLig)

                If TxtControloF.Text.Trim = "" Then
                    TxtControloF.Text = "0"
                End If

                'Alterar a seleção de todos os artigos da empresa DE UMA FAMILIA ESPECifica para SELECIONADO 
                Dim cmdLimpar_Act As New SqlCommand("UPDATE ARTIGOS SET SELECTEDPR = 1 WHERE CODEMPRESA = @CodEmpresa AND FAMILIA = @Familia", cn)
                cmdLimpar_Act.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                cmdLimpar_Act.Parameters.AddWithValue("@Familia", TxtControloF.Text)
                cn.Open()
                cmdLimpar_Act.ExecuteNonQuery()
                cn.Close()
                cn.Dispose()

                Dim Cmd As SqlCommand
                Dim adp As SqlDataAdapter
                Dim cb As SqlCommandBuilder
                Dim ds As DataSet
                Dim dt As DataTable

                Dim Consulta As String = "ARTIGOS"
                Dim sqlconn As String = StrQueryLig
                Dim sqlquery As String

                sqlquery = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Consulta & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND FAMILIA = @Familia"
                Dim cnU As New SqlClient.SqlConnection(sqlconn)
                cnU.Open()
                Cmd = New SqlCommand(sqlquery, cnU)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Cmd.Parameters.AddWithValue("@Familia", TxtControloF.Text)
                adp = New SqlDataAdapter(Cmd)
                cb = New SqlCommandBuilder(adp)
                ds = New DataSet
                adp.Fill(ds, Consulta)
                dt = ds.Tables(Consulta)
                cnU.Close()
                cnU.Dispose()

                DGVArtigos.DataSource = ds.Tables(Consulta)
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                For i As Integer = 0 To DGVArtigos.Rows.Count - 1
                    Dim row As DataGridViewRow = DGVArtigos.Rows(i)
                    row.Height = 30
                Next
                DGVArtigos.Focus()

                If ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)
                Else
                    If LblEditados.ForeColor = Color.Silver Then

                        LblContadorArt.Text = Traducoes("Total") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados")
                    Else

                        LblContadorArt.Text = ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos")
                    End If
                End If

            End If

        End If


    End Sub
#End Region

#Region "Acçao aquando clique na celula 'ENVIAR'"
    ''' <summary>
    ''' Only the Details and Prices ticks (SelectedDet, SelectedPr), the columns
    ''' DGVArtigos_CellClick toggles, get the hand cursor; they are found by name.
    ''' </summary>
    Private Sub DGVArtigos_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVArtigos.CellMouseEnter

        'Para saber qual é a Coluna
        If e.ColumnIndex >= 0 AndAlso (DGVArtigos.Columns(e.ColumnIndex).Name = "SelectedDet" Or DGVArtigos.Columns(e.ColumnIndex).Name = "SelectedPr") Then
            Cursor = Cursors.Hand
        Else
            Cursor = Cursors.Default
        End If

    End Sub
#End Region

#Region "Lista Editados"
    ''' <summary>
    ''' Hides PBChkVerF so that a later price-flag toggle is limited to the family in TxtControloF
    ''' instead of the whole company.
    ''' </summary>
    Private Sub LblEditados_Click(sender As Object, e As EventArgs) Handles LblEditados.Click

        PBChkVerF.Visible = False

        TxtProcurarArtigos.Text = Traducoes("Pesquisar")
        TxtProcurarFamilias.Text = Traducoes("Pesquisar")

        PBEditados.Visible = True
        PBTodos.Visible = False

        LblEditados.ForeColor = Color.Black
        LblTodos.ForeColor = Color.Silver

        Dim Cmd As SqlCommand
        Dim adp As SqlDataAdapter
        Dim cb As SqlCommandBuilder
        Dim ds As DataSet
        Dim dt As DataTable

        Dim Consulta As String = "ARTIGOS"
        Dim sqlconn As String = StrQueryLig
        Dim sqlquery As String

        ' An article is listed as edited when any one of its four flags is 1; articles of other
        ' companies are always excluded.
        sqlquery = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Consulta & " WITH (NOLOCK) WHERE (ENVIAR = 1 OR SELECTEDDET = 1 OR FLG_PRECO = 1 OR SELECTEDPR = 1) AND CODEMPRESA = @CodEmpresa"
        Dim cnU As New SqlClient.SqlConnection(sqlconn)
        cnU.Open()
        Cmd = New SqlCommand(sqlquery, cnU)
        Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        adp = New SqlDataAdapter(Cmd)
        cb = New SqlCommandBuilder(adp)
        ds = New DataSet
        adp.Fill(ds, Consulta)
        dt = ds.Tables(Consulta)
        cnU.Close()
        cnU.Dispose()

        DGVArtigos.DataSource = ds.Tables(Consulta)

        DGVArtigos.ReadOnly = True

        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        SetDoubleBuffered(DGVArtigos)

        DGVArtigos.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

        For i As Integer = 0 To DGVArtigos.Rows.Count - 1
            Dim row As DataGridViewRow = DGVArtigos.Rows(i)
            row.Height = 30
        Next

        DGVArtigos.Focus()


        ' The label was set to Black above, so unless the fallback runs the second counter format
        ' is the one shown.
        If ToTalArtEdit() = 0 Then

            LblTodos_Click(LblTodos, Nothing)
        Else

            If LblEditados.ForeColor = Color.Silver Then

                LblContadorArt.Text = Traducoes("Total") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados")
            Else

                LblContadorArt.Text = ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos")
            End If
        End If

        ' The list is not tied to a family, so no family row is left selected.
        DGVFamilias.ClearSelection()

        ChkTodas.Checked = False
        ' This runs after any fallback to LblTodos_Click, so PBChkVerF follows the mode flag and
        ' stays visible when that call showed the full list.
        PBChkVerF.Visible = (LblEditados.ForeColor = Color.Silver)

    End Sub
#End Region

#Region "Lista Todos"
    ''' <summary>
    ''' Shows every article of the company and makes PBChkVerF visible, which widens later
    ''' price-flag toggles to the whole company.
    ''' </summary>
    Private Sub LblTodos_Click(sender As Object, e As EventArgs) Handles LblTodos.Click

        PBChkVerF.Visible = True

        TxtProcurarArtigos.Text = Traducoes("Pesquisar")
        TxtProcurarFamilias.Text = Traducoes("Pesquisar")

        PBTodos.Visible = True
        PBEditados.Visible = False

        LblEditados.ForeColor = Color.Silver
        LblTodos.ForeColor = Color.Black

        Dim Consulta As String = "ARTIGOS"
        Dim sqlconn As String = StrQueryLig

        ' The connection, command, adapter and table are all released by Using blocks, so the grid
        ' is bound to the table inside the innermost block.
        Using cnU As New SqlClient.SqlConnection(sqlconn)
            Using Cmd As New SqlCommand("SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR FROM " & Consulta & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa", cnU)
                Cmd.CommandType = CommandType.Text
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Using Adp As New SqlDataAdapter(Cmd)
                    Using Dts As New DataTable
                        Adp.Fill(Dts)

                        DGVArtigos.DataSource = Dts

                    End Using
                End Using
            End Using
        End Using

        SetDoubleBuffered(DGVArtigos)

        DGVArtigos.RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing

        For i As Integer = 0 To DGVArtigos.Rows.Count - 1
            Dim row As DataGridViewRow = DGVArtigos.Rows(i)
            row.Height = 30
        Next

        ' Every family row is marked as selected to match the unfiltered list.
        DGVFamilias.SelectAll()

        ' Both branches use the total format; when ToTalArtEdit returns 0 the fixed "0" is written
        ' instead of calling it again.
        If ToTalArtEdit() = 0 Then

            LblContadorArt.Text = Traducoes("Total") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos") & " | 0 " & Traducoes("Editados") & "/" & Traducoes("Seleccionados")
        Else

            LblContadorArt.Text = Traducoes("Total") & " " & Traducoes("de") & " " & TGlobalArtigos() & " " & Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & Traducoes("Editados") & "/" & Traducoes("Seleccionados")

        End If

    End Sub
#End Region

#Region "Entra Botao Cancelar(VERMELHO)"
    ''' <summary>
    ''' On hover the plain picture is hidden and the red-bordered rectangle is shown in its place;
    ''' the MouseLeave handlers reverse both steps.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBCancelar.MouseHover
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    ''' <summary>
    ''' The label next to the button gives the same highlight, so hovering either one lights the
    ''' Cancel button.
    ''' </summary>
    Private Sub LblVoltar_MouseHover(sender As Object, e As EventArgs) Handles LblVoltar.MouseHover
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
#End Region

#Region "Sai Botao Cancelar(VERMELHO)"
    Private Sub PBCancelar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblVoltar_MouseLeave(sender As Object, e As EventArgs) Handles LblVoltar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub
#End Region

#Region "Entra Botao Proximo(VERMELHO)"
    ''' <summary>
    ''' Same swap for the Send button, using RSEnviarVer in place of PBEnviar.
    ''' </summary>
    Private Sub PBEnviar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBEnviar.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub
    Private Sub LblProximo_MouseHover(sender As Object, e As EventArgs) Handles LblProximo.MouseHover
        CorBorder_Vermelho(RSEnviarVer)
        RSEnviarVer.Visible = True
        PBEnviar.Visible = False
    End Sub
#End Region

#Region "Sai Botao Proximo(VERMELHO)"
    ''' <summary>
    ''' Leaving the label restores PBEnviar and hides the red rectangle.
    ''' </summary>
    Private Sub LblProximo_MouseLeave(sender As Object, e As EventArgs) Handles LblProximo.MouseLeave
        RSEnviarVer.Visible = False
        PBEnviar.Visible = True
    End Sub
#End Region

End Class
