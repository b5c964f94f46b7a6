Imports System.Data.SqlClient
Partial Public Class FrmNutrientes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the nutrient whose Numero equals TxtCodigo for the current company, after the user
    ''' confirms. It then reloads that company's list into DGVNutrientes, updates the count label,
    ''' and clears every input field when no rows remain.
    ''' </summary>
    Private Sub PBEliminar_Click(sender As System.Object, e As System.EventArgs) Handles PBEliminar.Click
        Dim Nomtabela As String
        Dim bdada As String
        ' This fixed table name is used in every query and as the DataSet table name, so the
        ' Tables lookups depend on it.
        Nomtabela = "NUTRIENTES"
        ' Both Initial Catalog and database are given; they name the same setting, and the later
        ' value, BaseDados, is the one used. With Pooling=False every Open makes a new physical
        ' connection.
        bdada = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados & ""
        Dim SELECCIONALINHA As New SqlClient.SqlConnection(bdada)
        SELECCIONALINHA.Open()
        ' The row is filtered by both Numero and CODEMPRESA, so a code that exists only under
        ' another company is reported as not found. NOLOCK lets this check see uncommitted rows.
        Dim Comando As New SqlClient.SqlCommand("SELECT * FROM " & Nomtabela & " WITH(NOLOCK) WHERE Numero = @Numero AND CODEMPRESA = " & NEmpresa().ToString, SELECCIONALINHA)
        Comando.Parameters.AddWithValue("@Numero", TxtCodigo.Text)
        Dim Resultado As SqlClient.SqlDataReader
        Resultado = Comando.ExecuteReader()
        ' Only the existence of a matching row is used; no column of the reader is read.
        If Resultado.HasRows Then
            Dim Simples As Integer
            ' Any answer other than Yes skips the delete.
            Simples = MsgBox(ClsIdioma.Traducoes("Deseja Eliminar o Nutriente ").ToString & TxtCodigo.Text & " ?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO"))
            If Simples = MsgBoxResult.Yes Then
                ' The reader from the existence check is still open on this connection. Closing
                ' the connection closes the reader before the delete runs on its own connection.
                SELECCIONALINHA.Close()
                ' The delete uses a new connection, opened just before the command runs.
                Dim bdadaEliminar As New SqlClient.SqlConnection(bdada)
                Dim queryEliminar As New SqlClient.SqlCommand("DELETE FROM " & Nomtabela & " WHERE Numero = @Numero AND CODEMPRESA = " & NEmpresa().ToString, bdadaEliminar)
                queryEliminar.Parameters.AddWithValue("@Numero", TxtCodigo.Text)
                bdadaEliminar.Open()
                ' Every row matching both the code and the company is removed. The count of
                ' affected rows is not checked, and the reload that follows runs either way.
                queryEliminar.ExecuteNonQuery()
                bdadaEliminar.Close()
                Dim daEliminar As SqlCommand
                Dim dataAdapterEliminar As SqlDataAdapter
                Dim dsEliminar As DataSet
                Dim dtEliminar As DataTable
                Dim sourceEliminar As Integer = 0
                ' The translated texts become unquoted column aliases. Each translation must be a
                ' valid SQL identifier, or the SELECT fails. The grid headers follow the current
                ' language.
                Dim V1 = ClsIdioma.Traducoes("Código").ToString
                Dim V2 = ClsIdioma.Traducoes("Descrição").ToString
                Dim V3 = ClsIdioma.Traducoes("Enviar").ToString
                Dim connectionStringEliminar As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados & ""
                ' Only the current company's rows are loaded, so the count shown is per company.
                Dim sqlSelectEliminar As String = "SELECT NUMERO AS " & V1 & " , DESIGNACAO as " & V2 & " , ENVIAR AS " & V3 & " FROM " & Nomtabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa().ToString
                Dim connectionEliminar As SqlConnection
                connectionEliminar = New SqlConnection(connectionStringEliminar)
                connectionEliminar.Open()
                daEliminar = New SqlCommand(sqlSelectEliminar, connectionEliminar)
                dataAdapterEliminar = New SqlDataAdapter(daEliminar)
                Dim commandBuilderEliminar = New SqlCommandBuilder(dataAdapterEliminar)
                dsEliminar = New DataSet()
                dataAdapterEliminar.Fill(dsEliminar, Nomtabela)
                dtEliminar = dsEliminar.Tables(Nomtabela)
                connectionEliminar.Close()
                connectionEliminar.Dispose()
                With DGVNutrientes
                    ' Binding the freshly filled table replaces the previous grid contents, so the
                    ' deleted row disappears without any local row removal.
                    .DataSource = dsEliminar.Tables(Nomtabela)
                    .ReadOnly = True
                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    .AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    .AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    .AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                End With
                ' The row count is read after binding, so it reflects the reloaded data rather
                ' than the old grid.
                sourceEliminar = DGVNutrientes.Rows.Count
                ' The Integer is assigned to Text through implicit conversion, so this file
                ' depends on Option Strict being Off.
                LblContador.Text = sourceEliminar
                ' Focus returns to the search box so the user can search again straight away.
                TxtProcurar.Select()
            End If

            'LIMPAR CAMPOS
            If DGVNutrientes.RowCount > 0 Then
                ' This branch runs whether or not the user confirmed, so a declined delete still
                ' reloads the grid from the database and then applies FormatarGrid, which the
                ' confirmed path above does not call.
                Dim da6 As SqlCommand
                Dim dataAdapter6 As SqlDataAdapter
                Dim commandBuilder6 As SqlCommandBuilder
                Dim ds6 As DataSet
                Dim dt6 As DataTable
                Dim source6 As Long = 0
                Dim V1 = ClsIdioma.Traducoes("Código").ToString
                Dim V2 = ClsIdioma.Traducoes("Descrição").ToString
                Dim V3 = ClsIdioma.Traducoes("Enviar").ToString
                Dim connectionString6 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados & ""
                Dim sqlSelect6 As String = "SELECT NUMERO AS " & V1 & " , DESIGNACAO as " & V2 & " , ENVIAR AS " & V3 & " FROM " & Nomtabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa().ToString
                Dim connection6 As SqlConnection
                connection6 = New SqlConnection(connectionString6)
                connection6.Open()
                da6 = New SqlCommand(sqlSelect6, connection6)
                dataAdapter6 = New SqlDataAdapter(da6)
                commandBuilder6 = New SqlCommandBuilder(dataAdapter6)
                ds6 = New DataSet()
                dataAdapter6.Fill(ds6, Nomtabela)
                dt6 = ds6.Tables(Nomtabela)
                connection6.Close()
                connection6.Dispose()
                With DGVNutrientes
                    .DataSource = ds6.Tables(Nomtabela)
                    .ReadOnly = True
                    .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                    .AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                    .AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                    .AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                End With
                source6 = DGVNutrientes.Rows.Count
                LblContador.Text = source6
                TxtProcurar.Select()
                FormatarGrid(DGVNutrientes)
            Else
                ' The reload found no rows for this company. The fields still show the deleted
                ' record, so they are emptied here.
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

                'VALOR 1 E 2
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

                ' Resetting the checkbox completes the blank state, together with the cleared text
                ' fields.
                ChkEnviar.Checked = False
            End If
        Else
            ' Nothing is deleted when the code has no row for this company. The check after this
            ' If still runs.
            MsgBox(ClsIdioma.Traducoes("Não existem registos para eliminar!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If
        SELECCIONALINHA.Close()

        ' This check runs on every path, including when the code was not found. When the company
        ' has no nutrients, the fields are cleared a second time and the empty grid is rebound and
        ' formatted.
        If DGVNutrientes.RowCount = 0 Then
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

            'VALOR 1 E 2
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

            ChkEnviar.Checked = False
            Dim da4 As SqlCommand
            Dim dataAdapter4 As SqlDataAdapter
            Dim commandBuilder4 As SqlCommandBuilder
            Dim ds4 As DataSet
            Dim dt4 As DataTable
            Dim source4 As Long = 0
            Dim V1 = ClsIdioma.Traducoes("Código").ToString
            Dim V2 = ClsIdioma.Traducoes("Descrição").ToString
            Dim V3 = ClsIdioma.Traducoes("Enviar").ToString
            Dim connectionString4 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados & ""
            Dim sqlSelect4 As String = "SELECT NUMERO AS " & V1 & " , DESIGNACAO as " & V2 & " , ENVIAR AS " & V3 & " FROM " & Nomtabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa().ToString
            Dim connection4 As SqlConnection
            connection4 = New SqlConnection(connectionString4)
            connection4.Open()
            da4 = New SqlCommand(sqlSelect4, connection4)
            dataAdapter4 = New SqlDataAdapter(da4)
            commandBuilder4 = New SqlCommandBuilder(dataAdapter4)
            ds4 = New DataSet()
            dataAdapter4.Fill(ds4, Nomtabela)
            dt4 = ds4.Tables(Nomtabela)
            connection4.Close()
            connection4.Dispose()
            With DGVNutrientes
                .DataSource = ds4.Tables(Nomtabela)
                .ReadOnly = True
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                .AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                .AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            End With
            source4 = DGVNutrientes.Rows.Count
            LblContador.Text = source4
            TxtProcurar.Select()
            FormatarGrid(DGVNutrientes)
        End If
    End Sub

    ''' <summary>
    ''' Saves the nutrient on screen for the current company, as its twin FrmIngredientes'
    ''' PBGuardar_Click does: no row with that number inserts (a blank number takes the highest plus
    ''' one, and a new nutrient is marked to send), an existing row updates (Enviar follows ChkEnviar).
    ''' The boxes are those DGVNutrientes_CellEnter fills: Txt0..Txt19 are TxtV1..TxtV20, Val_a0..
    ''' Val_a19 the pairs TxtV1_1, TxtV1_2 .. TxtV10_2 and Val_b0..Val_b19 the pairs TxtV11_1 .. TxtV20_2.
    ''' </summary>
    Private Sub PBGuardar_Click(sender As Object, e As EventArgs) Handles PBGuardar.Click
        Dim Tabela As String = "NUTRIENTES"
        Dim cString As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim Existe As Boolean
        Using con As New SqlConnection(cString)
            con.Open()
            Dim cmd As New SqlCommand("SELECT COUNT(*) FROM " & Tabela & " WITH(NOLOCK) WHERE NUMERO = @NumeroAtual AND CODEMPRESA = @CodEmpresa", con)
            cmd.Parameters.AddWithValue("@NumeroAtual", Trim(TxtCodigo.Text))
            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            Existe = cmd.ExecuteScalar() > 0

            If Trim(TxtCodigo.Text) <> "" Then
                cmd.Parameters.AddWithValue("@Numero", Trim(TxtCodigo.Text))
            Else
                cmd.CommandText = "SELECT ISNULL(MAX(NUMERO), 0) + 1 FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
                cmd.Parameters.AddWithValue("@Numero", cmd.ExecuteScalar())
            End If
            Dim Colunas As New List(Of String) From {"Designacao", "Designacao2", "Mod_a", "Mod_b", "Enviar"}
            cmd.Parameters.AddWithValue("@Designacao", TxtDescricao1.Text)
            cmd.Parameters.AddWithValue("@Designacao2", TxtDescricao2.Text)
            cmd.Parameters.AddWithValue("@Mod_a", TxtDescricao3.Text)
            cmd.Parameters.AddWithValue("@Mod_b", TxtDescricao4.Text)
            cmd.Parameters.AddWithValue("@Enviar", If(Existe, If(ChkEnviar.Checked, 1, 0), 1))
            For n = 0 To 19
                Colunas.AddRange({"Txt" & n, "Val_a" & n, "Val_b" & n})
                cmd.Parameters.AddWithValue("@Txt" & n, Controls.Find("TxtV" & (n + 1), True)(0).Text)
                cmd.Parameters.AddWithValue("@Val_a" & n, Controls.Find("TxtV" & (n \ 2 + 1) & "_" & (n Mod 2 + 1), True)(0).Text)
                cmd.Parameters.AddWithValue("@Val_b" & n, Controls.Find("TxtV" & (n \ 2 + 11) & "_" & (n Mod 2 + 1), True)(0).Text)
            Next

            If Existe = False Then
                cmd.CommandText = "INSERT INTO " & Tabela & " (CodEmpresa,Numero," & String.Join(",", Colunas) & ") VALUES (@CodEmpresa,@Numero,@" & String.Join(",@", Colunas) & ")"
            Else
                cmd.CommandText = "UPDATE " & Tabela & " SET Numero = @Numero, " & String.Join(", ", Colunas.Select(Function(c) c & " = @" & c)) & " WHERE NUMERO = @NumeroAtual AND CODEMPRESA = @CodEmpresa"
            End If
            cmd.ExecuteNonQuery()
        End Using

        ' The Load fills the grid, the counter and the column formats again; it does not read e.
        FrmNutrientes_Load(Me, Nothing)
        If Existe = False Then
            MsgBox(ClsIdioma.Traducoes("Nutriente inserido com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        Else
            MsgBox(ClsIdioma.Traducoes("Nutriente alterado com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If
        TCIngredientes.SelectedIndex = 0
    End Sub

    ' The box being edited turns white; leaving it gives back the designer's Gainsboro.
    Private Sub TxtCodigo_Enter(sender As Object, e As EventArgs) Handles TxtCodigo.Enter, TxtDescricao1.Enter, TxtDescricao2.Enter,
        TxtDescricao3.Enter, TxtDescricao4.Enter
        CType(sender, TextBox).BackColor = Color.White
    End Sub

    Private Sub TxtCodigo_Leave(sender As Object, e As EventArgs) Handles TxtCodigo.Leave, TxtDescricao1.Leave, TxtDescricao2.Leave,
        TxtDescricao3.Leave, TxtDescricao4.Leave
        CType(sender, TextBox).BackColor = Color.Gainsboro
    End Sub

    ' Enter and Down move to the next box, Up to the previous one.
    Private Sub TxtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodigo.KeyDown, TxtDescricao1.KeyDown,
        TxtDescricao2.KeyDown, TxtDescricao3.KeyDown, TxtDescricao4.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub
End Class
