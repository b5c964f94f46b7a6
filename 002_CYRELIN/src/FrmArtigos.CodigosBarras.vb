Imports System.Data.SqlClient

Partial Public Class FrmArtigos
    Inherits System.Windows.Forms.Form

    Public WithEvents LblContador As Label


    ''' <summary>
    ''' Código de Barras
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click

        ' Clears the send flag on every barcode of the current company, then reloads the grid so
        ' it shows the cleared flags.
        Dim TBTemp As String
        TBTemp = "CODIGOBARRAS"

        ' Initial Catalog and database are the same keyword, and the last one in the string is
        ' used, so the session opens in BaseDados. With Pooling=False every Open creates a new
        ' physical connection.
        Dim sqlConn3 As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        'definir tipo de comando em SQL
        Dim sqlComm3 As New SqlCommand("UPDATE " & TBTemp & " SET ENVIAR = 0 WHERE CODEMPRESA = " & NEmpresa(), sqlConn3)
        'abrir conexão e executar comando
        sqlConn3.Open()
        sqlComm3.ExecuteNonQuery()
        sqlConn3.Close()
        sqlConn3.Dispose()

        'Pesquisar Cod Barras
        Dim TabelaBarra As String = "CODIGOBARRAS"
        Dim sqlConnC3 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' NOLOCK reads can include rows from transactions that have not committed.
        Dim sqlComandoC3 As String = "SELECT * FROM " & TabelaBarra & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa.ToString & " AND CODIGOARTIGO = @CodigoArtigo"

        Dim conexao3 As New SqlConnection(sqlConnC3)
        conexao3.Open()

        Dim sqlCommandC3 As New SqlCommand(sqlComandoC3, conexao3)
        sqlCommandC3.Parameters.AddWithValue("@CodigoArtigo", TxtCodigo.Text)
        Dim sqlDataAdapterC3 As New SqlDataAdapter(sqlCommandC3)

        'Inserir Grid
        Dim sqlBuilderC3 As New SqlCommandBuilder(sqlDataAdapterC3)
        Dim sqlDataSetC3 As New DataSet()
        sqlDataAdapterC3.Fill(sqlDataSetC3, TabelaBarra)

        Dim sqlDataTableC3 As DataTable = sqlDataSetC3.Tables(TabelaBarra)
        ' Fill copied the rows into the DataSet, so closing the connection here leaves the grid's
        ' data in place.
        conexao3.Close()
        conexao3.Dispose()

        DGVCBarras.DataSource = sqlDataSetC3.Tables(TabelaBarra)
        DGVCBarras.ReadOnly = True
        DGVCBarras.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVCBarras.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVCBarras.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVCBarras.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        ' The count is taken from the grid after binding, so it follows the rows the grid shows
        ' rather than the table.
        Dim Cont As Integer = DGVCBarras.Rows.Count

        ' Relies on implicit conversion from Integer to String.
        LblTotalCodBarras.Text = Cont

    End Sub

    ''' <summary>
    ''' Saves the barcode in the edit boxes. It inserts when the company has no row with that
    ''' barcode, otherwise it updates the row whose ID is in TxtIDCBarras.
    ''' </summary>
    Private Sub PBGuardarCBarras_Click(sender As Object, e As EventArgs) Handles PBGuardarCBarras.Click

        Dim TBTemp As String
        TBTemp = "CODIGOBARRAS"

        'Verificar se a referência já existe na base de dados
        Dim strEnviar As Integer
        Dim sqlConn As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        sqlConn.Open()
        Dim sqlComma As New SqlCommand("SELECT * FROM " & TBTemp & " WITH(NOLOCK) WHERE DATA= @CodBarras AND CODEMPRESA = " & NEmpresa.ToString, sqlConn)
        sqlComma.Parameters.AddWithValue("@CodBarras", TxtCodBarras.Text)
        Dim sqlDataReader As SqlDataReader = sqlComma.ExecuteReader()

        ' If this company already has a row with the barcode, the save is an edit; otherwise it is
        ' an insert. The blank-barcode check runs only after this lookup, so an empty box is
        ' searched for first.
        If sqlDataReader.HasRows = False Then
            ' Closing the connection also closes the reader. The same connection object is
            ' reopened for the write, and calling Open on a connection that is still open throws.
            sqlConn.Close()
            Dim sqlComm As New SqlCommand("INSERT INTO " & TBTemp & " " _
                                               & "(CodEmpresa,CodigoArtigo,ID,Data,Descricao,Quantidade,Enviar) " _
                                               & " Values " _
                                               & "(@CodEmpresa,@CodigoArtigo,@ID,@Data,@Descricao,@Quantidade,@Enviar)", sqlConn)

            ' A barcode of only spaces counts as blank, but a non-blank barcode is stored as
            ' typed, without trimming.
            If TxtCodBarras.Text.Trim <> "" Then
                sqlComm.Parameters.Add("Data", SqlDbType.NVarChar).Value = TxtCodBarras.Text
            Else
                MsgBox(ClsIdioma.Traducoes("Indique o Código de Barras"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
                sqlConn.Close()
                sqlConn.Dispose()
                TxtCodBarras.Select()
                Exit Sub
            End If

            sqlComm.Parameters.Add("CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
            sqlComm.Parameters.Add("CodigoArtigo", SqlDbType.NVarChar).Value = TxtCodigo.Text
            ' The new ID is one above the value MAXCBarras returns, e.g. 41 gives 42. It is read
            ' just before the insert and is not in a transaction with it.
            sqlComm.Parameters.Add("ID", SqlDbType.NVarChar).Value = MAXCBarras() + 1

            sqlComm.Parameters.Add("Descricao", SqlDbType.NVarChar).Value = TxtDescCodBarras.Text
            sqlComm.Parameters.Add("Quantidade", SqlDbType.NVarChar).Value = TxtQtdCodBarras.Text

            ' The checkbox becomes 1 or 0 for the Int parameter.
            If ChkEnviarCBarras.Checked = True Then
                strEnviar = 1
            Else
                strEnviar = 0
            End If

            sqlComm.Parameters.Add("@Enviar", SqlDbType.Int).Value = strEnviar

            sqlConn.Open()
            sqlComm.ExecuteNonQuery()
            sqlConn.Close()
            sqlConn.Dispose()

            'Pesquisar Artigos
            Dim sqlConnC1 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            Dim sqlComandoC1 As String = "SELECT * FROM " & TBTemp & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa.ToString & " AND CODIGOARTIGO = @CodigoArtigo"

            Dim conexao As New SqlConnection(sqlConnC1)
            conexao.Open()

            Dim sqlCommandC1 As New SqlCommand(sqlComandoC1, conexao)
            sqlCommandC1.Parameters.AddWithValue("@CodigoArtigo", TxtCodigo.Text)
            Dim sqlDataAdapterC1 As New SqlDataAdapter(sqlCommandC1)

            'Inserir Grid
            Dim sqlBuilderC1 As New SqlCommandBuilder(sqlDataAdapterC1)
            Dim sqlDataSetC1 As New DataSet()
            sqlDataAdapterC1.Fill(sqlDataSetC1, TBTemp)

            Dim sqlDataTableC1 As DataTable = sqlDataSetC1.Tables(TBTemp)
            conexao.Close()
            conexao.Dispose()

            DGVCBarras.DataSource = sqlDataSetC1.Tables(TBTemp)
            DGVCBarras.ReadOnly = True
            DGVCBarras.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVCBarras.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVCBarras.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVCBarras.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            Dim Cont As Integer = DGVCBarras.Rows.Count

            LblTotalCodBarras.Text = Cont

            ' After a save the form goes back to the first tab with both search boxes cleared.
            TCGlobal.SelectedIndex = 0
            TxtProcurarArt.Text = ""
            TxtProcurarF.Text = ""
            MsgBox(ClsIdioma.Traducoes("Código de Barras inserido com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))

        Else
            sqlConn.Close()

            '''' O registo já existe e é para alterar
            Dim sqlComm As New SqlCommand("UPDATE " & TBTemp & " SET CodEmpresa = @CodEmpresa, " _
                                               & "CodigoArtigo = @CodigoArtigo, ID = @ID, Data = @Data," _
                                               & "Descricao = @Descricao, " _
                                               & "Quantidade = @Quantidade, " _
                                               & "Enviar = @Enviar " _
                                               & "WHERE ID = @ID AND CodEmpresa = @CodEmpresa", sqlConn)

            If TxtCodBarras.Text.Trim <> "" Then
                sqlComm.Parameters.Add("@Data", SqlDbType.NVarChar).Value = TxtCodBarras.Text
            Else
                MsgBox(ClsIdioma.Traducoes("Indique o Código de Barras"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
                sqlConn.Close()
                sqlConn.Dispose()
                TxtCodBarras.Select()
                Exit Sub
            End If

            sqlComm.Parameters.Add("@CodEmpresa", SqlDbType.NVarChar).Value = NEmpresa()
            sqlComm.Parameters.Add("@CodigoArtigo", SqlDbType.NVarChar).Value = TxtCodigo.Text
            ' The UPDATE matches rows on this ID, not on the barcode found by the lookup above.
            ' TxtIDCBarras must therefore hold the ID of the row loaded for editing. IDs are
            ' numbered per company, so the WHERE clause takes the current company too.
            sqlComm.Parameters.Add("@ID", SqlDbType.NVarChar).Value = TxtIDCBarras.Text

            sqlComm.Parameters.Add("@Descricao", SqlDbType.NVarChar).Value = TxtDescCodBarras.Text
            sqlComm.Parameters.Add("@Quantidade", SqlDbType.NVarChar).Value = TxtQtdCodBarras.Text

            If ChkEnviarCBarras.Checked = True Then
                strEnviar = 1
            Else
                strEnviar = 0
            End If

            sqlComm.Parameters.Add("@Enviar", SqlDbType.Int).Value = strEnviar

            sqlConn.Open()
            sqlComm.ExecuteNonQuery()
            sqlConn.Close()
            sqlConn.Dispose()


            'Pesquisar código Barras
            Dim sqlConnC4 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            Dim sqlComandoC4 As String = "SELECT * FROM " & TBTemp & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa.ToString & " AND CODIGOARTIGO = @CodigoArtigo"

            Dim conexao4 As New SqlConnection(sqlConnC4)
            conexao4.Open()

            Dim sqlCommandC4 As New SqlCommand(sqlComandoC4, conexao4)
            sqlCommandC4.Parameters.AddWithValue("@CodigoArtigo", TxtCodigo.Text)
            Dim sqlDataAdapterC4 As New SqlDataAdapter(sqlCommandC4)

            'Inserir Grid
            Dim sqlBuilderC4 As New SqlCommandBuilder(sqlDataAdapterC4)
            Dim sqlDataSetC4 As New DataSet()
            sqlDataAdapterC4.Fill(sqlDataSetC4, TBTemp)

            Dim sqlDataTableC4 As DataTable = sqlDataSetC4.Tables(TBTemp)
            conexao4.Close()
            conexao4.Dispose()

            DGVCBarras.DataSource = sqlDataSetC4.Tables(TBTemp)
            DGVCBarras.ReadOnly = True
            DGVCBarras.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVCBarras.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVCBarras.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVCBarras.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
            Dim Cont As Integer = DGVCBarras.Rows.Count

            LblTotalCodBarras.Text = Cont

            TxtProcurarArt.Text = ""
            TxtProcurarF.Text = ""
            TCGlobal.SelectedIndex = 0
            MsgBox(ClsIdioma.Traducoes("Código de Barras alterado com sucesso!"), MsgBoxStyle.Information, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If

    End Sub

    Private Sub PBAdicionarCBarras_Click(sender As Object, e As EventArgs) Handles PBAdicionarCBarras.Click
        TxtCodBarras.Text = ""
        TxtDescCodBarras.Text = ""
        TxtQtdCodBarras.Text = ""
        ChkEnviarCBarras.Checked = False
        ' Clearing the ID matters, because saving a barcode that already exists updates by the
        ' value in this box.
        TxtIDCBarras.Text = ""
        TxtCodBarras.Select()

    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes the barcode shown in TxtCodBarras for the current company,
    ''' reloads the grid and refills the edit boxes.
    ''' </summary>
    Private Sub PBEliminarCBarras_Click(sender As Object, e As EventArgs) Handles PBEliminarCBarras.Click

        Dim TBTemp As String
        TBTemp = "CODIGOBARRAS"

        Dim Enviar As Boolean
        If DGVArtigos.RowCount > 0 Then
            If MsgBox(ClsIdioma.Traducoes("Deseja Eliminar o Código de Barras ") & TxtCodBarras.Text & " ?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO")) = MsgBoxResult.Yes Then

                Dim sqlConnC2 As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
                'definir tipo de comando em SQL
                Dim sqlCommC2 As New SqlCommand("DELETE FROM " & TBTemp & " WHERE DATA = @CodBarras AND CODEMPRESA = " & NEmpresa(), sqlConnC2)
                sqlCommC2.Parameters.AddWithValue("@CodBarras", TxtCodBarras.Text)
                'abrir conexão e executar comando
                sqlConnC2.Open()
                sqlCommC2.ExecuteNonQuery()
                sqlConnC2.Close()

                'Pesquisar Cod Barras
                Dim TabelaBarra As String = "CODIGOBARRAS"
                Dim sqlConnC3 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
                Dim sqlComandoC3 As String = "SELECT * FROM " & TabelaBarra & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa.ToString & " AND CODIGOARTIGO = @CodigoArtigo"

                Dim conexao3 As New SqlConnection(sqlConnC3)
                conexao3.Open()

                Dim sqlCommandC3 As New SqlCommand(sqlComandoC3, conexao3)
                sqlCommandC3.Parameters.AddWithValue("@CodigoArtigo", TxtCodigo.Text)
                Dim sqlDataAdapterC3 As New SqlDataAdapter(sqlCommandC3)

                'Inserir Grid
                Dim sqlBuilderC3 As New SqlCommandBuilder(sqlDataAdapterC3)
                Dim sqlDataSetC3 As New DataSet()
                sqlDataAdapterC3.Fill(sqlDataSetC3, TabelaBarra)

                Dim sqlDataTableC3 As DataTable = sqlDataSetC3.Tables(TabelaBarra)
                conexao3.Close()
                conexao3.Dispose()

                DGVCBarras.DataSource = sqlDataSetC3.Tables(TabelaBarra)
                DGVCBarras.ReadOnly = True
                DGVCBarras.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVCBarras.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVCBarras.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVCBarras.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                Dim Cont As Integer = DGVCBarras.Rows.Count

                LblTotalCodBarras.Text = Cont

                TxtCodBarras.Select()

            End If

            ' This block runs whether the user answered Yes or No, so answering No still reloads
            ' the edit boxes from the barcode grid's current row.
            If DGVCBarras.RowCount > 0 Then
                TxtCodBarras.Text = DGVCBarras.CurrentRow.Cells("Data").Value
                TxtDescCodBarras.Text = DGVCBarras.CurrentRow.Cells("Descricao").Value
                TxtQtdCodBarras.Text = DGVCBarras.CurrentRow.Cells("Quantidade").Value
                ' ToString gives "True"/"False" for a bit column and "1"/"0" for an int, and both
                ' convert to Boolean. A NULL gives an empty string, which throws
                ' InvalidCastException here.
                Enviar = DGVCBarras.CurrentRow.Cells("Enviar").Value.ToString
                If Enviar = True Then
                    ChkEnviarCBarras.Checked = True
                Else
                    ChkEnviarCBarras.Checked = False
                End If
                TxtIDCBarras.Text = DGVCBarras.CurrentRow.Cells("ID").Value.ToString

            Else
                ' With no barcodes left, the edit boxes are emptied so no deleted values remain to
                ' be saved again.
                TxtCodBarras.Text = ""
                TxtDescCodBarras.Text = ""
                TxtQtdCodBarras.Text = ""
                ChkEnviarCBarras.Checked = False
                TxtIDCBarras.Text = ""
                TxtCodBarras.Select()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets FLG_PRECO = 1 on every product of the current company, then reloads the products grid
    ''' so the € column shows the new flags.
    ''' </summary>
    Private Sub AToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AToolStripMenuItem.Click

        Dim TBTemp As String
        TBTemp = "ARTIGOS"

        'Put all the rows to 1
        Dim sqlConn42 As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        'definir tipo de comando em SQL
        Dim sqlComm42 As New SqlCommand("UPDATE " & TBTemp & " SET FLG_PRECO = 1 WHERE CODEMPRESA = " & NEmpresa(), sqlConn42)
        'abrir conexão e executar comando
        sqlConn42.Open()
        sqlComm42.ExecuteNonQuery()
        sqlConn42.Close()
        sqlConn42.Dispose()


        'Pesquisar Artigos
        Dim Codigo As String
        Codigo = ClsIdioma.Traducoes("Código")
        Dim Designacao As String
        Designacao = ClsIdioma.Traducoes("Descrição")
        Dim Enviar As String
        Enviar = ClsIdioma.Traducoes("Enviar")
        Dim Valor As String
        Valor = "'€'"
        Dim sqlConnC1 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' Aliases are inserted unquoted, so each translated header must be a valid SQL Server
        ' identifier, e.g. with no spaces. The quotes in Valor make € a legal string alias for
        ' FLG_PRECO.
        Dim sqlComandoC1 As String = "SELECT CODIGO AS " & Codigo & " , DESIGNACAO as " & Designacao & " , ENVIAR AS " & Enviar & " , FLG_PRECO AS " & Valor & " FROM " & TBTemp & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()

        Dim conexao As New SqlConnection(sqlConnC1)
        conexao.Open()

        Dim sqlCommandC1 As New SqlCommand(sqlComandoC1, conexao)
        Dim sqlDataAdapterC1 As New SqlDataAdapter(sqlCommandC1)

        'Inserir Grid
        Dim sqlBuilderC1 As New SqlCommandBuilder(sqlDataAdapterC1)
        Dim sqlDataSetC1 As New DataSet()
        sqlDataAdapterC1.Fill(sqlDataSetC1, TBTemp)

        Dim sqlDataTableC1 As DataTable = sqlDataSetC1.Tables(TBTemp)
        conexao.Close()
        conexao.Dispose()

        DGVArtigos.DataSource = sqlDataSetC1.Tables(TBTemp)
        DGVArtigos.ReadOnly = True
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        Dim Cont As Integer = DGVArtigos.Rows.Count

        LblContador.Text = Cont
        TxtProcurarArt.Select()
    End Sub

    ''' <summary>
    ''' Sets FLG_PRECO = 0 on every product of the current company, then reloads the products grid.
    ''' </summary>
    Private Sub BToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BToolStripMenuItem.Click
        Dim TBTemp As String
        TBTemp = "ARTIGOS"


        Dim sqlConn42 As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        'definir tipo de comando em SQL
        Dim sqlComm42 As New SqlCommand("UPDATE " & TBTemp & " SET FLG_PRECO = 0 WHERE CODEMPRESA = " & NEmpresa(), sqlConn42)
        'abrir conexão e executar comando
        sqlConn42.Open()
        sqlComm42.ExecuteNonQuery()
        sqlConn42.Close()
        sqlConn42.Dispose()


        'Pesquisar Artigos
        Dim Codigo As String
        Codigo = ClsIdioma.Traducoes("Código")
        Dim Designacao As String
        Designacao = ClsIdioma.Traducoes("Descrição")
        Dim Enviar As String
        Enviar = ClsIdioma.Traducoes("Enviar")
        Dim Valor As String
        Valor = "'€'"
        Dim sqlConnC1 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim sqlComandoC1 As String = "SELECT CODIGO AS " & Codigo & " , DESIGNACAO as " & Designacao & " , ENVIAR AS " & Enviar & " , FLG_PRECO AS " & Valor & " FROM " & TBTemp & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()

        Dim conexao As New SqlConnection(sqlConnC1)
        conexao.Open()

        Dim sqlCommandC1 As New SqlCommand(sqlComandoC1, conexao)
        Dim sqlDataAdapterC1 As New SqlDataAdapter(sqlCommandC1)

        'Inserir Grid
        Dim sqlBuilderC1 As New SqlCommandBuilder(sqlDataAdapterC1)
        Dim sqlDataSetC1 As New DataSet()
        sqlDataAdapterC1.Fill(sqlDataSetC1, TBTemp)

        Dim sqlDataTableC1 As DataTable = sqlDataSetC1.Tables(TBTemp)
        conexao.Close()
        conexao.Dispose()

        DGVArtigos.DataSource = sqlDataSetC1.Tables(TBTemp)
        DGVArtigos.ReadOnly = True
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        Dim Cont As Integer = DGVArtigos.Rows.Count

        LblContador.Text = Cont
        TxtProcurarArt.Select()

    End Sub

    Private Sub PBEnviar_Click(sender As Object, e As EventArgs) Handles PBEnviar.Click


        'Escrever Texto
        LblTexto.Text = (ClsIdioma.Traducoes("A enviar registos")).ToString.ToUpper
        LblTexto.Visible = True
        Me.Cursor = Cursors.AppStarting

        ' The resets below run only after Send_Artigos returns. If it throws, ENVIAR and FLG_PRECO
        ' keep their values, the label stays visible and the cursor stays AppStarting.
        Call ClsEnviarArtigos.Send_Artigos("127.0.0.1", 7878, "artigos")

        LblTexto.Visible = False
        Me.Cursor = Cursors.Default

        Dim sqlConn4 As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        'definir tipo de comando em SQL
        Dim sqlComm4 As New SqlCommand("UPDATE ARTIGOS SET ENVIAR = 0 WHERE CODEMPRESA = " & NEmpresa(), sqlConn4)
        'abrir conexão e executar comando
        sqlConn4.Open()
        sqlComm4.ExecuteNonQuery()
        sqlConn4.Close()
        sqlConn4.Dispose()

        'Put all the rows to 0 FLG_PRECO
        Dim sqlConn43 As New SqlConnection("Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados)
        'definir tipo de comando em SQL
        Dim sqlComm43 As New SqlCommand("UPDATE ARTIGOS SET FLG_PRECO = 0 WHERE CODEMPRESA = " & NEmpresa(), sqlConn43)
        'abrir conexão e executar comando
        sqlConn43.Open()
        sqlComm43.ExecuteNonQuery()
        sqlConn43.Close()
        sqlConn43.Dispose()

        'Pesquisar Artigos
        Dim Tabela As String
        Tabela = "ARTIGOS"
        Dim Codigo As String
        Codigo = ClsIdioma.Traducoes("Código")
        Dim Designacao As String
        Designacao = ClsIdioma.Traducoes("Descrição")
        Dim Enviar As String
        Enviar = ClsIdioma.Traducoes("Enviar")
        Dim Valor As String
        Valor = "'€'"
        Dim sqlConnC1 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim sqlComandoC1 As String = "SELECT CODIGO AS " & Codigo & " , DESIGNACAO as " & Designacao & " , ENVIAR AS " & Enviar & " , FLG_PRECO AS " & Valor & " FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa

        Dim conexao As New SqlConnection(sqlConnC1)
        conexao.Open()

        Dim sqlCommandC1 As New SqlCommand(sqlComandoC1, conexao)
        Dim sqlDataAdapterC1 As New SqlDataAdapter(sqlCommandC1)

        'Inserir Grid
        Dim sqlBuilderC1 As New SqlCommandBuilder(sqlDataAdapterC1)
        Dim sqlDataSetC1 As New DataSet()
        sqlDataAdapterC1.Fill(sqlDataSetC1, Tabela)

        Dim sqlDataTableC1 As DataTable = sqlDataSetC1.Tables(Tabela)
        conexao.Close()
        conexao.Dispose()

        DGVArtigos.DataSource = sqlDataSetC1.Tables(Tabela)
        DGVArtigos.ReadOnly = True
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        Dim Cont As Integer = DGVArtigos.Rows.Count

        LblContador.Text = Cont
        TxtProcurarArt.Select()
        ' Only this reload passes the grid through FormatarGrid.
        FormatarGrid(DGVArtigos)

    End Sub

End Class
