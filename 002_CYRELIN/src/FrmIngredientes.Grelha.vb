Imports System.Data.SqlClient

Partial Public Class FrmIngredientes
    Inherits System.Windows.Forms.Form

    Private Sub FrmIngredientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        ClsIdioma.Traducoes("")
        LblProcurar.Text = ClsIdioma.Traducoes("Procurar").ToString
        LblCodigo.Text = ClsIdioma.Traducoes("Código").ToString
        LblDescricao.Text = ClsIdioma.Traducoes("Descrição").ToString
        ChkEnviar.Text = ClsIdioma.Traducoes("Enviar").ToString
        lblIngredientes.Text = ClsIdioma.Traducoes("Ingredientes").ToString.ToUpper
        ' Columns 2, 3 and 4 are addressed by position before the grid is bound, so they must
        ' already exist on the grid at this point. Reordering them changes which header gets which
        ' label.
        DGVIngredientes.Columns(2).HeaderText = ClsIdioma.Traducoes("Código").ToString
        DGVIngredientes.Columns(3).HeaderText = ClsIdioma.Traducoes("Descrição").ToString
        DGVIngredientes.Columns(4).HeaderText = ClsIdioma.Traducoes("Enviar").ToString
        ContextMenuStrip1.Items.Item(0).Text = ClsIdioma.Traducoes("Selecionar todos").ToString
        ContextMenuStrip1.Items.Item(1).Text = ClsIdioma.Traducoes("Desselecionar todos").ToString

        ToolTip1.SetToolTip(PBAdicionar, ClsIdioma.Traducoes("Adicionar").ToString)
        ToolTip1.SetToolTip(PBGuardar, ClsIdioma.Traducoes("Guardar").ToString)
        ToolTip1.SetToolTip(PBEliminar, ClsIdioma.Traducoes("Eliminar").ToString)
        ToolTip1.SetToolTip(PBEnviar, ClsIdioma.Traducoes("Enviar").ToString)
        ToolTip1.SetToolTip(PBReceber, ClsIdioma.Traducoes("Receber").ToString)

        Dim CMD As SqlCommand
        Dim DA As SqlDataAdapter
        Dim DB As SqlCommandBuilder
        Dim DtS As DataSet
        Dim DT As DataTable

        Dim Tabela As String = "INGREDIENTES"
        Dim ContadorRegistos As Integer = 0

        ' SqlClient treats "database" as a synonym for Initial Catalog and the later keyword wins,
        ' so this connects to BaseDados, not master. Pooling=False means every Open creates a new
        ' physical connection.
        Dim StrLigacao As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' The table name is a fixed local and only the company code is a parameter. WITH (NOLOCK)
        ' reads without shared locks, so rows another session has not yet committed can appear.
        Dim StrSQL As String = "SELECT * FROM " & Tabela & " WITH (NOLOCK)" & " WHERE CODEMPRESA = @CodEmpresa"


        Dim CN As New SqlConnection(StrLigacao)
        CN.Open()

        CMD = New SqlCommand(StrSQL, CN)
        CMD.Parameters.AddWithValue("@CodEmpresa", NEmpresa.ToString)
        DA = New SqlDataAdapter(CMD)
        DB = New SqlCommandBuilder(DA)
        DtS = New DataSet()

        ' The connection is already open, and in that case Fill leaves it open. The Close and
        ' Dispose below are therefore what release it.
        DA.Fill(DtS, Tabela)
        DT = DtS.Tables(Tabela)
        CN.Close()
        CN.Dispose()

        DGVIngredientes.DataSource = DtS.Tables(Tabela)

        DGVIngredientes.ReadOnly = True

        DGVIngredientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVIngredientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVIngredientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVIngredientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' This count is taken only once, at load. FilterData replaces the grid's data without
        ' updating LblContador.
        ContadorRegistos = DGVIngredientes.Rows.Count()
        LblContador.Text = ContadorRegistos

        ' Focus goes to the search box so typing filters the list straight away.
        TxtProcurar.Select()

    End Sub

    ''' <summary>
    ''' This only acts on the column named "Enviar"; renaming that column turns the formatting off.
    ''' In VB, CInt(True) is -1, so a true flag shows "X" and every other value shows blank.
    ''' </summary>
    Private Sub DGVIngredientes_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVIngredientes.CellFormatting
        If DGVIngredientes.Columns(e.ColumnIndex).Name = "Enviar" Then
            If e.Value IsNot Nothing Then
                If CInt(e.Value) = -1 Then
                    e.Value = "X"
                Else
                    e.Value = ""
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This runs on every cell move and copies the current row into the detail fields. Cells are
    ''' read by column name, so a missing column throws and ends up in the catch below.
    ''' </summary>
    Private Sub DGVIngredientes_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVIngredientes.CellEnter
        Try
            If DGVIngredientes.RowCount > 0 Then
                ' Numero and Designacao are assigned with no DBNull check, unlike the Txt fields
                ' below.
                TxtCodigo.Text = DGVIngredientes.CurrentRow.Cells("Numero").Value
                TxtDescricao.Text = DGVIngredientes.CurrentRow.Cells("Designacao").Value
                ' The cell value goes through its string form into a Boolean. "True" gives True,
                ' "False" gives False, and a numeric string converts by value. Any other text,
                ' such as the empty string from a null, throws and is reported by the catch.
                Dim TmpEnviar As Boolean = DGVIngredientes.CurrentRow.Cells("Enviar").Value.ToString
                If TmpEnviar Then
                    ChkEnviar.Checked = True
                Else
                    ChkEnviar.Checked = False
                End If
                ' Each column TxtN feeds TxtVN, for N from 1 to 40. A null becomes an empty box,
                ' so a value from the previous row never remains.
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt1").Value) Then
                    TxtV1.Text = DGVIngredientes.CurrentRow.Cells("Txt1").Value
                Else
                    TxtV1.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt2").Value) Then
                    TxtV2.Text = DGVIngredientes.CurrentRow.Cells("Txt2").Value
                Else
                    TxtV2.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt3").Value) Then
                    TxtV3.Text = DGVIngredientes.CurrentRow.Cells("Txt3").Value
                Else
                    TxtV3.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt4").Value) Then
                    TxtV4.Text = DGVIngredientes.CurrentRow.Cells("Txt4").Value
                Else
                    TxtV4.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt5").Value) Then
                    TxtV5.Text = DGVIngredientes.CurrentRow.Cells("Txt5").Value
                Else
                    TxtV5.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt6").Value) Then
                    TxtV6.Text = DGVIngredientes.CurrentRow.Cells("Txt6").Value
                Else
                    TxtV6.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt7").Value) Then
                    TxtV7.Text = DGVIngredientes.CurrentRow.Cells("Txt7").Value
                Else
                    TxtV7.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt8").Value) Then
                    TxtV8.Text = DGVIngredientes.CurrentRow.Cells("Txt8").Value
                Else
                    TxtV8.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt9").Value) Then
                    TxtV9.Text = DGVIngredientes.CurrentRow.Cells("Txt9").Value
                Else
                    TxtV9.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt10").Value) Then
                    TxtV10.Text = DGVIngredientes.CurrentRow.Cells("Txt10").Value
                Else
                    TxtV10.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt11").Value) Then
                    TxtV11.Text = DGVIngredientes.CurrentRow.Cells("Txt11").Value
                Else
                    TxtV11.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt12").Value) Then
                    TxtV12.Text = DGVIngredientes.CurrentRow.Cells("Txt12").Value
                Else
                    TxtV12.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt13").Value) Then
                    TxtV13.Text = DGVIngredientes.CurrentRow.Cells("Txt13").Value
                Else
                    TxtV13.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt14").Value) Then
                    TxtV14.Text = DGVIngredientes.CurrentRow.Cells("Txt14").Value
                Else
                    TxtV14.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt15").Value) Then
                    TxtV15.Text = DGVIngredientes.CurrentRow.Cells("Txt15").Value
                Else
                    TxtV15.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt16").Value) Then
                    TxtV16.Text = DGVIngredientes.CurrentRow.Cells("Txt16").Value
                Else
                    TxtV16.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt17").Value) Then
                    TxtV17.Text = DGVIngredientes.CurrentRow.Cells("Txt17").Value
                Else
                    TxtV17.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt18").Value) Then
                    TxtV18.Text = DGVIngredientes.CurrentRow.Cells("Txt18").Value
                Else
                    TxtV18.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt19").Value) Then
                    TxtV19.Text = DGVIngredientes.CurrentRow.Cells("Txt19").Value
                Else
                    TxtV19.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt20").Value) Then
                    TxtV20.Text = DGVIngredientes.CurrentRow.Cells("Txt20").Value
                Else
                    TxtV20.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt21").Value) Then
                    TxtV21.Text = DGVIngredientes.CurrentRow.Cells("Txt21").Value
                Else
                    TxtV21.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt22").Value) Then
                    TxtV22.Text = DGVIngredientes.CurrentRow.Cells("Txt22").Value
                Else
                    TxtV22.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt23").Value) Then
                    TxtV23.Text = DGVIngredientes.CurrentRow.Cells("Txt23").Value
                Else
                    TxtV23.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt24").Value) Then
                    TxtV24.Text = DGVIngredientes.CurrentRow.Cells("Txt24").Value
                Else
                    TxtV24.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt25").Value) Then
                    TxtV25.Text = DGVIngredientes.CurrentRow.Cells("Txt25").Value
                Else
                    TxtV25.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt26").Value) Then
                    TxtV26.Text = DGVIngredientes.CurrentRow.Cells("Txt26").Value
                Else
                    TxtV26.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt27").Value) Then
                    TxtV27.Text = DGVIngredientes.CurrentRow.Cells("Txt27").Value
                Else
                    TxtV27.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt28").Value) Then
                    TxtV28.Text = DGVIngredientes.CurrentRow.Cells("Txt28").Value
                Else
                    TxtV28.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt29").Value) Then
                    TxtV29.Text = DGVIngredientes.CurrentRow.Cells("Txt29").Value
                Else
                    TxtV29.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt30").Value) Then
                    TxtV30.Text = DGVIngredientes.CurrentRow.Cells("Txt30").Value
                Else
                    TxtV30.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt31").Value) Then
                    TxtV31.Text = DGVIngredientes.CurrentRow.Cells("Txt31").Value
                Else
                    TxtV31.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt32").Value) Then
                    TxtV32.Text = DGVIngredientes.CurrentRow.Cells("Txt32").Value
                Else
                    TxtV32.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt33").Value) Then
                    TxtV33.Text = DGVIngredientes.CurrentRow.Cells("Txt33").Value
                Else
                    TxtV33.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt34").Value) Then
                    TxtV34.Text = DGVIngredientes.CurrentRow.Cells("Txt34").Value
                Else
                    TxtV34.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt35").Value) Then
                    TxtV35.Text = DGVIngredientes.CurrentRow.Cells("Txt35").Value
                Else
                    TxtV35.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt36").Value) Then
                    TxtV36.Text = DGVIngredientes.CurrentRow.Cells("Txt36").Value
                Else
                    TxtV36.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt37").Value) Then
                    TxtV37.Text = DGVIngredientes.CurrentRow.Cells("Txt37").Value
                Else
                    TxtV37.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt38").Value) Then
                    TxtV38.Text = DGVIngredientes.CurrentRow.Cells("Txt38").Value
                Else
                    TxtV38.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt39").Value) Then
                    TxtV39.Text = DGVIngredientes.CurrentRow.Cells("Txt39").Value
                Else
                    TxtV39.Text = ""
                End If
                If Not IsDBNull(DGVIngredientes.CurrentRow.Cells("Txt40").Value) Then
                    TxtV40.Text = DGVIngredientes.CurrentRow.Cells("Txt40").Value
                Else
                    TxtV40.Text = ""
                End If
            Else
                ' With no rows, every detail field is cleared, so nothing from an earlier
                ' selection is still shown.
                TxtCodigo.Text = ""
                TxtDescricao.Text = ""
                ChkEnviar.Checked = False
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
                TxtV21.Text = ""
                TxtV22.Text = ""
                TxtV23.Text = ""
                TxtV24.Text = ""
                TxtV25.Text = ""
                TxtV26.Text = ""
                TxtV27.Text = ""
                TxtV28.Text = ""
                TxtV29.Text = ""
                TxtV30.Text = ""
                TxtV31.Text = ""
                TxtV32.Text = ""
                TxtV33.Text = ""
                TxtV34.Text = ""
                TxtV35.Text = ""
                TxtV36.Text = ""
                TxtV37.Text = ""
                TxtV38.Text = ""
                TxtV39.Text = ""
                TxtV40.Text = ""
            End If
        Catch ex As Exception
            ' When a step throws, the fields already set keep the new row's values and the rest
            ' keep the old ones. The error is shown as an information message.
            MsgBox(ex.Message, vbInformation)
        End Try

    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        ' The form closes first, and then focus goes back to the main panel of FrmPrincipal.
        Me.Close()
        FrmPrincipal.PnlGlobal.Select()
    End Sub

    ''' <summary>
    ''' This only resets the detail fields, the first tab and the check box. The grid and its
    ''' current row stay as they are, so moving to a cell refills the fields from that row.
    ''' </summary>
    Private Sub PBAdicionar_Click(sender As Object, e As EventArgs) Handles PBAdicionar.Click

        TxtCodigo.Text = ""
        TxtDescricao.Text = ""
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
        TxtV21.Text = ""
        TxtV22.Text = ""
        TxtV23.Text = ""
        TxtV24.Text = ""
        TxtV25.Text = ""
        TxtV26.Text = ""
        TxtV27.Text = ""
        TxtV28.Text = ""
        TxtV29.Text = ""
        TxtV30.Text = ""
        TxtV31.Text = ""
        TxtV32.Text = ""
        TxtV33.Text = ""
        TxtV34.Text = ""
        TxtV35.Text = ""
        TxtV36.Text = ""
        TxtV37.Text = ""
        TxtV38.Text = ""
        TxtV39.Text = ""
        TxtV40.Text = ""
        TCIngredientes.SelectedIndex = 0
        ChkEnviar.Checked = False
        TxtCodigo.Select()
    End Sub

    ''' <summary>
    ''' Clearing the text raises TextChanged, which runs FilterData with "". The pattern then
    ''' becomes "%%" and matches every row of the company whose DESIGNACAO is not NULL.
    ''' </summary>
    Private Sub PBApagarProcura_Click(sender As Object, e As EventArgs) Handles PBApagarProcura.Click
        TxtProcurar.Text = ""
    End Sub
    ''' <summary>
    ''' Every call queries the database and replaces the grid's DataSource with a new DataTable. The
    ''' connection is closed when Fill starts, so Fill opens it and closes it again.
    ''' </summary>
    Public Sub FilterData(ByVal ValoraProcurar As String)
        Dim connectionString As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' A NULL DESIGNACAO never satisfies LIKE, so those rows are hidden whenever a filter is
        ' applied, even an empty one.
        Dim sql As String = "SELECT * FROM INGREDIENTES WITH (NOLOCK)" & " WHERE DESIGNACAO like @Procura" & " AND CODEMPRESA = @CodEmpresa"
        Dim con As New SqlConnection(connectionString)
        Dim cmd As New SqlCommand(sql, con)
        ' The search text is wrapped in % for a contains-match, but its own wildcard characters
        ' are left as they are. For example, "a_b" also matches "axb", because "_" matches any one
        ' character.
        cmd.Parameters.AddWithValue("@Procura", "%" & ValoraProcurar & "%")
        ' The company code limits the filtered list to the same company as the initial load.
        cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim da As New SqlDataAdapter(cmd)
        Dim dt As New DataTable()

        da.Fill(dt)
        DGVIngredientes.DataSource = dt
    End Sub

    ''' <summary>
    ''' This fires on every keystroke and on programmatic changes, so each character typed runs one
    ''' database query.
    ''' </summary>
    Private Sub TxtProcurar_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurar.TextChanged
        FilterData(TxtProcurar.Text)
    End Sub


End Class
