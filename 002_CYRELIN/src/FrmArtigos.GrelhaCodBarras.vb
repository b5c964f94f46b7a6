Partial Public Class FrmArtigos
    Inherits System.Windows.Forms.Form

    '###############################################################################################################################
    '#### CODBARRAS EVENTS #########################################################################################################
    '###############################################################################################################################
    Private Sub DGVCBarras_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVCBarras.CellEnter
        Try
            ' With no rows there is no current row to read, so every field is cleared instead.
            If (DGVCBarras.RowCount > 0) Then
                TxtCodBarras.Text = DGVCBarras.CurrentRow.Cells("Data").Value
                TxtDescCodBarras.Text = DGVCBarras.CurrentRow.Cells("Descricao").Value
                TxtQtdCodBarras.Text = DGVCBarras.CurrentRow.Cells("Quantidade").Value

                ' The cell text is converted implicitly to Boolean, so it must read as True/False
                ' or as a number. Any other text or a Nothing value throws, and the Catch reports
                ' it.
                Dim Estado As Boolean = DGVCBarras.CurrentRow.Cells("Enviar").Value.ToString
                If Estado = True Then
                    ChkEnviarCBarras.Checked = True
                Else
                    ChkEnviarCBarras.Checked = False
                End If

                TxtIDCBarras.Text = DGVCBarras.CurrentRow.Cells("ID").Value.ToString
            Else
                TxtCodBarras.Text = ""
                TxtDescCodBarras.Text = ""
                TxtQtdCodBarras.Text = ""
                ChkEnviarCBarras.Checked = False
                TxtIDCBarras.Text = ""
            End If
        Catch ex As Exception
            ' Fields are filled in order, so after a failure the fields set before it keep the new
            ' row's values.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub

    Private Sub DGVCBarras_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGVCBarras.CellFormatting
        If DGVCBarras.Columns(e.ColumnIndex).Name = "Enviar" Then
            ' Nothing values are left unformatted.
            If Not e.Value Is Nothing Then
                ' The value is converted to Integer and then compared with True.
                If CInt(e.Value) = True Then
                    e.Value = "X"
                Else
                    e.Value = ""
                End If
            End If
        End If
    End Sub

End Class
