Imports System.Data.SqlClient

Partial Public Class FrmNutrientes
    Inherits System.Windows.Forms.Form

    Private WithEvents PBReceber As PictureBox
    Private WithEvents PBEnviar As PictureBox


    Private Sub FrmNutrientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        I = My.Settings.Linguagem
        My.Settings.Save()

        ClsIdioma.Traducoes("")

        lblNutrientes.Text = ClsIdioma.Traducoes("Nutrientes").ToString().ToUpper()
        LblProcurar.Text = ClsIdioma.Traducoes("Procurar").ToString()
        LblCodigo.Text = ClsIdioma.Traducoes("Nutriente").ToString
        ChkEnviar.Text = ClsIdioma.Traducoes("Enviar").ToString

        ' Items are reached by position, so the menu must keep "select all" first and "deselect
        ' all" second.
        ContextMenuStrip1.Items(0).Text = ClsIdioma.Traducoes("Selecionar todos").ToString()
        ContextMenuStrip1.Items(1).Text = ClsIdioma.Traducoes("Desselecionar todos").ToString()

        ToolTip1.SetToolTip(PBAdicionar, ClsIdioma.Traducoes("Adicionar").ToString())
        ToolTip1.SetToolTip(PBGuardar, ClsIdioma.Traducoes("Guardar").ToString())
        ToolTip1.SetToolTip(PBEliminar, ClsIdioma.Traducoes("Eliminar").ToString())
        ToolTip1.SetToolTip(PBEnviar, ClsIdioma.Traducoes("Enviar").ToString())
        ToolTip1.SetToolTip(PBReceber, ClsIdioma.Traducoes("Receber").ToString())


        Dim Tabela As String = "NUTRIENTES"
        Dim Registos As Long = 0

        Dim Numero As String = ClsIdioma.Traducoes("Código").ToString()
        Dim Designacao As String = ClsIdioma.Traducoes("Descrição").ToString()
        Dim Enviar2 As String = ClsIdioma.Traducoes("Enviar").ToString()


        Dim da As SqlDataAdapter
        Dim dt As DataTable
        Dim ds As DataSet
        Dim SQLp As SqlConnection
        Dim cb As SqlCommandBuilder
        Dim query As String
        Dim cmd As SqlCommand

        ' In SqlClient a later "database=" replaces the earlier "Initial Catalog=master", so the
        ' connection opens BaseDados. Pooling=False makes each Open create a new physical
        ' connection.
        Dim cnstr As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados

        ' Translated labels become the column aliases and grid headers. Doubling "]" keeps a
        ' translation containing "]" from closing the bracketed identifier early. The table name
        ' is a fixed constant, so it is not escaped.
        query = "SELECT NUMERO AS [" & Numero.Replace("]", "]]") & "] , DESIGNACAO as [" & Designacao.Replace("]", "]]") & "] , ENVIAR AS [" & Enviar2.Replace("]", "]]") & "] FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
        SQLp = New SqlConnection(cnstr)
        Try
            SQLp.Open()
            cmd = New SqlCommand(query, SQLp)
            ' Only the current company's rows are loaded, with its code passed as a parameter.
            cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            da = New SqlDataAdapter(cmd)
            cb = New SqlCommandBuilder(da)
            ds = New DataSet
            da.Fill(ds, Tabela)
            dt = ds.Tables(Tabela)
        Finally
            ' Fill has already copied the rows into ds, so the grid binds to a disconnected table
            ' and closing here leaves it populated.
            SQLp.Close()
            SQLp.Dispose()
        End Try

        DGVNutrientes.DataSource = ds.Tables(Tabela)

        DGVNutrientes.ReadOnly = True
        DGVNutrientes.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        DGVNutrientes.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVNutrientes.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVNutrientes.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        Registos = DGVNutrientes.Rows.Count
        ' A company with no nutrient records shows 0.
        LblContador.Text = Registos

        TxtProcurar.Select()
        ' Columns exist only after DataSource is set, so formatting has to come after binding.
        FormatarGrid(DGVNutrientes)


    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        Me.Close()
        ' Code after Close still runs, so focus goes back to the main window's panel once this
        ' form is gone.
        FrmPrincipal.PnlGlobal.Select()
    End Sub

End Class
