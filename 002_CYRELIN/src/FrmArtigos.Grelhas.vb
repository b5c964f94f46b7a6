Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Data
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Data.SqlTypes
Imports System.Data.SqlClient



Partial Public Class FrmArtigos
    Inherits System.Windows.Forms.Form

#Region "Adicionar Cód.Barras"

    Private Sub DGVCBarras_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DGVCBarras.MouseDoubleClick

        Dim TbCodBarra As String = "CODIGOBARRAS"
        Try

            If DGVCBarras.RowCount > 0 Then
                Dim ENV As Boolean
                Dim ColunaEnviar = "Enviar"
                ' An empty cell (a DBNull value gives "") counts as not sent. If the cell value is
                ' Nothing, ToString throws and the Catch shows the message instead.
                If DGVCBarras.CurrentRow.Cells(ColunaEnviar).Value.ToString() = "" Then
                    ENV = False
                Else
                    ' CBool accepts "True"/"False" and numeric text, where nonzero is true. Other
                    ' text throws and nothing is updated.
                    ENV = CBool(DGVCBarras.CurrentRow.Cells(ColunaEnviar).Value.ToString())
                End If
                ' Toggles the flag: a row read as sent is set to ENVIAR = 0, and any other row is
                ' set to ENVIAR = 1.
                If ENV = True Then
                    ' "database" and "Initial Catalog" set the same key and the later one wins, so
                    ' BaseDados picks the database. With Pooling=False each Open makes a new
                    ' physical connection.
                    Dim Con1 As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
                    ' The row is matched on the text box contents, not on the clicked grid row, so
                    ' TxtCodigo and TxtCodBarras must already hold that row's article and DATA.
                    Dim DeleteDGV As New SqlCommand("UPDATE " + TbCodBarra + " SET ENVIAR = 0 WHERE CODIGOARTIGO = @CodigoArtigo AND DATA = @Data AND CODEMPRESA = " & NEmpresa(), Con1)
                    DeleteDGV.Parameters.AddWithValue("@CodigoArtigo", TxtCodigo.Text)
                    DeleteDGV.Parameters.AddWithValue("@Data", TxtCodBarras.Text)
                    Con1.Open()
                    DeleteDGV.ExecuteNonQuery()
                    Con1.Close()
                    Con1.Dispose()


                    ' This runs only after the update succeeded. If the reload below fails, the
                    ' checkbox and database are already changed but the grid stays stale.
                    ChkEnviar.Checked = False

                    Dim TbLin As Integer = 0
                    '*Conectar ao SQL
                    Dim Nome As String = "CODIGOBARRAS"

                    Dim thisValue As Integer = 0

                    Dim myConn As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
                    '*Comando SQL para: 
                    Dim strsql As String = "SELECT * FROM " & Nome & " WITH (NOLOCK) " &
                               "WHERE CODEMPRESA = " & NEmpresa().ToString & " AND CODIGOARTIGO = @CodigoArtigo"
                    '*Ligar a BD
                    Dim SQLConnection1 As New SqlConnection(myConn)
                    'Abrir Com a BD
                    SQLConnection1.Open()
                    Dim objcmdsel As New SqlCommand(strsql, SQLConnection1)
                    objcmdsel.Parameters.AddWithValue("@CodigoArtigo", TxtCodigo.Text)
                    Dim objDataAdapter As New SqlDataAdapter(objcmdsel)
                    Dim bu As New SqlCommandBuilder(objDataAdapter)
                    Dim dsSelect As New DataSet
                    ' The reload takes the article's barcodes, as the article loader lists them.
                    objDataAdapter.Fill(dsSelect, Nome)
                    Dim DT As DataTable
                    DT = dsSelect.Tables(Nome)
                    'Fechar conecção
                    SQLConnection1.Close()
                    SQLConnection1.Dispose()

                    ' Rebinding replaces the grid contents, so the current row moves to the
                    ' reloaded data.
                    DGVCBarras.DataSource = dsSelect.Tables(Nome)


                    '*Configurações DGV
                    DGVCBarras.ReadOnly = True

                    DGVCBarras.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                    DGVCBarras.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGVCBarras.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    'Right
                    DGVCBarras.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                    TbLin = DGVCBarras.Rows.Count

                    ' The Integer is converted implicitly to text, for example 12 rows shows "12".
                    LblTotalCodBarras.Text = TbLin

                Else
                    Dim Con As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog= master;Integrated Security=True;Pooling=False;database=" & BaseDados)
                    Dim Update As New SqlCommand("UPDATE " + TbCodBarra + " Set ENVIAR = 1 WHERE CODIGOARTIGO = @CodigoArtigo AND DATA = @Data AND CODEMPRESA = " & NEmpresa(), Con)
                    Update.Parameters.AddWithValue("@CodigoArtigo", TxtCodigo.Text)
                    Update.Parameters.AddWithValue("@Data", TxtCodBarras.Text)
                    Con.Open()
                    Update.ExecuteNonQuery()
                    Con.Close()
                    Con.Dispose()

                    ChkEnviar.Checked = True

                    Dim TbLin As Integer = 0
                    '*Conectar ao SQL
                    Dim Nome As String = "CODIGOBARRAS"

                    Dim thisValue As Integer = 0

                    Dim myConn As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
                    '*Comando SQL para: 
                    Dim strsql As String = "SELECT * FROM " & Nome & " WITH (NOLOCK) " &
                               "WHERE CODEMPRESA = " & NEmpresa().ToString & " AND CODIGOARTIGO = @CodigoArtigo"
                    '*Ligar a BD
                    Dim SQLConnection1 As New SqlConnection(myConn)
                    'Abrir Com a BD
                    SQLConnection1.Open()
                    Dim objcmdsel As New SqlCommand(strsql, SQLConnection1)
                    objcmdsel.Parameters.AddWithValue("@CodigoArtigo", TxtCodigo.Text)
                    Dim objDataAdapter As New SqlDataAdapter(objcmdsel)
                    Dim bu As New SqlCommandBuilder(objDataAdapter)
                    Dim dsSelect As New DataSet
                    objDataAdapter.Fill(dsSelect, Nome)
                    Dim DT As DataTable
                    DT = dsSelect.Tables(Nome)
                    'Fechar conecção
                    SQLConnection1.Close()
                    SQLConnection1.Dispose()

                    DGVCBarras.DataSource = dsSelect.Tables(Nome)


                    '*Configurações DGV
                    DGVCBarras.ReadOnly = True

                    DGVCBarras.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                    DGVCBarras.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    DGVCBarras.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    'Right
                    DGVCBarras.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                    TbLin = DGVCBarras.Rows.Count

                    LblTotalCodBarras.Text = TbLin

                End If
            Else
            End If

        Catch ex As Exception
            ' Any connection, conversion or SQL error ends the handler here as an information box.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Double-clicking an article flips its send mark (ENVIAR) and lists the articles of the search
    ''' again, as DGVCBarras_MouseDoubleClick does for barcodes.
    ''' </summary>
    Private Sub DGVArtigos_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DGVArtigos.MouseDoubleClick
        Try
            If DGVArtigos.RowCount > 0 Then
                Dim ENV As Boolean = DGVArtigos.CurrentRow.Cells(ClsIdioma.Traducoes("Enviar")).Value.ToString
                Using Con As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
                    Dim Update As New SqlCommand("UPDATE ARTIGOS SET ENVIAR = @Enviar WHERE CODIGO = @Codigo AND CODEMPRESA = @CodEmpresa", Con)
                    Update.Parameters.AddWithValue("@Enviar", If(ENV, 0, 1))
                    Update.Parameters.AddWithValue("@Codigo", DGVArtigos.CurrentRow.Cells(ClsIdioma.Traducoes("Código")).Value.ToString)
                    Update.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                    Con.Open()
                    Update.ExecuteNonQuery()
                End Using
                FilterDataArt(TxtProcurarArt.Text)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    ' A click on a row selects the whole row.
    Private Sub DGVArtigos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVArtigos.CellClick
        If e.RowIndex > -1 Then
            DGVArtigos.ClearSelection()
            DGVArtigos.Rows(e.RowIndex).Selected = True
        End If
    End Sub

    ' Where the mouse went down on each grid, for its right-click menu.
    Private Sub DGVArtigos_MouseDown(sender As Object, e As MouseEventArgs) Handles DGVArtigos.MouseDown
        MouseX = e.X
        MouseY = e.Y
    End Sub

    Private Sub DGVCBarras_MouseDown(sender As Object, e As MouseEventArgs) Handles DGVCBarras.MouseDown
        MouseX2 = e.X
        MouseY2 = e.Y
    End Sub

    ' A right click on a row selects it and opens the grid's menu where the mouse went down.
    Private Sub DGVArtigos_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVArtigos.CellMouseDown
        If e.Button = MouseButtons.Right AndAlso e.RowIndex > -1 Then
            DGVArtigos.ClearSelection()
            DGVArtigos.Rows(e.RowIndex).Selected = True
            ContextMenuStrip1.Show(DGVArtigos, New Point(MouseX, MouseY))
        End If
    End Sub

    Private Sub DGVCBarras_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVCBarras.CellMouseDown
        If e.Button = MouseButtons.Right AndAlso e.RowIndex > -1 Then
            DGVCBarras.ClearSelection()
            DGVCBarras.Rows(e.RowIndex).Selected = True
            ContextMenuStrip2.Show(DGVCBarras, New Point(MouseX2, MouseY2))
        End If
    End Sub

    ' Hovering the grids closes the main window's menus, as in FrmFornecedores and FrmNutrientes.
    Private Sub DGVArtigos_MouseHover(sender As Object, e As EventArgs) Handles DGVArtigos.MouseHover, DGVCBarras.MouseHover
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

    ' Blinks the "please wait" label, as FrmSplash does with its own.
    Private Sub TimerAguarde_Tick(sender As Object, e As EventArgs) Handles TimerAguarde.Tick
        LblAguarde.Visible = Not LblAguarde.Visible
    End Sub

    ' Esc closes the screen, like the KeyPress of the boxes.
    Private Sub ChkApagarStock_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ChkApagarStock.KeyPress, ChkRegistarHStock.KeyPress,
        ChkEnviarCBarras.KeyPress
        If e.KeyChar = ChrW(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    ' The box being edited turns white; the Leave handlers give back the designer's Gainsboro.
    Private Sub TxtCodBarras_Enter(sender As Object, e As EventArgs) Handles TxtCodBarras.Enter, TxtDescCodBarras.Enter,
        TxtQtdCodBarras.Enter, TxtValidade1.Enter, TxtValidade2.Enter, TxtCodFornecedor.Enter, TxtNomeFornecedor.Enter
        CType(sender, TextBox).BackColor = Color.White
    End Sub

    Private Sub TxtCodBarras_Leave(sender As Object, e As EventArgs) Handles TxtCodBarras.Leave, TxtDescCodBarras.Leave,
        TxtQtdCodBarras.Leave, TxtValidade1.Leave, TxtValidade2.Leave
        CType(sender, TextBox).BackColor = Color.Gainsboro
    End Sub

    ' Enter and Down move to the next box, Up to the previous one.
    Private Sub TxtCodBarras_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodBarras.KeyDown, TxtDescCodBarras.KeyDown,
        TxtQtdCodBarras.KeyDown, TxtValidade1.KeyDown, TxtValidade2.KeyDown, TxtCodFornecedor.KeyDown, TxtNomeFornecedor.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub

End Class
