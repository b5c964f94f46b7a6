Imports System.Data.SqlClient
Partial Public Class FrmArtigosV2
    Inherits System.Windows.Forms.Form

    Private Sub ChkTodas_CheckedChanged(sender As Object, e As EventArgs) Handles ChkTodas.CheckedChanged
        Dim ArtigosTable As String = "ARTIGOS"
        If ChkTodas.Checked = True Then
            PBChkVer.Visible = True
            TxtProcurarFamilias.Text = ""
            '! Preencher dataGridView
            Dim cmd As SqlClient.SqlCommand
            Dim SDA As SqlClient.SqlDataAdapter
            Dim CMB As SqlClient.SqlCommandBuilder
            Dim DS As DataSet
            Dim table As DataTable
            Dim ConnString As String = ClsLigacaoSql.StrQueryLig
            Dim Sql As String
            ' Codes are sorted as text, so "10" comes before "2".
            Sql = "SELECT CODIGO, DESIGNACAO, ENVIAR, FLG_PRECO FROM " &
                ArtigosTable &
                " WITH (NOLOCK) " &
                "WHERE CODEMPRESA = @CodEmpresa" &
                " ORDER BY CAST(CODIGO AS NVARCHAR)"

            Dim sqlConnection1 As New SqlConnection(ConnString)
            Try
            sqlConnection1.Open()
            cmd = New SqlCommand(Sql, sqlConnection1)
            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            SDA = New SqlDataAdapter(cmd)
            CMB = New SqlCommandBuilder(SDA)
            DS = New DataSet
            SDA.Fill(DS, ArtigosTable)
            table = DS.Tables(ArtigosTable)
            Finally
            ' Fill leaves an opened connection open, so it is closed here; the grid keeps the
            ' filled DataSet.
            sqlConnection1.Close()
            sqlConnection1.Dispose()
            End Try
            DGVArtigos.DataSource = DS.Tables(ArtigosTable)
            DGVArtigos.ReadOnly = True
            DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            '! Visual do DGV
            DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None 'remove borda de baixo
            DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None 'remove borda do lado esquerdo
            DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None 'remove borda do lado direito

            ' The family grid is not reloaded in this branch, so this selects whatever families it
            ' already holds.
            DGVFamilias.SelectAll()
        Else
            PBChkVer.Visible = False
            TxtProcurarFamilias.Text = ""
            '! Preencher dataGridView
            Dim cmd As SqlClient.SqlCommand
            Dim SDA As SqlClient.SqlDataAdapter
            Dim CMB As SqlClient.SqlCommandBuilder
            Dim DS As DataSet
            Dim table As DataTable
            Dim FamiliasTable As String = "FAMILIAS"
            Dim ConnString As String = ClsLigacaoSql.StrQueryLig
            Dim Sql As String
            Sql = "SELECT CODFAMILIA, NOMEFAMILIA FROM " &
                FamiliasTable &
                " WITH (NOLOCK) " &
                "WHERE CODEMPRESA = @CodEmpresa"

            Dim sqlConnection1 As New SqlConnection(ConnString)
            Try
            sqlConnection1.Open()
            cmd = New SqlCommand(Sql, sqlConnection1)
            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            SDA = New SqlDataAdapter(cmd)
            CMB = New SqlCommandBuilder(SDA)
            DS = New DataSet
            SDA.Fill(DS, FamiliasTable)
            table = DS.Tables(FamiliasTable)
            Finally
            sqlConnection1.Close()
            sqlConnection1.Dispose()
            End Try
            DGVFamilias.DataSource = DS.Tables(FamiliasTable)
            DGVFamilias.ReadOnly = True
            DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            '! Visual do DGV
            DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None 'remove borda de baixo
            DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None 'remove borda do lado esquerdo
            DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None 'remove borda do lado direito


            ' Both grids take the same DataTable, so they show the same rows and, sharing the
            ' form's binding context, move their current row together.
            DGVFamiliasEscolha.DataSource = DS.Tables(FamiliasTable)
            DGVFamiliasEscolha.ReadOnly = True
            DGVFamiliasEscolha.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            '! Visual do DGV
            DGVFamiliasEscolha.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None 'remove borda de baixo
            DGVFamiliasEscolha.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None 'remove borda do lado esquerdo
            DGVFamiliasEscolha.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None 'remove borda do lado direito


            ' This calls the handler directly with no event arguments, so that handler must not
            ' read e.
            DGVFamilias_CellContentClick(DGVFamilias, Nothing)

            ' Rows only exist after binding, so heights of 30 are set here and not in the
            ' designer.
            For l As Integer = 0 To DGVFamilias.Rows.Count - 1 Step 1
                With DGVFamilias.Rows(l)
                    .Height = 30
                End With

            Next
            ' Binding selects the first row by default, so the selection is cleared after the
            ' heights are set.
            DGVFamilias.ClearSelection()
        End If
    End Sub
    Private Sub PBChkVer_Click(sender As Object, e As EventArgs) Handles PBChkVer.Click
        ' When the box was ticked, this already raises CheckedChanged; the direct call then runs
        ' the unticked branch again.
        ChkTodas.Checked = False
        ChkTodas_CheckedChanged(ChkTodas, Nothing)
    End Sub
    Private Sub TxtProcurarFamilias_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtProcurarFamilias.KeyPress
    End Sub
    Private Sub DGVArtigos_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVArtigos.KeyDown
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then    'se a tecla pressionada for o a tecla Tab Or a tecla Delete
            e.Handled = True   'Então Handled é igual a verdadeiro que corresponde a tecla não funcionar
        End If
    End Sub
    Private Sub DGVFamilias_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVFamilias.KeyDown
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then    'se a tecla pressionada for o a tecla Tab Or a tecla Delete
            e.Handled = True   'Então Handled é igual a verdadeiro que corresponde a tecla não funcionar
        End If
    End Sub
    Private Sub TxtProcurarFamilias_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtProcurarFamilias.KeyDown
    End Sub
    Private Sub CmbUnidades_Leave(sender As Object, e As EventArgs) Handles CmbUnidades.Leave
        TxtPreco1.Select()
    End Sub
    Private Sub DGVFamilias_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellClick
        ' After the first click, every second click only resets ccc to 1 and leaves the selection
        ' as it is; the clicks in between highlight the clicked row and raise ccc to 2.
        If ccc = 2 Then
            ccc = 1
        Else
            ' If there is no current cell, control jumps to err_, so the selection and ccc stay
            ' unchanged.
            On Error GoTo err_
            Dim I As Integer = DGVFamilias.CurrentCell.RowIndex
            Dim str As String = I
            '! Muda de cor ao selecionares
            DGVFamilias.ClearSelection()
            DGVFamilias.Rows(str).Selected = True
            vvv = str
            ccc += 1

err_:

        End If
    End Sub
End Class
