Partial Public Class FrmIngredientes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the ingredient in TxtCodigo for the current company. If no row matches, a new row is
    ''' inserted; otherwise the existing row is updated. Both paths then reload DGVIngredientes,
    ''' update the row count, confirm with a message and switch to the first tab.
    ''' </summary>
    Private Sub PBGuardar_Click(sender As Object, e As EventArgs) Handles PBGuardar.Click
        Dim NTabela As String
        Dim ValorEnviar As Integer
        ' This table name is used by every query below and as the DataSet table name, so the grid
        ' binding at the end depends on it too.
        NTabela = "INGREDIENTES"
        Dim conntext As SqlClient.SqlConnection
        Dim cmd As SqlClient.SqlCommand
        Dim reader As SqlClient.SqlDataReader
        ' With Pooling=False every Open creates a new physical connection. The connection is
        ' opened several times in this method, so each open is a full connect.
        Dim cString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" + BaseDados
        Dim SQLConsulta As String
        conntext = New SqlClient.SqlConnection(cString)
        ' Only the code is sent as a parameter. The company number comes from NEmpresa() and is
        ' joined into the text, so the lookup covers only the current company.
        SQLConsulta = "SELECT * FROM " & NTabela & " WITH(NOLOCK) WHERE Numero = @NumeroProcura AND CODEMPRESA = " & NEmpresa()
        'Abre a Conexao
        conntext.Open()
        cmd = New SqlClient.SqlCommand(SQLConsulta, conntext)
        ' The lookup uses the trimmed, upper-cased code. If the box is empty, it searches for an
        ' empty Numero.
        cmd.Parameters.Add("@NumeroProcura", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text).ToUpper
        reader = cmd.ExecuteReader
        ' HasRows only tells whether a match exists; no row is read. Closing the connection also
        ' closes the open reader. The same connection is then reopened for the write, because it
        ' cannot run another command while the reader is open.
        If reader.HasRows = False Then  'SE NAO existir dados o Codigo inserido fecha conexao e insere novo registo
            conntext.Close()
            ' SqlClient matches parameters by name, so the order in which they are added below
            ' does not need to follow the column list.
            Dim cmdInsertText As New SqlClient.SqlCommand("INSERT INTO " & NTabela & "(CodEmpresa,Numero,Designacao,Enviar,Txt1,Txt2,Txt3,Txt4,Txt5,Txt6,Txt7,Txt8,Txt9,Txt10,Txt11,Txt12,Txt13,Txt14,Txt15,Txt16,Txt17,Txt18,Txt19,Txt20,Txt21,Txt22,Txt23,Txt24,Txt25,Txt26,Txt27,Txt28,Txt29,Txt30,Txt31,Txt32,Txt33,Txt34,Txt35,Txt36,Txt37,Txt38,Txt39,Txt40) Values (@CodEmpresa,@Numero,@Designacao,@Enviar, @Txt1,@Txt2,@Txt3,@Txt4,@Txt5,@Txt6,@Txt7,@Txt8,@Txt9,@Txt10,@Txt11,@Txt12,@Txt13,@Txt14,@Txt15,@Txt16,@Txt17,@Txt18,@Txt19,@Txt20,@Txt21,@Txt22,@Txt23,@Txt24,@Txt25,@Txt26,@Txt27,@Txt28,@Txt29,@Txt30,@Txt31,@Txt32,@Txt33,@Txt34,@Txt35,@Txt36,@Txt37,@Txt38,@Txt39,@Txt40)", conntext)
            'SE NAO existir Codigo insere automático
            If TxtCodigo.Text.Trim <> "" Then
                ' The code is stored trimmed. It is not upper-cased here, unlike in the lookup.
                cmdInsertText.Parameters.Add("Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
            Else
                ' When the code box is empty, the new number is one more than what
                ' MAXIngredientes() returns. For example, 57 gives 58. It is sent as VarChar like
                ' a typed code.
                cmdInsertText.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXIngredientes() + 1
            End If
            cmdInsertText.Parameters.Add("CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            cmdInsertText.Parameters.Add("Designacao", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)
            ' A new record always gets Enviar = 1, whatever ChkEnviar shows. Only the update path
            ' reads the checkbox.
            cmdInsertText.Parameters.Add("Enviar", SqlDbType.Int).Value = 1

            ' The forty text fields are saved exactly as typed, with no trimming, and as NVarChar.
            ' Designacao is trimmed and sent as VarChar.
            cmdInsertText.Parameters.Add("Txt1", SqlDbType.NVarChar).Value = TxtV1.Text
            cmdInsertText.Parameters.Add("Txt2", SqlDbType.NVarChar).Value = TxtV2.Text
            cmdInsertText.Parameters.Add("Txt3", SqlDbType.NVarChar).Value = TxtV3.Text
            cmdInsertText.Parameters.Add("Txt4", SqlDbType.NVarChar).Value = TxtV4.Text
            cmdInsertText.Parameters.Add("Txt5", SqlDbType.NVarChar).Value = TxtV5.Text
            cmdInsertText.Parameters.Add("Txt6", SqlDbType.NVarChar).Value = TxtV6.Text
            cmdInsertText.Parameters.Add("Txt7", SqlDbType.NVarChar).Value = TxtV7.Text
            cmdInsertText.Parameters.Add("Txt8", SqlDbType.NVarChar).Value = TxtV8.Text
            cmdInsertText.Parameters.Add("Txt9", SqlDbType.NVarChar).Value = TxtV9.Text
            cmdInsertText.Parameters.Add("Txt10", SqlDbType.NVarChar).Value = TxtV10.Text
            cmdInsertText.Parameters.Add("Txt11", SqlDbType.NVarChar).Value = TxtV11.Text
            cmdInsertText.Parameters.Add("Txt12", SqlDbType.NVarChar).Value = TxtV12.Text
            cmdInsertText.Parameters.Add("Txt13", SqlDbType.NVarChar).Value = TxtV13.Text
            cmdInsertText.Parameters.Add("Txt14", SqlDbType.NVarChar).Value = TxtV14.Text
            cmdInsertText.Parameters.Add("Txt15", SqlDbType.NVarChar).Value = TxtV15.Text
            cmdInsertText.Parameters.Add("Txt16", SqlDbType.NVarChar).Value = TxtV16.Text
            cmdInsertText.Parameters.Add("Txt17", SqlDbType.NVarChar).Value = TxtV17.Text
            cmdInsertText.Parameters.Add("Txt18", SqlDbType.NVarChar).Value = TxtV18.Text
            cmdInsertText.Parameters.Add("Txt19", SqlDbType.NVarChar).Value = TxtV19.Text
            cmdInsertText.Parameters.Add("Txt20", SqlDbType.NVarChar).Value = TxtV20.Text
            cmdInsertText.Parameters.Add("Txt21", SqlDbType.NVarChar).Value = TxtV21.Text
            cmdInsertText.Parameters.Add("Txt22", SqlDbType.NVarChar).Value = TxtV22.Text
            cmdInsertText.Parameters.Add("Txt23", SqlDbType.NVarChar).Value = TxtV23.Text
            cmdInsertText.Parameters.Add("Txt24", SqlDbType.NVarChar).Value = TxtV24.Text
            cmdInsertText.Parameters.Add("Txt25", SqlDbType.NVarChar).Value = TxtV25.Text
            cmdInsertText.Parameters.Add("Txt26", SqlDbType.NVarChar).Value = TxtV26.Text
            cmdInsertText.Parameters.Add("Txt27", SqlDbType.NVarChar).Value = TxtV27.Text
            cmdInsertText.Parameters.Add("Txt28", SqlDbType.NVarChar).Value = TxtV28.Text
            cmdInsertText.Parameters.Add("Txt29", SqlDbType.NVarChar).Value = TxtV29.Text
            cmdInsertText.Parameters.Add("Txt30", SqlDbType.NVarChar).Value = TxtV30.Text
            cmdInsertText.Parameters.Add("Txt31", SqlDbType.NVarChar).Value = TxtV31.Text
            cmdInsertText.Parameters.Add("Txt32", SqlDbType.NVarChar).Value = TxtV32.Text
            cmdInsertText.Parameters.Add("Txt33", SqlDbType.NVarChar).Value = TxtV33.Text
            cmdInsertText.Parameters.Add("Txt34", SqlDbType.NVarChar).Value = TxtV34.Text
            cmdInsertText.Parameters.Add("Txt35", SqlDbType.NVarChar).Value = TxtV35.Text
            cmdInsertText.Parameters.Add("Txt36", SqlDbType.NVarChar).Value = TxtV36.Text
            cmdInsertText.Parameters.Add("Txt37", SqlDbType.NVarChar).Value = TxtV37.Text
            cmdInsertText.Parameters.Add("Txt38", SqlDbType.NVarChar).Value = TxtV38.Text
            cmdInsertText.Parameters.Add("Txt39", SqlDbType.NVarChar).Value = TxtV39.Text
            cmdInsertText.Parameters.Add("Txt40", SqlDbType.NVarChar).Value = TxtV40.Text
            ' The connection was closed after the lookup, so it must be reopened before the insert
            ' can run.
            conntext.Open()
            cmdInsertText.ExecuteNonQuery()
            conntext.Close()
            ' conntext is disposed here and not used again. The grid reload below builds its own
            ' connection.
            conntext.Dispose()
            'Volta Carregar o DataGrid para mostrar as alterações----------------------------
            'insere a conexao 
            Dim cnnString As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            'insere a procura
            Dim selStr As String = ("SELECT * FROM " & NTabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa())
            Dim cn As New SqlClient.SqlConnection(cnnString)
            Dim cmd1 As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            Dim cb As SqlClient.SqlCommandBuilder
            Dim ds As DataSet
            Dim dt As DataTable

            Dim iCount As Integer = 0


            cn.Open()
            cmd1 = New SqlClient.SqlCommand(selStr, cn)
            da = New SqlClient.SqlDataAdapter(cmd1)
            cb = New SqlClient.SqlCommandBuilder(da)
            ds = New DataSet
            ' Fill loads all rows of the current company into a table named after NTabela. The
            ' grid is bound to that table below.
            da.Fill(ds, NTabela)
            dt = ds.Tables(NTabela)

            cn.Close()
            cn.Dispose()

            ' Binding to a new DataSet replaces what the grid showed before, so the new record
            ' appears without a separate refresh.
            DGVIngredientes.DataSource = ds.Tables(NTabela)
            DGVIngredientes.ReadOnly = True
            DGVIngredientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            DGVIngredientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVIngredientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVIngredientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            ' The count is taken from the grid after binding, so it follows the rows loaded for
            ' the current company.
            iCount = Me.DGVIngredientes.Rows.Count

            ' The Integer is converted to text when it is assigned to the label.
            LblContador.Text = iCount
            ' Focus goes back to the search box so the user can look up the next ingredient
            ' straight away.
            TxtProcurar.Select()

            'Fim Carregar o DataGrid para mostrar as alterações----------------------------------------------
            MsgBox(ClsIdioma.Traducoes("Ingrediente inserido com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            ' Index 0 is the first tab of TCIngredientes. The user is returned there after a
            ' successful save.
            TCIngredientes.SelectedIndex = 0
        Else
            'Se Existir dados faz Update
            conntext.Close()
            Dim cmdSaveText As New SqlClient.SqlCommand("UPDATE " & NTabela & " SET CodEmpresa = @CodEmpresa, Numero = @Numero, Designacao = @Designacao, Enviar = @Enviar, Txt1 = @Txt1, Txt2 = @Txt2, Txt3 = @Txt3, Txt4 = @Txt4, Txt5 = @Txt5, Txt6 = @Txt6, Txt7 = @Txt7, Txt8 = @Txt8, Txt9 = @Txt9 , Txt10 = @Txt10,Txt11 = @Txt11, Txt12 = @Txt12, Txt13 = @Txt13, Txt14 = @Txt14, Txt15 = @Txt15, Txt16 = @Txt16, Txt17 = @Txt17, Txt18 = @Txt18, Txt19 = @Txt19 , Txt20 = @Txt20,Txt21 = @Txt21, Txt22 = @Txt22, Txt23 = @Txt23, Txt24 = @Txt24, Txt25 = @Txt25, Txt26 = @Txt26, Txt27 = @Txt27, Txt28 = @Txt28, Txt29 = @Txt29 , Txt30 = @Txt30,Txt31 = @Txt31, Txt32 = @Txt32, Txt33 = @Txt33, Txt34 = @Txt34, Txt35 = @Txt35, Txt36 = @Txt36, Txt37 = @Txt37, Txt38 = @Txt38, Txt39 = @Txt39 , Txt40 = @Txt40 WHERE Numero = @NumeroAtual AND CodEmpresa = @CodEmpresa", conntext)
            ' This identifies the row to change, using the trimmed code as typed.
            cmdSaveText.Parameters.Add("@NumeroAtual", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
            cmdSaveText.Parameters.Add("@CodEmpresa", SqlDbType.VarChar).Value = NEmpresa()
            ' Numero is written back as the same trimmed code. Only when the box is empty would it
            ' take the next number from MAXIngredientes().
            If TxtCodigo.Text.Trim <> "" Then
                cmdSaveText.Parameters.Add("Numero", SqlDbType.VarChar).Value = Trim(TxtCodigo.Text)
            Else
                cmdSaveText.Parameters.Add("Numero", SqlDbType.VarChar).Value = MAXIngredientes() + 1
            End If
            cmdSaveText.Parameters.Add("@Designacao", SqlDbType.VarChar).Value = Trim(TxtDescricao.Text)

            ' Unlike the insert, an update takes the send flag from the checkbox: checked gives 1,
            ' unchecked gives 0.
            If ChkEnviar.Checked = True Then
                ValorEnviar = 1
            Else
                ValorEnviar = 0
            End If
            ' Enviar is sent as Bit here, while the insert sends it as Int. Both carry 1 or 0.
            cmdSaveText.Parameters.Add("Enviar", SqlDbType.Bit).Value = ValorEnviar

            ' The text fields are stored untrimmed and as NVarChar, the same as in the insert.
            cmdSaveText.Parameters.Add("@Txt1", SqlDbType.NVarChar).Value = TxtV1.Text
            cmdSaveText.Parameters.Add("@Txt2", SqlDbType.NVarChar).Value = TxtV2.Text
            cmdSaveText.Parameters.Add("@Txt3", SqlDbType.NVarChar).Value = TxtV3.Text
            cmdSaveText.Parameters.Add("@Txt4", SqlDbType.NVarChar).Value = TxtV4.Text
            cmdSaveText.Parameters.Add("@Txt5", SqlDbType.NVarChar).Value = TxtV5.Text
            cmdSaveText.Parameters.Add("@Txt6", SqlDbType.NVarChar).Value = TxtV6.Text
            cmdSaveText.Parameters.Add("@Txt7", SqlDbType.NVarChar).Value = TxtV7.Text
            cmdSaveText.Parameters.Add("@Txt8", SqlDbType.NVarChar).Value = TxtV8.Text
            cmdSaveText.Parameters.Add("@Txt9", SqlDbType.NVarChar).Value = TxtV9.Text
            cmdSaveText.Parameters.Add("@Txt10", SqlDbType.NVarChar).Value = TxtV10.Text
            cmdSaveText.Parameters.Add("@Txt11", SqlDbType.NVarChar).Value = TxtV11.Text
            cmdSaveText.Parameters.Add("@Txt12", SqlDbType.NVarChar).Value = TxtV12.Text
            cmdSaveText.Parameters.Add("@Txt13", SqlDbType.NVarChar).Value = TxtV13.Text
            cmdSaveText.Parameters.Add("@Txt14", SqlDbType.NVarChar).Value = TxtV14.Text
            cmdSaveText.Parameters.Add("@Txt15", SqlDbType.NVarChar).Value = TxtV15.Text
            cmdSaveText.Parameters.Add("@Txt16", SqlDbType.NVarChar).Value = TxtV16.Text
            cmdSaveText.Parameters.Add("@Txt17", SqlDbType.NVarChar).Value = TxtV17.Text
            cmdSaveText.Parameters.Add("@Txt18", SqlDbType.NVarChar).Value = TxtV18.Text
            cmdSaveText.Parameters.Add("@Txt19", SqlDbType.NVarChar).Value = TxtV19.Text
            cmdSaveText.Parameters.Add("@Txt20", SqlDbType.NVarChar).Value = TxtV20.Text
            cmdSaveText.Parameters.Add("@Txt21", SqlDbType.NVarChar).Value = TxtV21.Text
            cmdSaveText.Parameters.Add("@Txt22", SqlDbType.NVarChar).Value = TxtV22.Text
            cmdSaveText.Parameters.Add("@Txt23", SqlDbType.NVarChar).Value = TxtV23.Text
            cmdSaveText.Parameters.Add("@Txt24", SqlDbType.NVarChar).Value = TxtV24.Text
            cmdSaveText.Parameters.Add("@Txt25", SqlDbType.NVarChar).Value = TxtV25.Text
            cmdSaveText.Parameters.Add("@Txt26", SqlDbType.NVarChar).Value = TxtV26.Text
            cmdSaveText.Parameters.Add("@Txt27", SqlDbType.NVarChar).Value = TxtV27.Text
            cmdSaveText.Parameters.Add("@Txt28", SqlDbType.NVarChar).Value = TxtV28.Text
            cmdSaveText.Parameters.Add("@Txt29", SqlDbType.NVarChar).Value = TxtV29.Text
            cmdSaveText.Parameters.Add("@Txt30", SqlDbType.NVarChar).Value = TxtV30.Text
            cmdSaveText.Parameters.Add("@Txt31", SqlDbType.NVarChar).Value = TxtV31.Text
            cmdSaveText.Parameters.Add("@Txt32", SqlDbType.NVarChar).Value = TxtV32.Text
            cmdSaveText.Parameters.Add("@Txt33", SqlDbType.NVarChar).Value = TxtV33.Text
            cmdSaveText.Parameters.Add("@Txt34", SqlDbType.NVarChar).Value = TxtV34.Text
            cmdSaveText.Parameters.Add("@Txt35", SqlDbType.NVarChar).Value = TxtV35.Text
            cmdSaveText.Parameters.Add("@Txt36", SqlDbType.NVarChar).Value = TxtV36.Text
            cmdSaveText.Parameters.Add("@Txt37", SqlDbType.NVarChar).Value = TxtV37.Text
            cmdSaveText.Parameters.Add("@Txt38", SqlDbType.NVarChar).Value = TxtV38.Text
            cmdSaveText.Parameters.Add("@Txt39", SqlDbType.NVarChar).Value = TxtV39.Text
            cmdSaveText.Parameters.Add("@Txt40", SqlDbType.NVarChar).Value = TxtV40.Text
            conntext.Open()
            ' The update runs on the reopened connection. The connection is then closed and
            ' disposed, and the reload uses its own connection.
            cmdSaveText.ExecuteNonQuery()
            conntext.Close()
            conntext.Dispose()

            'Volta Carregar o DataGrid para mostrar as alterações----------------------------
            'insere a conexao 
            Dim cnnString As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            'insere a procura
            Dim selStr As String = ("SELECT * FROM " & NTabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa())
            Dim cn As New SqlClient.SqlConnection(cnnString)
            Dim cmd1 As SqlClient.SqlCommand
            Dim da As SqlClient.SqlDataAdapter
            Dim cb As SqlClient.SqlCommandBuilder
            Dim ds As DataSet
            Dim dt As DataTable

            Dim iCount As Integer = 0


            cn.Open()
            cmd1 = New SqlClient.SqlCommand(selStr, cn)
            da = New SqlClient.SqlDataAdapter(cmd1)
            cb = New SqlClient.SqlCommandBuilder(da)
            ds = New DataSet
            ' This reload is the same as in the insert path, so a change to how the grid is loaded
            ' has to be made in both places.
            da.Fill(ds, NTabela)
            dt = ds.Tables(NTabela)

            cn.Close()
            cn.Dispose()

            DGVIngredientes.DataSource = ds.Tables(NTabela)
            DGVIngredientes.ReadOnly = True
            DGVIngredientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            DGVIngredientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVIngredientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVIngredientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            ' The row count is read from the grid after the new binding, the same as after an
            ' insert.
            iCount = Me.DGVIngredientes.Rows.Count

            LblContador.Text = iCount
            TxtProcurar.Select()

            'Fim Carregar o DataGrid para mostrar as alterações----------------------------------------------

            MsgBox(ClsIdioma.Traducoes("Ingrediente alterado com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
            ' As after an insert, the form returns to the first tab.
            TCIngredientes.SelectedIndex = 0
        End If


    End Sub

    ''' <summary>
    ''' Each TxtV box has a handler that shows its current character count in the matching LblV
    ''' label. TextChanged also fires when the text is set from code, so the label follows loaded
    ''' values as well as typing.
    ''' </summary>
    Private Sub TxtV1_TextChanged(sender As Object, e As EventArgs) Handles TxtV1.TextChanged
        LblV1.Text = TxtV1.Text.Length
    End Sub

    Private Sub TxtV2_TextChanged(sender As Object, e As EventArgs) Handles TxtV2.TextChanged
        LblV2.Text = TxtV2.Text.Length
    End Sub

    Private Sub TxtV3_TextChanged(sender As Object, e As EventArgs) Handles TxtV3.TextChanged
        LblV3.Text = TxtV3.Text.Length
    End Sub

    Private Sub TxtV4_TextChanged(sender As Object, e As EventArgs) Handles TxtV4.TextChanged
        LblV4.Text = TxtV4.Text.Length
    End Sub

    Private Sub TxtV5_TextChanged(sender As Object, e As EventArgs) Handles TxtV5.TextChanged
        LblV5.Text = TxtV5.Text.Length
    End Sub

    Private Sub TxtV6_TextChanged(sender As Object, e As EventArgs) Handles TxtV6.TextChanged
        LblV6.Text = TxtV6.Text.Length
    End Sub

    Private Sub TxtV7_TextChanged(sender As Object, e As EventArgs) Handles TxtV7.TextChanged
        LblV7.Text = TxtV7.Text.Length
    End Sub

    Private Sub TxtV8_TextChanged(sender As Object, e As EventArgs) Handles TxtV8.TextChanged
        LblV8.Text = TxtV8.Text.Length
    End Sub

    Private Sub TxtV9_TextChanged(sender As Object, e As EventArgs) Handles TxtV9.TextChanged
        LblV9.Text = TxtV9.Text.Length
    End Sub

    Private Sub TxtV10_TextChanged(sender As Object, e As EventArgs) Handles TxtV10.TextChanged
        LblV10.Text = TxtV10.Text.Length
    End Sub

    Private Sub TxtV11_TextChanged(sender As Object, e As EventArgs) Handles TxtV11.TextChanged
        LblV11.Text = TxtV11.Text.Length
    End Sub

    Private Sub TxtV12_TextChanged(sender As Object, e As EventArgs) Handles TxtV12.TextChanged
        LblV12.Text = TxtV12.Text.Length
    End Sub

    Private Sub TxtV13_TextChanged(sender As Object, e As EventArgs) Handles TxtV13.TextChanged
        LblV13.Text = TxtV13.Text.Length
    End Sub

    Private Sub TxtV14_TextChanged(sender As Object, e As EventArgs) Handles TxtV14.TextChanged
        LblV14.Text = TxtV14.Text.Length
    End Sub

    Private Sub TxtV15_TextChanged(sender As Object, e As EventArgs) Handles TxtV15.TextChanged
        LblV15.Text = TxtV15.Text.Length
    End Sub

    ''' <summary>
    ''' Handlers are tied to their boxes by Handles, so their order in the file has no effect. The
    ''' handlers for 16 to 20 come after 40.
    ''' </summary>
    Private Sub TxtV21_TextChanged(sender As Object, e As EventArgs) Handles TxtV21.TextChanged
        LblV21.Text = TxtV21.Text.Length
    End Sub

    Private Sub TxtV22_TextChanged(sender As Object, e As EventArgs) Handles TxtV22.TextChanged
        LblV22.Text = TxtV22.Text.Length
    End Sub

    Private Sub TxtV23_TextChanged(sender As Object, e As EventArgs) Handles TxtV23.TextChanged
        LblV23.Text = TxtV23.Text.Length
    End Sub

    Private Sub TxtV24_TextChanged(sender As Object, e As EventArgs) Handles TxtV24.TextChanged
        LblV24.Text = TxtV24.Text.Length
    End Sub

    Private Sub TxtV25_TextChanged(sender As Object, e As EventArgs) Handles TxtV25.TextChanged
        LblV25.Text = TxtV25.Text.Length
    End Sub

    Private Sub TxtV26_TextChanged(sender As Object, e As EventArgs) Handles TxtV26.TextChanged
        LblV26.Text = TxtV26.Text.Length
    End Sub

    Private Sub TxtV27_TextChanged(sender As Object, e As EventArgs) Handles TxtV27.TextChanged
        LblV27.Text = TxtV27.Text.Length
    End Sub

    Private Sub TxtV28_TextChanged(sender As Object, e As EventArgs) Handles TxtV28.TextChanged
        LblV28.Text = TxtV28.Text.Length
    End Sub

    Private Sub TxtV29_TextChanged(sender As Object, e As EventArgs) Handles TxtV29.TextChanged
        LblV29.Text = TxtV29.Text.Length
    End Sub

    Private Sub TxtV30_TextChanged(sender As Object, e As EventArgs) Handles TxtV30.TextChanged
        LblV30.Text = TxtV30.Text.Length
    End Sub

    Private Sub TxtV31_TextChanged(sender As Object, e As EventArgs) Handles TxtV31.TextChanged
        LblV31.Text = TxtV31.Text.Length
    End Sub

    Private Sub TxtV32_TextChanged(sender As Object, e As EventArgs) Handles TxtV32.TextChanged
        LblV32.Text = TxtV32.Text.Length
    End Sub

    Private Sub TxtV33_TextChanged(sender As Object, e As EventArgs) Handles TxtV33.TextChanged
        LblV33.Text = TxtV33.Text.Length
    End Sub

    Private Sub TxtV34_TextChanged(sender As Object, e As EventArgs) Handles TxtV34.TextChanged
        LblV34.Text = TxtV34.Text.Length
    End Sub

    Private Sub TxtV35_TextChanged(sender As Object, e As EventArgs) Handles TxtV35.TextChanged
        LblV35.Text = TxtV35.Text.Length
    End Sub

    Private Sub TxtV36_TextChanged(sender As Object, e As EventArgs) Handles TxtV36.TextChanged
        LblV36.Text = TxtV36.Text.Length
    End Sub

    Private Sub TxtV37_TextChanged(sender As Object, e As EventArgs) Handles TxtV37.TextChanged
        LblV37.Text = TxtV37.Text.Length
    End Sub

    Private Sub TxtV38_TextChanged(sender As Object, e As EventArgs) Handles TxtV38.TextChanged
        LblV38.Text = TxtV38.Text.Length
    End Sub

    Private Sub TxtV39_TextChanged(sender As Object, e As EventArgs) Handles TxtV39.TextChanged
        LblV39.Text = TxtV39.Text.Length
    End Sub

    Private Sub TxtV40_TextChanged(sender As Object, e As EventArgs) Handles TxtV40.TextChanged
        LblV40.Text = TxtV40.Text.Length
    End Sub

    Private Sub TxtV16_TextChanged(sender As Object, e As EventArgs) Handles TxtV16.TextChanged
        LblV16.Text = TxtV16.Text.Length
    End Sub

    Private Sub TxtV17_TextChanged(sender As Object, e As EventArgs) Handles TxtV17.TextChanged
        LblV17.Text = TxtV17.Text.Length
    End Sub

    Private Sub TxtV18_TextChanged(sender As Object, e As EventArgs) Handles TxtV18.TextChanged
        LblV18.Text = TxtV18.Text.Length
    End Sub

    Private Sub TxtV19_TextChanged(sender As Object, e As EventArgs) Handles TxtV19.TextChanged
        LblV19.Text = TxtV19.Text.Length
    End Sub

    Private Sub TxtV20_TextChanged(sender As Object, e As EventArgs) Handles TxtV20.TextChanged
        LblV20.Text = TxtV20.Text.Length
    End Sub

    ''' <summary>
    ''' Deletes the ingredient whose number is in TxtCodigo, for the current company, once the user
    ''' confirms (as its twin FrmNutrientes' PBEliminar_Click does), then reloads the grid.
    ''' </summary>
    Private Sub PBEliminar_Click(sender As Object, e As EventArgs) Handles PBEliminar.Click
        Dim NTabela As String = "INGREDIENTES"
        Dim cString As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Using con As New SqlClient.SqlConnection(cString)
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("SELECT COUNT(*) FROM " & NTabela & " WITH(NOLOCK) WHERE NUMERO = @Numero AND CODEMPRESA = @CodEmpresa", con)
            cmd.Parameters.AddWithValue("@Numero", Trim(TxtCodigo.Text))
            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            If cmd.ExecuteScalar() = 0 Then Exit Sub
            If MsgBox(ClsIdioma.Traducoes("Deseja Eliminar o Ingrediente ") & TxtCodigo.Text & " ?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO")) <> MsgBoxResult.Yes Then Exit Sub
            cmd.CommandText = "DELETE FROM " & NTabela & " WHERE NUMERO = @Numero AND CODEMPRESA = @CodEmpresa"
            cmd.ExecuteNonQuery()
        End Using
        ' The Load fills the grid and the counter again; it does not read e.
        FrmIngredientes_Load(Me, Nothing)
        If DGVIngredientes.RowCount = 0 Then PBAdicionar_Click(PBAdicionar, Nothing)
    End Sub

    ''' <summary>
    ''' Double-clicking a row flips its send mark (ENVIAR) and reloads the grid, as in FrmNutrientes.
    ''' </summary>
    Private Sub DGVIngredientes_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DGVIngredientes.MouseDoubleClick
        Try
            If DGVIngredientes.RowCount > 0 Then
                Dim Enviar As Boolean = DGVIngredientes.CurrentRow.Cells("Enviar").Value.ToString
                Using con As New SqlClient.SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
                    Dim cmd As New SqlClient.SqlCommand("UPDATE INGREDIENTES SET ENVIAR = @Enviar WHERE NUMERO = @Numero AND CODEMPRESA = @CodEmpresa", con)
                    cmd.Parameters.AddWithValue("@Enviar", If(Enviar, 0, 1))
                    cmd.Parameters.AddWithValue("@Numero", TxtCodigo.Text)
                    cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                    con.Open()
                    cmd.ExecuteNonQuery()
                End Using
                ChkEnviar.Checked = Not Enviar
                FrmIngredientes_Load(Me, Nothing)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation)
        End Try
    End Sub

    ' Selecionar todos / Desselecionar todos: every ingredient of the company is marked (or
    ' unmarked) to send, then the grid is reloaded.
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click, DesselecionarTodosToolStripMenuItem.Click
        Using con As New SqlClient.SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
            Dim cmd As New SqlClient.SqlCommand("UPDATE INGREDIENTES SET ENVIAR = @Enviar WHERE CODEMPRESA = @CodEmpresa", con)
            cmd.Parameters.AddWithValue("@Enviar", If(sender Is ToolStripMenuItem1, 1, 0))
            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
        FrmIngredientes_Load(Me, Nothing)
    End Sub

    Private Sub DGVIngredientes_MouseDown(sender As Object, e As MouseEventArgs) Handles DGVIngredientes.MouseDown
        MouseX = e.X
        MouseY = e.Y
    End Sub

    ' A right click on a row selects it and opens the select/deselect menu where the mouse went down.
    Private Sub DGVIngredientes_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DGVIngredientes.CellMouseDown
        If e.Button = MouseButtons.Right AndAlso e.RowIndex > -1 Then
            DGVIngredientes.ClearSelection()
            DGVIngredientes.Rows(e.RowIndex).Selected = True
            ContextMenuStrip1.Show(DGVIngredientes, New Point(MouseX, MouseY))
        End If
    End Sub

    ' Esc closes the screen.
    Private Sub DGVIngredientes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DGVIngredientes.KeyPress, ChkEnviar.KeyPress,
        TCIngredientes.KeyPress, TxtCodigo.KeyPress, TxtDescricao.KeyPress, TxtProcurar.KeyPress
        If e.KeyChar = ChrW(27) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    ' Hovering the screen closes the main window's menus, as in FrmNutrientes.
    Private Sub DGVIngredientes_MouseHover(sender As Object, e As EventArgs) Handles DGVIngredientes.MouseHover, PnlSuperior.MouseHover,
        PnlSuperiorBlack.MouseHover, PnlInferiorDir.MouseHover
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

    ' The box being edited turns white; leaving it gives back the designer's Gainsboro.
    Private Sub TxtCodigo_Enter(sender As Object, e As EventArgs) Handles TxtCodigo.Enter, TxtDescricao.Enter
        CType(sender, TextBox).BackColor = Color.White
    End Sub

    Private Sub TxtCodigo_Leave(sender As Object, e As EventArgs) Handles TxtCodigo.Leave, TxtDescricao.Leave
        CType(sender, TextBox).BackColor = Color.Gainsboro
    End Sub

    ' Enter and Down move to the next box, Up to the previous one.
    Private Sub TxtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodigo.KeyDown, TxtDescricao.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SendKeys.Send("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            SendKeys.Send("+{TAB}")
        End If
    End Sub
End Class
