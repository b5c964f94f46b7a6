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
                               "WHERE CODEMPRESA = " & NEmpresa().ToString
                    '*Ligar a BD
                    Dim SQLConnection1 As New SqlConnection(myConn)
                    'Abrir Com a BD
                    SQLConnection1.Open()
                    Dim objcmdsel As New SqlCommand(strsql, SQLConnection1)
                    Dim objDataAdapter As New SqlDataAdapter(objcmdsel)
                    Dim bu As New SqlCommandBuilder(objDataAdapter)
                    Dim dsSelect As New DataSet
                    ' The reload takes every barcode of the company, not only this article's, so
                    ' the count shown is company-wide.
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
                               "WHERE CODEMPRESA = " & NEmpresa().ToString
                    '*Ligar a BD
                    Dim SQLConnection1 As New SqlConnection(myConn)
                    'Abrir Com a BD
                    SQLConnection1.Open()
                    Dim objcmdsel As New SqlCommand(strsql, SQLConnection1)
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

End Class
