Imports System.Console
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.Common
Partial Public Class FrmNutrientes
    Inherits System.Windows.Forms.Form

    Private Sub DGVNutrientes_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DGVNutrientes.MouseDoubleClick
        Try
            ' With an empty grid the double click does nothing.
            If DGVNutrientes.RowCount > 0 Then

                Dim BOLEnviar As Boolean
                Dim Tipo As String = "NUTRIENTES"
                Dim Strcodigo As String = ClsIdioma.Traducoes("Código").ToString
                Dim StrDescricao As String = ClsIdioma.Traducoes("Descrição").ToString
                Dim StrEnviar As String = ClsIdioma.Traducoes("Enviar").ToString

                ' The Enviar cell is looked up by its translated column name. That is the same
                ' text used as the alias in the SELECT, so both must come from
                ' ClsIdioma.Traducoes("Enviar"). The value passes through ToString and then
                ' converts to Boolean from "True" or "False". A NULL gives an empty string, which
                ' fails to convert, and the Catch then leaves the grid and the database as they
                ' were.
                BOLEnviar = DGVNutrientes.CurrentRow.Cells(StrEnviar).Value.ToString


                ' A double click toggles the mark. A marked row is cleared (ENVIAR = 0) and an
                ' unmarked one is marked (ENVIAR = 1). Both branches then reload the whole grid
                ' from the database.
                If BOLEnviar = True Then

                    ' Pooling=False means every Open builds a new physical connection. The later
                    ' database= key takes effect over Initial Catalog=master, since SqlClient uses
                    ' the last occurrence of a keyword or its synonym.
                    Dim conexao4 As New Data.SqlClient.SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
                    ' Also filtered by CODEMPRESA, so the same code under another company is left
                    ' untouched.
                    Dim comando4 As New SqlCommand("UPDATE " & Tipo & " SET ENVIAR = 0 WHERE Numero = @Numero AND CODEMPRESA = " & NEmpresa.ToString, conexao4)
                    ' The row to change is found by TxtCodigo.Text, not by the grid row that was
                    ' double-clicked, so the box must already hold that row's code. If it matches
                    ' no Numero for this company, no row is updated, but ChkEnviar still flips and
                    ' the grid still reloads.
                    comando4.Parameters.AddWithValue("@Numero", TxtCodigo.Text)
                    Try
                        conexao4.Open()
                        comando4.ExecuteNonQuery()
                    Finally
                        conexao4.Close()
                        conexao4.Dispose()
                    End Try
                    ChkEnviar.Checked = False

                    Dim comando0 As SqlClient.SqlCommand
                    Dim dAdapter0 As SqlClient.SqlDataAdapter
                    Dim Builder0 As SqlClient.SqlCommandBuilder
                    Dim Dset0 As DataSet
                    Dim Dtable0 As DataTable
                    Dim justsel0 As Long

                    justsel0 = 0

                    Dim strconn As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
                    ' The translated words are pasted in as unquoted column aliases, so each
                    ' translation must be a valid SQL Server identifier. A space or punctuation in
                    ' one makes the query fail, and the Catch ends the handler before the grid is
                    ' rebound.
                    Dim strSelectQuery As String = "SELECT NUMERO AS " & Strcodigo & " , DESIGNACAO as " & StrDescricao & " , ENVIAR AS " & StrEnviar & " FROM " & Tipo & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa.ToString
                    Dim conn As New SqlClient.SqlConnection(strconn)
                    conn.Open()
                    comando0 = New SqlClient.SqlCommand(strSelectQuery, conn)
                    dAdapter0 = New SqlClient.SqlDataAdapter(comando0)
                    Builder0 = New SqlClient.SqlCommandBuilder(dAdapter0)
                    Dset0 = New DataSet
                    dAdapter0.Fill(Dset0, Tipo)
                    Dtable0 = Dset0.Tables(Tipo)
                    conn.Close()
                    conn.Dispose()
                    ' The grid is rebound to a fresh table on each reload. ReadOnly stops cells
                    ' from being edited in place, so marks change only through these UPDATE
                    ' statements.
                    DGVNutrientes.DataSource = Dset0.Tables(Tipo)
                    DGVNutrientes.ReadOnly = True
                    DGVNutrientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DGVNutrientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGVNutrientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    DGVNutrientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                    ' The counter shows the number of rows loaded for this company. For example, 3
                    ' nutrients shows 3. The integer is converted to text on assignment.
                    justsel0 = DGVNutrientes.Rows.Count
                    LblContador.Text = justsel0

                    ' Focus goes back to the search box so typing can continue after the reload.
                    TxtProcurar.Select()

                Else
                    Dim conexao4 As New Data.SqlClient.SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
                    Dim comando4 As New SqlCommand("UPDATE " & Tipo & " SET ENVIAR = 1 WHERE Numero = @Numero AND CODEMPRESA = " & NEmpresa.ToString, conexao4)
                    comando4.Parameters.AddWithValue("@Numero", TxtCodigo.Text)
                    conexao4.Open()
                    comando4.ExecuteNonQuery()
                    conexao4.Close()
                    conexao4.Dispose()
                    ChkEnviar.Checked = True


                    Dim comando0 As SqlClient.SqlCommand
                    Dim dAdapter0 As SqlClient.SqlDataAdapter
                    Dim Builder0 As SqlClient.SqlCommandBuilder
                    Dim Dset0 As DataSet
                    Dim Dtable0 As DataTable
                    Dim justsel0 As Integer

                    justsel0 = 0

                    Dim strconn As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
                    ' WITH (NOLOCK) reads without waiting on other sessions' locks and may show
                    ' their uncommitted changes. The UPDATE above has already finished on its own
                    ' connection, so the new mark is visible.
                    Dim strSelectQuery As String = "SELECT NUMERO AS " & Strcodigo & " , DESIGNACAO as " & StrDescricao & " , ENVIAR AS " & StrEnviar & " FROM " & Tipo & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa.ToString
                    Dim conn As New SqlClient.SqlConnection(strconn)
                    conn.Open()
                    comando0 = New SqlClient.SqlCommand(strSelectQuery, conn)
                    dAdapter0 = New SqlClient.SqlDataAdapter(comando0)
                    Builder0 = New SqlClient.SqlCommandBuilder(dAdapter0)
                    Dset0 = New DataSet
                    dAdapter0.Fill(Dset0, Tipo)
                    Dtable0 = Dset0.Tables(Tipo)
                    conn.Close()
                    conn.Dispose()
                    DGVNutrientes.DataSource = Dset0.Tables(Tipo)
                    DGVNutrientes.ReadOnly = True
                    DGVNutrientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    DGVNutrientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGVNutrientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    DGVNutrientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                    justsel0 = DGVNutrientes.Rows.Count
                    LblContador.Text = justsel0

                    TxtProcurar.Select()
                End If
            Else

            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Context menu item: marks every nutrient of the current company, then reloads the grid with
    ''' the same query as the double-click handler.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click


        '********* enviar ********************************

        Dim Tipo As String = "NUTRIENTES"

        Dim conexao6 As New Data.SqlClient.SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        ' One statement for all rows of NEmpresa. Rows of other companies keep their marks.
        Dim comando6 As New SqlCommand("UPDATE " & Tipo & " SET ENVIAR = 1 WHERE CODEMPRESA = " & NEmpresa.ToString, conexao6)
        Try
            conexao6.Open()
            comando6.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation)
            Exit Sub
        Finally
            conexao6.Close()
            conexao6.Dispose()
        End Try
        ' fim alterar ****************************************

        ' carregar grid

        Dim comando As SqlClient.SqlCommand
        Dim dAdapter As SqlClient.SqlDataAdapter
        Dim Builder As SqlClient.SqlCommandBuilder
        Dim Dset As DataSet
        Dim Dtable As DataTable
        Dim justsel As Integer

        justsel = 0

        ' These aliases must match the names the double-click handler looks up in the grid, or
        ' reading the Enviar cell fails there.
        Dim Strcodigo As String = ClsIdioma.Traducoes("Código").ToString
        Dim StrDescricao As String = ClsIdioma.Traducoes("Descrição").ToString
        Dim StrEnviar As String = ClsIdioma.Traducoes("Enviar").ToString

        Dim strconn As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim strSelectQuery As String = "SELECT NUMERO AS " & Strcodigo & " , DESIGNACAO as " & StrDescricao & " , ENVIAR AS " & StrEnviar & " FROM " & Tipo & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa.ToString
        Dim conn As New SqlClient.SqlConnection(strconn)
        conn.Open()
        comando = New SqlClient.SqlCommand(strSelectQuery, conn)
        dAdapter = New SqlClient.SqlDataAdapter(comando)
        Builder = New SqlClient.SqlCommandBuilder(dAdapter)
        Dset = New DataSet
        dAdapter.Fill(Dset, Tipo)
        Dtable = Dset.Tables(Tipo)
        conn.Close()
        conn.Dispose()
        DGVNutrientes.DataSource = Dset.Tables(Tipo)
        DGVNutrientes.ReadOnly = True
        DGVNutrientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVNutrientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVNutrientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVNutrientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        justsel = DGVNutrientes.Rows.Count

        LblContador.Text = justsel

        TxtProcurar.Select()
    End Sub

    ''' <summary>
    ''' Context menu item: the reverse of the mark-all item. It clears ENVIAR for every nutrient of
    ''' the current company and reloads the grid.
    ''' </summary>
    Private Sub DesselecionarTodosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DesselecionarTodosToolStripMenuItem.Click


        '********* desenviar ********************************

        Dim Tipo As String = "NUTRIENTES"

        Dim conexao5 As New Data.SqlClient.SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        ' Scoped to NEmpresa, like the mark-all statement.
        Dim comando5 As New SqlCommand("UPDATE " & Tipo & " SET ENVIAR = 0 WHERE CODEMPRESA = " & NEmpresa.ToString, conexao5)
        conexao5.Open()
        comando5.ExecuteNonQuery()
        conexao5.Close()
        conexao5.Dispose()
        ' fim alterar ****************************************

        ' carregar grid

        Dim comando As SqlClient.SqlCommand
        Dim dAdapter As SqlClient.SqlDataAdapter
        Dim Builder As SqlClient.SqlCommandBuilder
        Dim Dset As DataSet
        Dim Dtable As DataTable
        Dim justsel As Integer

        justsel = 0

        Dim Strcodigo As String = ClsIdioma.Traducoes("Código").ToString
        Dim StrDescricao As String = ClsIdioma.Traducoes("Descrição").ToString
        Dim StrEnviar As String = ClsIdioma.Traducoes("Enviar").ToString

        Dim strconn As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim strSelectQuery As String = "SELECT NUMERO AS " & Strcodigo & " , DESIGNACAO as " & StrDescricao & " , ENVIAR AS " & StrEnviar & " FROM " & Tipo & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa.ToString
        Dim conn As New SqlClient.SqlConnection(strconn)
        conn.Open()
        comando = New SqlClient.SqlCommand(strSelectQuery, conn)
        dAdapter = New SqlClient.SqlDataAdapter(comando)
        Builder = New SqlClient.SqlCommandBuilder(dAdapter)
        Dset = New DataSet
        dAdapter.Fill(Dset, Tipo)
        Dtable = Dset.Tables(Tipo)
        conn.Close()
        conn.Dispose()
        DGVNutrientes.DataSource = Dset.Tables(Tipo)
        DGVNutrientes.ReadOnly = True
        DGVNutrientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVNutrientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVNutrientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVNutrientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        justsel = DGVNutrientes.Rows.Count

        LblContador.Text = justsel

        TxtProcurar.Select()
    End Sub

    Private Sub DGVNutrientes_MouseDown(sender As Object, e As MouseEventArgs) Handles DGVNutrientes.MouseDown
        MouseX = e.X
        MouseY = e.Y
    End Sub

    ''' <summary>
    ''' The X and Y in DataGridViewCellMouseEventArgs are relative to the cell, so the menu is
    ''' placed with the grid-relative MouseX and MouseY saved in MouseDown.
    ''' </summary>
    Private Sub DGVNutrientes_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVNutrientes.CellMouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim MousePosition As DataGridView.HitTestInfo = DGVNutrientes.HitTest(e.X, e.Y)
            ' RowIndex > -1 skips the column header, so a right click on the header shows no menu.
            ' The clicked row is selected first so it is highlighted when the menu opens.
            If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.RowIndex > -1 Then
                DGVNutrientes.ClearSelection()
                DGVNutrientes.Rows(e.RowIndex).Selected = True
                ContextMenuStrip1.Show(DGVNutrientes, New Point(MouseX, MouseY))
            End If
        End If
    End Sub

    Private Sub DGVNutrientes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DGVNutrientes.KeyPress
        ' ChrW(27) is the Esc key. The form closes and focus returns to FrmPrincipal.PnlGlobal.
        ' The same handler is repeated on each input control so Esc works wherever focus sits.
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub ChkEnviar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ChkEnviar.KeyPress
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub TxtProcurar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtProcurar.KeyPress
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub TxtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodigo.KeyPress
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub TxtDescricao1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescricao1.KeyPress
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub TxtDescricao2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescricao2.KeyPress
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub TxtDescricao3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescricao3.KeyPress
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub TxtDescricao4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtDescricao4.KeyPress
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    Private Sub TCIngredientes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TCIngredientes.KeyPress
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    ''' <summary>
    ''' Hovering the top band hides the main window's buttons and detaches its submenu panels.
    ''' Controls.Remove does nothing for a panel that is already removed and does not dispose it, so
    ''' repeated hovers are harmless and the panels can be added back.
    ''' </summary>
    Private Sub PnlSuperiorBlack_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover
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

    Private Sub PnlSuperiorEsq_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperiorBlack.MouseHover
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

    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover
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

    Private Sub PnlInferiorDir_MouseHover(sender As Object, e As EventArgs) Handles PnlInferiorDir.MouseHover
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
    ''' Resets the entry controls for a new nutrient. The database and the grid are not touched.
    ''' Each of the twenty value groups has three boxes (TxtVn, TxtVn_1, TxtVn_2), and all of them
    ''' are emptied. TxtProcurar keeps its text.
    ''' </summary>
    Private Sub PBAdicionar_Click(sender As Object, e As EventArgs) Handles PBAdicionar.Click


        TxtCodigo.Text = ""
        TxtDescricao1.Text = ""
        TxtDescricao2.Text = ""
        TxtDescricao3.Text = ""
        TxtDescricao4.Text = ""
        TxtV1.Text = ""
        TxtV2.Text = ""
        TxtV3.Text = ""
        TxtV4.Text = ""
        TxtV5.Text = ""
        TxtV6.Text = ""
        TxtV7.Text = ""
        TxtV8.Text = ""
        TxtV9.Text = ""
        TxtV10.Text = ""
        TxtV11.Text = ""
        TxtV12.Text = ""
        TxtV13.Text = ""
        TxtV14.Text = ""
        TxtV15.Text = ""
        TxtV16.Text = ""
        TxtV17.Text = ""
        TxtV18.Text = ""
        TxtV19.Text = ""
        TxtV20.Text = ""
        TxtV1_1.Text = ""
        TxtV1_2.Text = ""
        TxtV2_1.Text = ""
        TxtV2_2.Text = ""
        TxtV3_1.Text = ""
        TxtV3_2.Text = ""
        TxtV4_1.Text = ""
        TxtV4_2.Text = ""
        TxtV5_1.Text = ""
        TxtV5_2.Text = ""
        TxtV6_1.Text = ""
        TxtV6_2.Text = ""
        TxtV7_1.Text = ""
        TxtV7_2.Text = ""
        TxtV8_1.Text = ""
        TxtV8_2.Text = ""
        TxtV9_1.Text = ""
        TxtV9_2.Text = ""
        TxtV10_1.Text = ""
        TxtV10_2.Text = ""
        TxtV11_1.Text = ""
        TxtV11_2.Text = ""
        TxtV12_1.Text = ""
        TxtV12_2.Text = ""
        TxtV13_1.Text = ""
        TxtV13_2.Text = ""
        TxtV14_1.Text = ""
        TxtV14_2.Text = ""
        TxtV15_1.Text = ""
        TxtV15_2.Text = ""
        TxtV16_1.Text = ""
        TxtV16_2.Text = ""
        TxtV17_1.Text = ""
        TxtV17_2.Text = ""
        TxtV18_1.Text = ""
        TxtV18_2.Text = ""
        TxtV19_1.Text = ""
        TxtV19_2.Text = ""
        TxtV20_1.Text = ""
        TxtV20_2.Text = ""
        ' Unchecked so a new entry starts unmarked. Focus then lands on the code box.
        ChkEnviar.Checked = False
        TxtCodigo.Select()

    End Sub
End Class
