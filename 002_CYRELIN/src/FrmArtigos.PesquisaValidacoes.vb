Imports System.Data.SqlClient
Partial Public Class FrmArtigos
    Inherits Form

    '-Limpar Pesquisa do Artigo-
    Private Sub PBApagarProcura_Click(sender As Object, e As EventArgs) Handles PBApagarProcura.Click
        ' Clears both the family search and the item search boxes.
        TxtProcurarF.Text = ""
        TxtProcurarArt.Text = ""
    End Sub

    '-Limpar Pesquisa dos Artigos-
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        TxtProcurarArt.Text = ""
        ' Reloads every item of the company, with no description or family filter.
        Dim Tabela As String = "ARTIGOS"
        Dim Label1 As String = ClsIdioma.Traducoes("Código")
        Dim Label2 As String = ClsIdioma.Traducoes("Descrição")
        Dim Label3 As String = ClsIdioma.Traducoes("Enviar")
        Dim Label4 As String = "'€'"
        Dim Conn As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' The translated labels go in as bare column aliases, so each must be one word SQL Server
        ' accepts as a name. The € alias is quoted for the same reason.
        Dim Strp As String = "SELECT CODIGO AS " & Label1 & " , DESIGNACAO as " & Label2 & " , ENVIAR AS " & Label3 & " , FLG_PRECO AS " & Label4 & " FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()
        Dim conector As New SqlConnection(Conn)
        conector.Open()
        Dim cmd As New SqlCommand(Strp, conector)
        Dim Da As New SqlDataAdapter(cmd)
        Dim cmb As New SqlCommandBuilder(Da)
        Dim ds As New DataSet
        Da.Fill(ds, Tabela)
        Dim Dt As DataTable = ds.Tables(Tabela)
        conector.Close()
        conector.Dispose()
        ' These grid settings are repeated in FilterDataF, so keep both in step.
        DGVArtigos.DataSource = ds.Tables(Tabela)
        DGVArtigos.ReadOnly = True
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        ' The counter shows the number of grid rows after the reload.
        LblContador.Text = DGVArtigos.Rows.Count
        TxtProcurarArt.Select()
        FormatarGrid(DGVArtigos)
    End Sub

    Private Sub TxtProcurarArt_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarArt.TextChanged
        FilterDataArt(TxtProcurarArt.Text)
    End Sub

    Private Sub TxtProcurar_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarF.TextChanged
        FilterDataF(TxtProcurarF.Text)
    End Sub

    '-Procura Dinâmica por Artigo-
    Sub FilterDataArt(ByVal ValoraProcurar As String)
        ' The result replaces the item grid on every keystroke in the item search box.
        Dim Conn As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim Strp As String
        Dim Label1 As String = ClsIdioma.Traducoes("Código")
        Dim Label2 As String = ClsIdioma.Traducoes("Descrição")
        Dim Label3 As String = ClsIdioma.Traducoes("Enviar")
        Dim Label4 As String = "'€'"
        ' The family search box only decides whether the family filter applies. The family code
        ' itself is read from TxtControloF.
        If TxtProcurarF.Text <> "" Then
            Strp = "SELECT CODIGO AS " & Label1 & " , DESIGNACAO as " & Label2 & " , ENVIAR AS " & Label3 & " , FLG_PRECO AS " & Label4 & " FROM ARTIGOS WITH (NOLOCK) WHERE DESIGNACAO Like @Procura AND CODEMPRESA = " & NEmpresa & " AND FAMILIA = @Familia"
        Else
            Strp = "SELECT CODIGO AS " & Label1 & " , DESIGNACAO as " & Label2 & " , ENVIAR AS " & Label3 & " , FLG_PRECO AS " & Label4 & " FROM ARTIGOS WITH (NOLOCK) WHERE DESIGNACAO like @Procura AND CODEMPRESA = " & NEmpresa
        End If
        Dim conector As New SqlConnection(Conn)
        Dim cmd As New SqlCommand(Strp, conector)
        ' Wrapping the text in % matches it anywhere in DESIGNACAO. An empty search lists every
        ' item of the company whose description is not null.
        cmd.Parameters.AddWithValue("@Procura", "%" & ValoraProcurar & "%")
        cmd.Parameters.AddWithValue("@Familia", TxtControloF.Text)
        Dim Da As New SqlDataAdapter(cmd)
        Dim Dt As New DataTable
        ' Fill opens and closes the connection itself, which is why it is never opened here.
        Da.Fill(Dt)
        DGVArtigos.DataSource = Dt
        Da.Dispose()
    End Sub

    '-Procura Dinâmica Por Família-
    Sub FilterDataF(ByVal ValoraProcurar As String)
        Dim Conn As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        ' The family list is scoped to the current company, the same as the items.
        Dim Strp As String = "SELECT CODFAMILIA, NOMEFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE NOMEFAMILIA like @Procura AND CODEMPRESA = " & NEmpresa
        Dim conector As New SqlConnection(Conn)
        Dim cmd As New SqlCommand(Strp, conector)
        cmd.Parameters.AddWithValue("@Procura", "%" & ValoraProcurar & "%")
        Dim Da As New SqlDataAdapter(cmd)
        Dim Dt As New DataTable
        Da.Fill(Dt)
        DGVFamilias.DataSource = Dt
        Dim Tabela As String = "ARTIGOS"
        Dim Label1 As String = ClsIdioma.Traducoes("Código")
        Dim Label2 As String = ClsIdioma.Traducoes("Descrição")
        Dim Label3 As String = ClsIdioma.Traducoes("Enviar")
        Dim Label4 As String = "'€'"
        Dim Conn2 As String = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
        Dim Strp2 As String = "SELECT CODIGO AS " & Label1 & " , DESIGNACAO as " & Label2 & " , ENVIAR AS " & Label3 & " , FLG_PRECO AS " & Label4 & " FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = " & NEmpresa()
        Dim conector2 As New SqlConnection(Conn2)
        conector.Open()
        Dim cmd2 As New SqlCommand(Strp2, conector2)
        Dim Da2 As New SqlDataAdapter(cmd2)
        Dim cmb As New SqlCommandBuilder(Da2)
        Dim ds As New DataSet
        Da2.Fill(ds, Tabela)
        Dim Dt2 As DataTable = ds.Tables(Tabela)
        conector.Close()
        conector.Dispose()
        ' After each family search the item grid goes back to every item of the company, and the
        ' counter follows it.
        DGVArtigos.DataSource = ds.Tables(Tabela)
        DGVArtigos.ReadOnly = True
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        LblContador.Text = DGVArtigos.Rows.Count
        ' Focus returns to the family box so typing can go on.
        TxtProcurarF.Select()
    End Sub

    '-Validações-

    '-Validação da Família-
    Private Sub TxtFamilia_Leave(sender As Object, e As EventArgs) Handles TxtFamilia.Leave
        If (TxtFamilia.Text <> "") Then
            ' Starts as "0", so a code with no match in FAMILIAS leaves 0 in the box and a blank
            ' description.
            Dim codFam As String = 0
            Dim descFam As String = ""
            Dim Tabela As String = "FAMILIAS"

            Dim sqlCon As New SqlConnection()
            sqlCon.ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            sqlCon.Open()
            ' TOP 1 with the company filter means only the first matching row is read, even if the
            ' code repeats.
            Dim sqlQuery As String = "SELECT TOP 1 * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND CODFAMILIA = @Codigo"

            Dim sqlCmd As New SqlCommand(sqlQuery, sqlCon)
            sqlCmd.Parameters.AddWithValue("@Codigo", TxtFamilia.Text)
            Dim sqlReader As SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows Then
                sqlReader.Read()
                codFam = sqlReader("CodFamilia")
                descFam = sqlReader("NomeFamilia")
            End If

            sqlCon.Close()

            ' Writes back the code as stored in the table, replacing what was typed.
            TxtFamilia.Text = codFam
            TxtDescFamilia.Text = descFam

            ' Only a blank stored code clears both fields. A missing row shows 0 instead.
            If Trim(TxtFamilia.Text) = "" Then
                TxtFamilia.Text = ""
                TxtDescFamilia.Text = ""
            End If
        Else
            ' Empty input also clears the description, so code and description never disagree.
            TxtFamilia.Text = ""
            TxtDescFamilia.Text = ""
        End If
        ' Runs on every exit, whether or not a row was found.
        TxtFamilia.BackColor = Color.Gainsboro
    End Sub

    Private Sub TxtIVA_Leave(sender As Object, e As EventArgs) Handles TxtIVA.Leave
        If (TxtIVA.Text <> "") Then
            ' Same rule as the family lookup: no matching NUMERO leaves 0 in the box.
            Dim codTax As String = 0
            Dim descTax As String = ""
            Dim Tabela As String = "TAXAS"

            Dim sqlCon As New SqlConnection()
            sqlCon.ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            sqlCon.Open()
            Dim sqlQuery As String = "SELECT TOP 1 * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = @Codigo"

            Dim sqlCmd As New SqlCommand(sqlQuery, sqlCon)
            sqlCmd.Parameters.AddWithValue("@Codigo", TxtIVA.Text)
            Dim sqlReader As SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows Then
                sqlReader.Read()
                codTax = sqlReader("Numero")
                descTax = sqlReader("Taxa")
            End If

            sqlCon.Close()
            sqlCmd.Dispose()

            TxtIVA.Text = codTax
            ' The rate is shown with a percent sign, so a Taxa of 23 shows as "23%". With no match
            ' it shows just "%".
            LblValorIva.Text = descTax & "%"

            If Trim(TxtIVA.Text) = "" Then
                TxtIVA.Text = ""
                LblValorIva.Text = ""
            End If
        Else
            TxtIVA.Text = ""
            ' Empty input clears the rate label as well.
            LblValorIva.Text = ""
        End If
        TxtIVA.BackColor = Color.Gainsboro
    End Sub

    Private Sub TxtIngredientes_Leave(sender As Object, e As EventArgs) Handles TxtIngredientes.Leave
        If (TxtIngredientes.Text <> "") Then
            ' Same rule as the family lookup: no match leaves 0 and a blank description.
            Dim codIng As String = 0
            Dim descIng As String = ""
            Dim Tabela As String = "INGREDIENTES"

            Dim sqlCon As New SqlConnection()
            sqlCon.ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            sqlCon.Open()
            Dim sqlQuery As String = "SELECT TOP 1 * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = @Codigo"

            Dim sqlCmd As New SqlCommand(sqlQuery, sqlCon)
            sqlCmd.Parameters.AddWithValue("@Codigo", TxtIngredientes.Text)
            Dim sqlReader As SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows Then
                sqlReader.Read()
                codIng = sqlReader("Numero")
                descIng = sqlReader("Designacao")
            End If

            sqlCon.Close()

            TxtIngredientes.Text = codIng
            LblDescIngredientes.Text = descIng

            If Trim(TxtIngredientes.Text) = "" Then
                TxtIngredientes.Text = ""
                LblDescIngredientes.Text = ""
            End If
        Else
            TxtIngredientes.Text = ""
            LblDescIngredientes.Text = ""
        End If
        TxtIngredientes.BackColor = Color.Gainsboro
    End Sub

    Private Sub TxtUnidade_Leave(sender As Object, e As EventArgs) Handles TxtUnidade.Leave
        If (TxtUnidade.Text <> "") Then
            ' Same rule as the family lookup: no match leaves 0 and a blank unit label.
            Dim codUni As String = 0
            Dim descUni As String = ""
            Dim Tabela As String = "UNIDADES"

            Dim sqlCon As New SqlConnection()
            sqlCon.ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            sqlCon.Open()
            Dim sqlQuery As String = "SELECT TOP 1 * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = @Codigo"

            Dim sqlCmd As New SqlCommand(sqlQuery, sqlCon)
            sqlCmd.Parameters.AddWithValue("@Codigo", TxtUnidade.Text)
            Dim sqlReader As SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows Then
                sqlReader.Read()
                codUni = sqlReader("Numero")
                descUni = sqlReader("Descricao")
            End If

            sqlCon.Close()

            TxtUnidade.Text = codUni
            LblUN.Text = descUni

            If Trim(TxtUnidade.Text) = "" Then
                TxtUnidade.Text = ""
                LblUN.Text = ""
            End If
        Else
            TxtUnidade.Text = ""
            LblUN.Text = ""
        End If
        TxtUnidade.BackColor = Color.Gainsboro
    End Sub

    Private Sub TxtCodFornecedor_Leave(sender As Object, e As EventArgs) Handles TxtCodFornecedor.Leave
        If (TxtCodFornecedor.Text <> "") Then
            ' Same rule as the family lookup: no match leaves 0 and a blank supplier name.
            Dim codFor As String = 0
            Dim descFor As String = ""
            Dim Tabela As String = "FORNECEDORES"

            Dim sqlCon As New SqlConnection()
            sqlCon.ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            sqlCon.Open()
            Dim sqlQuery As String = "SELECT TOP 1 * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND CODIGO = @Codigo"

            Dim sqlCmd As New SqlCommand(sqlQuery, sqlCon)
            sqlCmd.Parameters.AddWithValue("@Codigo", TxtCodFornecedor.Text)
            Dim sqlReader As SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows Then
                sqlReader.Read()
                codFor = sqlReader("Codigo")
                descFor = sqlReader("Nome")
            End If

            sqlCon.Close()

            TxtCodFornecedor.Text = codFor
            TxtNomeFornecedor.Text = descFor

            If Trim(TxtCodFornecedor.Text) = "" Then
                TxtCodFornecedor.Text = ""
                TxtNomeFornecedor.Text = ""
            End If
        Else
            TxtCodFornecedor.Text = ""
            TxtNomeFornecedor.Text = ""
        End If
        TxtCodFornecedor.BackColor = Color.Gainsboro
    End Sub

    Private Sub TxtNomeFornecedor_Leave(sender As Object, e As EventArgs) Handles TxtNomeFornecedor.Leave
        ' This checks the code box, not the name box. Leaving the name field re-runs the supplier
        ' lookup by code, so a typed name is replaced by the stored one. It is cleared when the
        ' code box is empty.
        If (TxtCodFornecedor.Text <> "") Then
            Dim codFor As String = 0
            Dim descFor As String = ""
            Dim Tabela As String = "FORNECEDORES"

            Dim sqlCon As New SqlConnection()
            sqlCon.ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            sqlCon.Open()
            Dim sqlQuery As String = "SELECT TOP 1 * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND CODIGO = @Codigo"

            Dim sqlCmd As New SqlCommand(sqlQuery, sqlCon)
            sqlCmd.Parameters.AddWithValue("@Codigo", TxtCodFornecedor.Text)
            Dim sqlReader As SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows Then
                sqlReader.Read()
                codFor = sqlReader("Codigo")
                descFor = sqlReader("Nome")
            End If

            sqlCon.Close()

            TxtCodFornecedor.Text = codFor
            TxtNomeFornecedor.Text = descFor

            If Trim(TxtCodFornecedor.Text) = "" Then
                TxtCodFornecedor.Text = ""
                TxtNomeFornecedor.Text = ""
            End If
        Else
            TxtCodFornecedor.Text = ""
            TxtNomeFornecedor.Text = ""
        End If
        ' Only the name box colour is reset here. The code box keeps its own reset in
        ' TxtCodFornecedor_Leave.
        TxtNomeFornecedor.BackColor = Color.Gainsboro
    End Sub

    Private Sub TxtNutrientes_Leave(sender As Object, e As EventArgs) Handles TxtNutrientes.Leave
        If (TxtNutrientes.Text <> "") Then
            ' Same rule as the family lookup: no match leaves 0 and a blank description.
            Dim codNut As String = 0
            Dim descNut As String = ""
            Dim Tabela As String = "NUTRIENTES"

            Dim sqlCon As New SqlConnection()
            sqlCon.ConnectionString = "Data Source=(local)\SQLEXPRESS;Initial Catalog=master;Integrated Security=True;Pooling=False;database=" & BaseDados
            sqlCon.Open()
            Dim sqlQuery As String = "SELECT TOP 1 * FROM " & Tabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND NUMERO = @Codigo"

            Dim sqlCmd As New SqlCommand(sqlQuery, sqlCon)
            sqlCmd.Parameters.AddWithValue("@Codigo", TxtNutrientes.Text)
            Dim sqlReader As SqlDataReader = sqlCmd.ExecuteReader()
            If sqlReader.HasRows Then
                sqlReader.Read()
                codNut = sqlReader("Numero")
                descNut = sqlReader("Designacao")
            End If

            sqlCon.Close()

            TxtNutrientes.Text = codNut
            LblDescNutrientes.Text = descNut

            If Trim(TxtNutrientes.Text) = "" Then
                TxtNutrientes.Text = ""
                LblDescNutrientes.Text = ""
            End If
        Else
            TxtNutrientes.Text = ""
            LblDescNutrientes.Text = ""
        End If
        TxtNutrientes.BackColor = Color.Gainsboro
    End Sub

    '-Fechar-
    '-Por click no Codigo-
    Private Sub TxtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodigo.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Closes the screen and hands focus back to the main form's global panel.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras-
        Dim intASCII As Int16 = Asc(e.KeyChar)
        ' A Keys.None result from SoNumeros marks the key as rejected. Setting Handled stops it
        ' reaching the box.
        intASCII = SoNumeros(intASCII)
        If intASCII = Keys.None Then
            e.Handled = True
        End If
    End Sub

    '-Por click na Procura da Familia-
    Private Sub TxtProcurarF_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtProcurarF.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Escape in either search box closes the screen, like in every other field.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    '-Por click na Pesquisa do Artigo-
    Private Sub TxtProcurarArt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtProcurarArt.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub
    '-Por click na Descrição-
    Private Sub TxtNome_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNome.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    '-Por click na Descrição 2-
    Private Sub TxtNome2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNome2.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    '-Por click no EAN Principal-
    Private Sub TxtEAN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtEAN.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
    End Sub

    '-Por click na Familia-
    Private Sub TxtFamilia_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtFamilia.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Escape closes the screen. Other keys pass the same SoNumeros filter as the code box.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras-
        Dim intASCII As Int16 = Asc(e.KeyChar)
        intASCII = SoNumeros(intASCII)
        If intASCII = Keys.None Then
            e.Handled = True
        End If
    End Sub

    '-Por click no IVA-
    Private Sub TxtIVA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtIVA.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Escape closes the screen. Other keys pass the same SoNumeros filter as the code box.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras-
        Dim intASCII As Int16 = Asc(e.KeyChar)
        intASCII = SoNumeros(intASCII)
        If intASCII = Keys.None Then
            e.Handled = True
        End If
    End Sub


    '-Por click na Unidade-
    Private Sub TxtUnidade_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtUnidade.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Escape closes the screen. Other keys pass the same SoNumeros filter as the code box.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras-
        Dim intASCII As Int16 = Asc(e.KeyChar)
        intASCII = SoNumeros(intASCII)
        If intASCII = Keys.None Then
            e.Handled = True
        End If
    End Sub

    '-Por click no Numero de Isenção-
    Private Sub TxtNIsencao_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNIsencao.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Escape closes the screen. Other keys pass the same SoNumeros filter as the code box.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras-
        Dim intASCII As Int16 = Asc(e.KeyChar)
        intASCII = SoNumeros(intASCII)
        If intASCII = Keys.None Then
            e.Handled = True
        End If
    End Sub

    '-Por click no CDecimais-
    Private Sub TxtCDecimais_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCDecimais.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Escape closes the screen. Other keys pass the same SoNumeros filter as the code box.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras-
        Dim intASCII As Int16 = Asc(e.KeyChar)
        intASCII = SoNumeros(intASCII)
        If intASCII = Keys.None Then
            e.Handled = True
        End If
    End Sub

    '-Por click no Preço 1-
    Private Sub TxtPreco1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPreco1.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Besides closing on Escape, this handler lets only digits, backspace (8) and the
            ' comma through, the comma being the decimal separator. Any key at all, accepted or
            ' not, ticks ChkEnviarPreco.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras ou Simbolos (mas permite a ",")-
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
        '-Assinalar a check do Preço-
        ChkEnviarPreco.Checked = True
    End Sub

    '-Por click no Preço 2-
    Private Sub TxtPreco2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPreco2.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Same key filter as Preço 1, and any key pressed ticks ChkEnviarPreco.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras ou Simbolos (mas permite a ",")-
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
        '-Assinalar a check do Preço-
        ChkEnviarPreco.Checked = True
    End Sub

    '-Por click no Preço 3-
    Private Sub TxtPreco3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPreco3.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Same key filter as Preço 1, and any key pressed ticks ChkEnviarPreco.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras ou Simbolos (mas permite a ",")-
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
        '-Assinalar a check do Preço-
        ChkEnviarPreco.Checked = True
    End Sub

    '-Por click no Preço 4-
    Private Sub TxtPreco4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPreco4.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Same key filter as Preço 1, and any key pressed ticks ChkEnviarPreco.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras ou Simbolos (mas permite a ",")-
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
        '-Assinalar a check do Preço-
        ChkEnviarPreco.Checked = True
    End Sub

    '-Por click no Custo-
    Private Sub TxtCusto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCusto.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Same digit, backspace and comma filter as the price boxes, but the send-price check
            ' is left alone.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras ou Simbolos (mas permite a ",")-
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
    End Sub

    '-Margem-
    Private Sub TxtMargem1_TextChanged(sender As Object, e As EventArgs) Handles TxtMargem1.TextChanged
        ' Val reads only the leading number and stops at the "%", so "15%" gives 15. Dividing by
        ' 100 undoes the ×100 of the "%" format. Typing 5 before the sign of "15%" gives "155%",
        ' which reads as 155 and shows as "155%". An empty box becomes "0%".
        TxtMargem1.Text = Format(Val(TxtMargem1.Text) / 100, "#0%")
        ' Puts the caret just before the "%" so the next digit lands in the number. The text is at
        ' least "0%", so the position is never below 1.
        TxtMargem1.SelectionStart = Len(TxtMargem1.Text) - 1
    End Sub

    Private Sub TxtMargem2_TextChanged(sender As Object, e As EventArgs) Handles TxtMargem2.TextChanged
        ' Same reformatting as TxtMargem1: the leading number becomes a whole percent.
        TxtMargem2.Text = Format(Val(TxtMargem2.Text) / 100, "#0%")
        TxtMargem2.SelectionStart = Len(TxtMargem2.Text) - 1
    End Sub

    Private Sub TxtMargem3_TextChanged(sender As Object, e As EventArgs) Handles TxtMargem3.TextChanged
        ' Same reformatting as TxtMargem1: the leading number becomes a whole percent.
        TxtMargem3.Text = Format(Val(TxtMargem3.Text) / 100, "#0%")
        TxtMargem3.SelectionStart = Len(TxtMargem3.Text) - 1
    End Sub

    Private Sub TxtMargem4_TextChanged(sender As Object, e As EventArgs) Handles TxtMargem4.TextChanged
        ' Same reformatting as TxtMargem1: the leading number becomes a whole percent.
        TxtMargem4.Text = Format(Val(TxtMargem4.Text) / 100, "#0%")
        TxtMargem4.SelectionStart = Len(TxtMargem4.Text) - 1
    End Sub

    '-Por click na QtdCodBarras-
    Private Sub TxtQtdCodBarras_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtQtdCodBarras.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Escape closes the screen. Other keys pass the SoNumeros filter, so the quantity
            ' takes digits only.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras-
        Dim intASCII As Int16 = Asc(e.KeyChar)
        intASCII = SoNumeros(intASCII)
        If intASCII = Keys.None Then
            e.Handled = True
        End If
    End Sub

    '-Por click no PSIVA1-
    Private Sub TxtPSIVA1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPSIVA1.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Same digit, backspace and comma filter as the price boxes, without ticking the
            ' send-price check.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras ou Simbolos (mas permite a ",")-
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
    End Sub

    '-Por click no PSIVA2-
    Private Sub TxtPSIVA2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPSIVA2.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Same digit, backspace and comma filter as the price boxes, without ticking the
            ' send-price check.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras ou Simbolos (mas permite a ",")-
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
    End Sub

    '-Por click no PSIVA3-
    Private Sub TxtPSIVA3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPSIVA3.KeyPress
        '-Escape-
        If e.KeyChar = Chr(Keys.Escape) Then
            ' Same digit, backspace and comma filter as the price boxes, without ticking the
            ' send-price check.
            Me.Close()
            FrmPrincipal.PnlGlobal.Select()
        End If
        '-Validação para Não Pudeerem Introduzir Letras ou Simbolos (mas permite a ",")-
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or e.KeyChar = ",")
    End Sub

End Class
