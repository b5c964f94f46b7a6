Partial Public Class FrmArtigosV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This checks a typed VAT code against TAXAS for the current company. A match shows the code
    ''' with its rate plus "%". An empty box clears both fields.
    ''' </summary>
    Private Sub TxtIVA_Leave(sender As Object, e As EventArgs) Handles TxtIva.Leave
        'ok
        If TxtIva.Text <> "" Then
            ' Assigning 0 to a String gives "0". If the code is not found, the box is rewritten as
            ' "0" and the description as "%".
            Dim VNumero As String = 0
            Dim VDesc As String = ""
            Dim VTabela As String = "TAXAS"
            Dim CnnQuery As New SqlClient.SqlConnection
            CnnQuery.ConnectionString = ClsLigacaoSql.StrQueryLig
            CnnQuery.Open()
            Dim CmdQuery As SqlClient.SqlCommand
            Dim DrQuery As SqlClient.SqlDataReader
            Dim StrQuery As String
            ' WITH(NOLOCK) reads without shared locks, so the lookup does not wait on other
            ' writers but may see uncommitted rows.
            StrQuery = "SELECT TOP 1 * FROM " & VTabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero"
            CmdQuery = New SqlClient.SqlCommand(StrQuery, CnnQuery)
            ' Every lookup is restricted to the current company, so codes from other companies
            ' never match.
            CmdQuery.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
            CmdQuery.Parameters.AddWithValue("@Numero", TxtIva.Text)
            DrQuery = CmdQuery.ExecuteReader
            If DrQuery.HasRows Then
                DrQuery.Read()
                VNumero = DrQuery("Numero")
                VDesc = DrQuery("Taxa")
            End If
            CnnQuery.Close()
            TxtIva.Text = VNumero
            TxtDescIva.Text = VDesc & "%"

            If Trim(TxtIva.Text) = "" Then
                TxtIva.Text = ""
                TxtDescIva.Text = ""
            End If
        Else
            ' The description is cleared along with the code so no stale description is left
            ' beside an empty code.
            TxtIva.Text = ""
            TxtDescIva.Text = ""
        End If

    End Sub


    ''' <summary>
    ''' This works like TxtIVA_Leave but against UNIDADES, and it shows Descricao without any "%".
    ''' </summary>
    Private Sub TxtUnidades_Leave(sender As Object, e As EventArgs) Handles TxtUnidades.Leave
        'ok
        If TxtUnidades.Text <> "" Then
            Dim VNumero As String = 0
            Dim VDesc As String = ""
            Dim VTabela As String = "UNIDADES"
            Dim CnnQuery As New SqlClient.SqlConnection
            CnnQuery.ConnectionString = ClsLigacaoSql.StrQueryLig
            CnnQuery.Open()
            Dim CmdQuery As SqlClient.SqlCommand
            Dim DrQuery As SqlClient.SqlDataReader
            Dim StrQuery As String
            StrQuery = "SELECT TOP 1 * FROM " & VTabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND NUMERO = @Numero"
            CmdQuery = New SqlClient.SqlCommand(StrQuery, CnnQuery)
            CmdQuery.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
            CmdQuery.Parameters.AddWithValue("@Numero", TxtUnidades.Text)
            DrQuery = CmdQuery.ExecuteReader
            If DrQuery.HasRows Then
                DrQuery.Read()
                VNumero = DrQuery("Numero")
                VDesc = DrQuery("Descricao")
            End If
            CnnQuery.Close()
            TxtUnidades.Text = VNumero
            TxtDescUnidades.Text = VDesc
            If Trim(TxtUnidades.Text) = "" Then
                TxtUnidades.Text = ""
                TxtDescUnidades.Text = ""
            End If
        Else
            TxtUnidades.Text = ""
            TxtDescUnidades.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' This opens the VAT picker on the rate currently shown. The rate is taken from the
    ''' description text, not from the code box.
    ''' </summary>
    Private Sub PBIVAVer_Click(sender As Object, e As EventArgs) Handles PBIVAVer.Click

        Dim VNumero As String = 0
        Dim VTabela As String = "TAXAS"
        Dim CnnQuery As New SqlClient.SqlConnection
        CnnQuery.ConnectionString = ClsLigacaoSql.StrQueryLig
        CnnQuery.Open()
        Dim CmdQuery As SqlClient.SqlCommand
        Dim DrQuery As SqlClient.SqlDataReader
        Dim StrQuery As String
        Dim VDesc As String
        Dim veloridos As String

        If TxtDescIva.Text.Trim() <> "" Then
            'ok
            veloridos = TxtDescIva.Text.Replace(",", ".")
            ' TxtIVA_Leave always writes the rate followed by a "%", so the last character is
            ' dropped here. For example, "23,5%" becomes "23.5%" after the comma swap, then "23.5"
            ' for @Taxa.
            veloridos = veloridos.Substring(0, veloridos.Length - 1)

            ' Only the text after the last "-" is kept, including any space that follows the dash.
            ' Text with no "-" passes through whole.
            veloridos = veloridos.Split("-").Last
            ' A description of "%" alone (TxtIVA_Leave on a code TAXAS lacks) leaves no rate, and
            ' an empty rate is no number for TAXA: it searches for 0, as no description does.
            If veloridos.Trim() = "" Then veloridos = "0"
        Else
            ' With no description, the lookup searches for a rate of 0.
            veloridos = "0"
        End If

        StrQuery = "SELECT TOP 1 * FROM " & VTabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND TAXA = @Taxa"
        CmdQuery = New SqlClient.SqlCommand(StrQuery, CnnQuery)
        CmdQuery.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
        CmdQuery.Parameters.AddWithValue("@Taxa", veloridos)
        DrQuery = CmdQuery.ExecuteReader
        If DrQuery.HasRows Then
            DrQuery.Read()
            VNumero = DrQuery("Numero")
            VDesc = DrQuery("Descricao")
        End If
        CnnQuery.Close()
        ' This assumes CmbIVAS lists the rates in Numero order starting at 1, so Numero 3 selects
        ' index 2. If no row matched, VNumero stays "0" and the index becomes -1, which clears the
        ' selection. A Numero above the item count makes the SelectedIndex setter throw.
        CmbIVAS.SelectedIndex = VNumero - 1

        PnlIVASEscolha.Visible = True
        PnlUnidadesEscolha.Visible = False
        PnlFamiliasEscolha.Visible = False


        ClsCores.CorFundo_Branco(TxtDescFamilia)
        ClsCores.CorFundo_Branco(TxtDescIva)
        ClsCores.CorFundo_Branco(Me.TxtDescUnidades)


    End Sub


    Private Sub PBUnidadesVer_Click(sender As Object, e As EventArgs) Handles PBUnidadesVer.Click
        Dim VNumero As String = 0
        Dim VTabela As String = "UNIDADES"
        Dim CnnQuery As New SqlClient.SqlConnection
        CnnQuery.ConnectionString = ClsLigacaoSql.StrQueryLig
        CnnQuery.Open()
        Dim CmdQuery As SqlClient.SqlCommand
        Dim DrQuery As SqlClient.SqlDataReader
        Dim StrQuery As String
        Dim VDesc As String
        ' Units are looked up by description, not by code, so TxtDescUnidades must hold the exact
        ' Descricao text that TxtUnidades_Leave copies from UNIDADES.
        StrQuery = "SELECT TOP 1 * FROM " & VTabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND DESCRICAO = @Descricao"
        CmdQuery = New SqlClient.SqlCommand(StrQuery, CnnQuery)
        CmdQuery.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
        CmdQuery.Parameters.AddWithValue("@Descricao", Me.TxtDescUnidades.Text)
        DrQuery = CmdQuery.ExecuteReader
        If DrQuery.HasRows Then
            DrQuery.Read()
            VNumero = DrQuery("Numero")
            VDesc = DrQuery("Descricao")
        End If
        CnnQuery.Close()
        ' This uses the same mapping as the VAT picker: Numero n selects item n-1, and no match
        ' gives -1 (no selection).
        CmbUnidades.SelectedIndex = VNumero - 1
        Me.PnlUnidadesEscolha.Visible = True
        Me.PnlIVASEscolha.Visible = False
        Me.PnlFamiliasEscolha.Visible = False

        ClsCores.CorFundo_Branco(TxtDescFamilia)
        ClsCores.CorFundo_Branco(TxtDescIva)
        ClsCores.CorFundo_Branco(Me.TxtDescUnidades)

    End Sub

    ''' <summary>
    ''' This loads every family of the current company into the picker grid and shows only the
    ''' family panel.
    ''' </summary>
    Private Sub PBFamVer_Click(sender As Object, e As EventArgs) Handles PBFamVer.Click
        'Chamar DGV Familias
        Dim VTabela As String = "FAMILIAS"
        Dim cn As String
        cn = ClsLigacaoSql.StrQueryLig
        Dim StrQuery2 As String
        StrQuery2 = "SELECT CODFAMILIA, NOMEFAMILIA FROM " & VTabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
        Dim conex1 As New System.Data.SqlClient.SqlConnection(cn)
        conex1.Open()
        Dim comd1 As New System.Data.SqlClient.SqlCommand(StrQuery2, conex1)
        comd1.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
        Dim da As New System.Data.SqlClient.SqlDataAdapter(comd1)
        Dim cb As New System.Data.SqlClient.SqlCommandBuilder(da)
        Dim ds As New DataSet
        da.Fill(ds, VTabela)
        Dim dt As DataTable = ds.Tables(VTabela)
        conex1.Close()
        conex1.Dispose()
        Me.DGVFamiliasEscolha.DataSource = ds.Tables(VTabela)
        ' A read-only grid with full-row selection means any click selects a row instead of
        ' starting an edit, so CellEnter can read both columns.
        Me.DGVFamiliasEscolha.ReadOnly = True
        Me.DGVFamiliasEscolha.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DGVFamiliasEscolha.AdvancedCellBorderStyle.Bottom = System.Windows.Forms.DataGridViewAdvancedCellBorderStyle.None
        Me.DGVFamiliasEscolha.AdvancedCellBorderStyle.Left = System.Windows.Forms.DataGridViewAdvancedCellBorderStyle.None
        Me.DGVFamiliasEscolha.AdvancedCellBorderStyle.Right = System.Windows.Forms.DataGridViewAdvancedCellBorderStyle.None
        ' This keeps the fixed 30-pixel row height set below.
        Me.DGVFamiliasEscolha.AllowUserToResizeRows = False
        Me.PnlFamiliasEscolha.Visible = True
        Me.PnlIVASEscolha.Visible = False
        Me.PnlUnidadesEscolha.Visible = False
        'altura linhas

        For i As Integer = 0 To Me.DGVFamiliasEscolha.Rows.Count - 1 Step +1
            Dim objrow As DataGridViewRow = Me.DGVFamiliasEscolha.Rows(i)
            objrow.Height = 30
        Next

        ClsCores.CorFundo_Branco(TxtDescFamilia)
        ClsCores.CorFundo_Branco(TxtDescIva)
        ClsCores.CorFundo_Branco(Me.TxtDescUnidades)


    End Sub


    Private Sub PBMostrarIvas_Click(sender As Object, e As EventArgs) Handles PBMostrarIvas.Click
        ' This opens the VAT drop-down list directly, without waiting for the user to click the
        ' combo.
        Me.CmbIVAS.DroppedDown = True

    End Sub

    Private Sub PBFecharIVAEscolha_Click(sender As Object, e As EventArgs) Handles PBFecharIVAEscolha.Click
        Me.PnlIVASEscolha.Visible = False
    End Sub

    Private Sub PBFecharUNEscolha_Click(sender As Object, e As EventArgs) Handles PBFecharUNEscolha.Click
        Me.PnlUnidadesEscolha.Visible = False

    End Sub

    Private Sub PBMostrarUnidades_Click(sender As Object, e As EventArgs) Handles PBMostrarUnidades.Click
        Me.CmbUnidades.DroppedDown = True
    End Sub

    Private Sub PBFecharFamEscolha_Click(sender As Object, e As EventArgs) Handles PBFecharFamEscolha.Click
        ' The search box is reset to the translated placeholder, so the next opening starts
        ' unfiltered text-wise.
        TxtProcurarFamiliasDet.Text = ClsIdioma.Traducoes("Pesquisar")
        Me.PnlFamiliasEscolha.Visible = False
    End Sub

    Private Sub TxtProcurarFamiliasDet_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarFamiliasDet.TextChanged
        ' This refilters on every change, including when the placeholder text is assigned in code.
        FilterDataF2(TxtProcurarFamiliasDet.Text)
    End Sub

    Private Sub DGVFamiliasEscolha_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamiliasEscolha.CellEnter
        Try
            If Me.DGVFamiliasEscolha.RowCount > 0 Then
                ' The current row's code and name, read by column name from its bound row (the
                ' order of the selected cells is the runtime's: under Mono the name came first).
                TxtControloF2.Text = Me.DGVFamiliasEscolha.CurrentRow.DataBoundItem("CodFamilia").ToString()
                TxtControloFNome2.Text = Me.DGVFamiliasEscolha.CurrentRow.DataBoundItem("NomeFamilia").ToString()
                VSelecao2 = Me.DGVFamiliasEscolha.CurrentCell.RowIndex
            Else
                TxtControloF2.Text = ""
                TxtControloFNome2.Text = ""
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGVFamiliasEscolha_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVFamiliasEscolha.CellFormatting
        Dim VCor As Color = Color.White
        Dim VFonte As Font

        ' Every row is restriped on each cell-format call. The colours follow the current row
        ' position, so after filtering or sorting they still alternate white and WhiteSmoke.
        For Each objrow As DataGridViewRow In Me.DGVFamiliasEscolha.Rows
            objrow.DefaultCellStyle.BackColor = VCor
            If VCor = Color.White Then
                VCor = Color.WhiteSmoke
            Else
                VCor = Color.White
            End If
        Next

        VFonte = New Font(Me.DGVFamiliasEscolha.Font, FontStyle.Bold)
        ' Only cells of the selected row get the bold font.
        If Me.DGVFamiliasEscolha.Rows(e.RowIndex).Selected Then
            e.CellStyle.Font = VFonte
        Else
            VFonte = New Font(Me.DGVFamiliasEscolha.Font, FontStyle.Bold)
        End If
    End Sub


    ''' <summary>
    ''' Despite its name, this handles MouseClick, so a single click anywhere on the grid picks the
    ''' family. It uses the code and name that CellEnter last copied into the hidden control boxes.
    ''' </summary>
    Private Sub DGVFamiliasEscolha_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DGVFamiliasEscolha.MouseClick
        Me.PnlFamiliasEscolha.Visible = False
        ' The old code must be read before it is overwritten on the next line. Otherwise the
        ' change test below would never see a difference.
        Dim VAntes = TxtFam.Text
        TxtFam.Text = TxtControloF2.Text
        TxtDescFamilia.Text = TxtControloFNome2.Text

        ' VerificaAlteracoes runs only when the trimmed code actually changed. Choosing the same
        ' family again does not count as an edit.
        If VAntes.Trim <> TxtControloF2.Text.Trim Then
            VerificaAlteracoes(sender)

        End If

    End Sub

    ''' <summary>
    ''' This puts the whole item form into edit mode, then opens the family picker. The header turns
    ''' red, the save controls are shown, each RS* marker is swapped for its *2 counterpart, and the
    ''' grey picker buttons give way to the active Ver buttons.
    ''' </summary>
    Private Sub PBFamGrey_Click(sender As Object, e As EventArgs) Handles PBFamGrey.Click
        Me.PnlFamiliasEscolha.Visible = True

        ' The header reads "Editar" only on the first switch into edit mode. This test must run
        ' before RSGravar is made visible below, because once it is visible the existing label
        ' text is kept.
        If RSGravar.Visible = False Then
            LblArtigoEsq.Text = ClsIdioma.Traducoes("Editar")
        End If

        ClsCores.CorFundo_Vermelho(LblArtigoEsq)

        ClsCores.CorFundo_Vermelho(PnlSuperiorArtigo)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(Me.TxtCodigo)
        ClsCores.CorFundo_Branco(Me.TxtCodEAN)
        ClsCores.CorFundo_Branco(Me.TxtDescricao)
        ClsCores.CorFundo_Branco(Me.TxtDescricao2)
        ClsCores.CorFundo_Branco(Me.TxtFam)
        ClsCores.CorFundo_Branco(Me.TxtIva)
        ClsCores.CorFundo_Branco(Me.TxtUnidades)
        ClsCores.CorFundo_Branco(Me.TxtPreco1)
        ClsCores.CorFundo_Branco(Me.TxtPreco2)
        ClsCores.CorFundo_Branco(Me.TxtPreco3)
        ClsCores.CorFundo_Branco(Me.TxtPreco4)


        Me.RSCodigo.Visible = False
        Me.RSCodEan.Visible = False
        Me.RSDescricao.Visible = False
        Me.RSDescricao2_1.Visible = False
        Me.RSFam.Visible = False
        Me.RSIva.Visible = False
        Me.RSUnidadades.Visible = False
        Me.RSPreco1.Visible = False
        Me.RSPreco2.Visible = False
        Me.RSPreco3.Visible = False
        Me.RSPreco4.Visible = False

        Me.RSCodigo2.Visible = True
        Me.RSCodEan2.Visible = True
        Me.RSDescricao2.Visible = True
        Me.RSDescricao2_2.Visible = True
        Me.RSFam2.Visible = True
        Me.RSIva2.Visible = True
        Me.RSUnidades2.Visible = True
        Me.RSPreco1_2.Visible = True
        Me.RSPreco2_2.Visible = True
        Me.RSPreco3_2.Visible = True
        Me.RSPreco4_2.Visible = True

        PBFamGrey.Visible = False
        PBIVAGrey.Visible = False
        PBUnidadesGrey.Visible = False
        PBFamVer.Visible = True
        PBIVAVer.Visible = True
        PBUnidadesVer.Visible = True

        Dim VTabela As String = "FAMILIAS"
        Dim cn As String
        cn = ClsLigacaoSql.StrQueryLig
        Dim StrQuery2 As String
        StrQuery2 = "SELECT CODFAMILIA, NOMEFAMILIA FROM " & VTabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
        Dim conex1 As New System.Data.SqlClient.SqlConnection(cn)
        conex1.Open()
        Dim comd1 As New System.Data.SqlClient.SqlCommand(StrQuery2, conex1)
        comd1.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
        Dim da As New System.Data.SqlClient.SqlDataAdapter(comd1)
        Dim cb As New System.Data.SqlClient.SqlCommandBuilder(da)
        Dim ds As New DataSet
        da.Fill(ds, VTabela)
        Dim dt As DataTable = ds.Tables(VTabela)
        conex1.Close()
        conex1.Dispose()
        Me.DGVFamiliasEscolha.DataSource = ds.Tables(VTabela)
        Me.DGVFamiliasEscolha.ReadOnly = True
        Me.DGVFamiliasEscolha.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DGVFamiliasEscolha.AdvancedCellBorderStyle.Bottom = System.Windows.Forms.DataGridViewAdvancedCellBorderStyle.None
        Me.DGVFamiliasEscolha.AdvancedCellBorderStyle.Left = System.Windows.Forms.DataGridViewAdvancedCellBorderStyle.None
        Me.DGVFamiliasEscolha.AdvancedCellBorderStyle.Right = System.Windows.Forms.DataGridViewAdvancedCellBorderStyle.None

        'altura linhas
        For i As Integer = 0 To Me.DGVFamiliasEscolha.Rows.Count - 1 Step +1
            Dim objrow As DataGridViewRow = Me.DGVFamiliasEscolha.Rows(i)
            objrow.Height = 30
        Next

        Me.DGVFamiliasEscolha.AllowUserToResizeRows = False

        Me.PnlFamiliasEscolha.Visible = True
        Me.PnlIVASEscolha.Visible = False
        Me.PnlUnidadesEscolha.Visible = False
    End Sub

    ''' <summary>
    ''' This makes the same switch into edit mode as the family button, then opens the VAT picker
    ''' with the current rate preselected.
    ''' </summary>
    Private Sub PBIVAGrey_Click(sender As Object, e As EventArgs) Handles PBIVAGrey.Click
        If RSGravar.Visible = False Then
            LblArtigoEsq.Text = ClsIdioma.Traducoes("Editar")
        End If

        ClsCores.CorFundo_Vermelho(LblArtigoEsq)

        ClsCores.CorFundo_Vermelho(PnlSuperiorArtigo)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(Me.TxtCodigo)
        ClsCores.CorFundo_Branco(Me.TxtCodEAN)
        ClsCores.CorFundo_Branco(Me.TxtDescricao)
        ClsCores.CorFundo_Branco(Me.TxtDescricao2)
        ClsCores.CorFundo_Branco(Me.TxtFam)
        ClsCores.CorFundo_Branco(Me.TxtIva)
        ClsCores.CorFundo_Branco(Me.TxtUnidades)
        ClsCores.CorFundo_Branco(Me.TxtPreco1)
        ClsCores.CorFundo_Branco(Me.TxtPreco2)
        ClsCores.CorFundo_Branco(Me.TxtPreco3)
        ClsCores.CorFundo_Branco(Me.TxtPreco4)


        Me.RSCodigo.Visible = False
        Me.RSCodEan.Visible = False
        Me.RSDescricao.Visible = False
        Me.RSDescricao2_1.Visible = False
        Me.RSFam.Visible = False
        Me.RSIva.Visible = False
        Me.RSUnidadades.Visible = False
        Me.RSPreco1.Visible = False
        Me.RSPreco2.Visible = False
        Me.RSPreco3.Visible = False
        Me.RSPreco4.Visible = False

        Me.RSCodigo2.Visible = True
        Me.RSCodEan2.Visible = True
        Me.RSDescricao2.Visible = True
        Me.RSDescricao2_2.Visible = True
        Me.RSFam2.Visible = True
        Me.RSIva2.Visible = True
        Me.RSUnidades2.Visible = True
        Me.RSPreco1_2.Visible = True
        Me.RSPreco2_2.Visible = True
        Me.RSPreco3_2.Visible = True
        Me.RSPreco4_2.Visible = True

        PBFamGrey.Visible = False
        PBIVAGrey.Visible = False
        PBUnidadesGrey.Visible = False
        PBFamVer.Visible = True
        PBIVAVer.Visible = True
        PBUnidadesVer.Visible = True

        Dim VNumero As String = 0
        Dim VTabela As String = "TAXAS"
        Dim CnnQuery As New SqlClient.SqlConnection
        CnnQuery.ConnectionString = ClsLigacaoSql.StrQueryLig
        CnnQuery.Open()
        Dim CmdQuery As SqlClient.SqlCommand
        Dim DrQuery As SqlClient.SqlDataReader
        Dim StrQuery As String
        Dim VDesc As String
        Dim veloridos As String

        If TxtDescIva.Text.Trim() <> "" Then
            veloridos = TxtDescIva.Text.Replace(",", ".")
            ' Only the trailing "%" is removed and there is no split on "-", so any text before
            ' the rate is sent to @Taxa as well. A "%" alone leaves no rate: 0 is searched for.
            veloridos = veloridos.Substring(0, veloridos.Length - 1)
            If veloridos.Trim() = "" Then veloridos = "0"
        Else
            veloridos = "0"
        End If

        StrQuery = "SELECT TOP 1 * FROM " & VTabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND TAXA = @Taxa"
        CmdQuery = New SqlClient.SqlCommand(StrQuery, CnnQuery)
        CmdQuery.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
        CmdQuery.Parameters.AddWithValue("@Taxa", veloridos)
        DrQuery = CmdQuery.ExecuteReader
        If DrQuery.HasRows Then
            DrQuery.Read()
            VNumero = DrQuery("Numero")
            VDesc = DrQuery("Descricao")
        End If
        CnnQuery.Close()
        CmbIVAS.SelectedIndex = VNumero - 1
        Me.PnlIVASEscolha.Visible = True
        Me.PnlFamiliasEscolha.Visible = False
        Me.PnlUnidadesEscolha.Visible = False
    End Sub

    ''' <summary>
    ''' This makes the same switch into edit mode, then opens the units picker on the entry whose
    ''' description matches TxtDescUnidades.
    ''' </summary>
    Private Sub PBUnidadesGrey_Click(sender As Object, e As EventArgs) Handles PBUnidadesGrey.Click
        If RSGravar.Visible = False Then
            LblArtigoEsq.Text = ClsIdioma.Traducoes("Editar")
        End If

        ClsCores.CorFundo_Vermelho(LblArtigoEsq)

        ClsCores.CorFundo_Vermelho(PnlSuperiorArtigo)
        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(Me.TxtCodigo)
        ClsCores.CorFundo_Branco(Me.TxtCodEAN)
        ClsCores.CorFundo_Branco(Me.TxtDescricao)
        ClsCores.CorFundo_Branco(Me.TxtDescricao2)
        ClsCores.CorFundo_Branco(Me.TxtFam)
        ClsCores.CorFundo_Branco(Me.TxtIva)
        ClsCores.CorFundo_Branco(Me.TxtUnidades)
        ClsCores.CorFundo_Branco(Me.TxtPreco1)
        ClsCores.CorFundo_Branco(Me.TxtPreco2)
        ClsCores.CorFundo_Branco(Me.TxtPreco3)
        ClsCores.CorFundo_Branco(Me.TxtPreco4)


        Me.RSCodigo.Visible = False
        Me.RSCodEan.Visible = False
        Me.RSDescricao.Visible = False
        Me.RSDescricao2_1.Visible = False
        Me.RSFam.Visible = False
        Me.RSIva.Visible = False
        Me.RSUnidadades.Visible = False
        Me.RSPreco1.Visible = False
        Me.RSPreco2.Visible = False
        Me.RSPreco3.Visible = False
        Me.RSPreco4.Visible = False

        Me.RSCodigo2.Visible = True
        Me.RSCodEan2.Visible = True
        Me.RSDescricao2.Visible = True
        Me.RSDescricao2_2.Visible = True
        Me.RSFam2.Visible = True
        Me.RSIva2.Visible = True
        Me.RSUnidades2.Visible = True
        Me.RSPreco1_2.Visible = True
        Me.RSPreco2_2.Visible = True
        Me.RSPreco3_2.Visible = True
        Me.RSPreco4_2.Visible = True

        PBFamGrey.Visible = False
        PBIVAGrey.Visible = False
        PBUnidadesGrey.Visible = False
        PBFamVer.Visible = True
        PBIVAVer.Visible = True
        PBUnidadesVer.Visible = True

        Dim VNumero As String = 0
        Dim VTabela As String = "UNIDADES"
        Dim CnnQuery As New SqlClient.SqlConnection
        CnnQuery.ConnectionString = ClsLigacaoSql.StrQueryLig
        CnnQuery.Open()
        Dim CmdQuery As SqlClient.SqlCommand
        Dim DrQuery As SqlClient.SqlDataReader
        Dim StrQuery As String
        Dim VDesc As String
        StrQuery = "SELECT TOP 1 * FROM " & VTabela & " WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND DESCRICAO = @Descricao"
        CmdQuery = New SqlClient.SqlCommand(StrQuery, CnnQuery)
        CmdQuery.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
        CmdQuery.Parameters.AddWithValue("@Descricao", TxtDescUnidades.Text)
        DrQuery = CmdQuery.ExecuteReader
        If DrQuery.HasRows Then
            DrQuery.Read()
            VNumero = DrQuery("Numero")
            VDesc = DrQuery("Descricao")
        End If
        CnnQuery.Close()
        CmbUnidades.SelectedIndex = VNumero - 1
        Me.PnlUnidadesEscolha.Visible = True
        Me.PnlFamiliasEscolha.Visible = False
        Me.PnlIVASEscolha.Visible = False
    End Sub

    Private Sub PBApagarPesquisaDet_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisaDet.Click
        ' Setting the placeholder text raises TextChanged, so FilterDataF2 runs with it once. The
        ' full reload below then rebinds the grid with every family of the company.
        TxtProcurarFamiliasDet.Text = ClsIdioma.Traducoes("Pesquisar")

        'Chamar DGV Familias
        Dim VTabela As String = "FAMILIAS"
        Dim cn As String
        cn = ClsLigacaoSql.StrQueryLig
        Dim StrQuery2 As String
        StrQuery2 = "SELECT CODFAMILIA, NOMEFAMILIA FROM " & VTabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
        Dim conex1 As New System.Data.SqlClient.SqlConnection(cn)
        conex1.Open()
        Dim comd1 As New System.Data.SqlClient.SqlCommand(StrQuery2, conex1)
        comd1.Parameters.AddWithValue("@CodEmpresa", MdlGeral.NEmpresa())
        Dim da As New System.Data.SqlClient.SqlDataAdapter(comd1)
        Dim cb As New System.Data.SqlClient.SqlCommandBuilder(da)
        Dim ds As New DataSet
        da.Fill(ds, VTabela)
        Dim dt As DataTable = ds.Tables(VTabela)
        conex1.Close()
        conex1.Dispose()
        Me.DGVFamiliasEscolha.DataSource = ds.Tables(VTabela)
        Me.DGVFamiliasEscolha.ReadOnly = True
        Me.DGVFamiliasEscolha.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DGVFamiliasEscolha.AdvancedCellBorderStyle.Bottom = System.Windows.Forms.DataGridViewAdvancedCellBorderStyle.None
        Me.DGVFamiliasEscolha.AdvancedCellBorderStyle.Left = System.Windows.Forms.DataGridViewAdvancedCellBorderStyle.None
        Me.DGVFamiliasEscolha.AdvancedCellBorderStyle.Right = System.Windows.Forms.DataGridViewAdvancedCellBorderStyle.None

        'altura linhas
        For i As Integer = 0 To Me.DGVFamiliasEscolha.Rows.Count - 1 Step +1
            Dim objrow As DataGridViewRow = Me.DGVFamiliasEscolha.Rows(i)
            objrow.Height = 30
        Next

        Me.DGVFamiliasEscolha.AllowUserToResizeRows = False

    End Sub

    Private Sub PBGrava_Click(sender As Object, e As EventArgs) Handles PBGrava.Click
        ' Saving is delegated to LblGravar_Click with LblGravar as sender and Nothing as e, so
        ' that handler must not read e.
        LblGravar_Click(Me.LblGravar, Nothing)
    End Sub

    Private Sub RSGravar_Click(sender As Object, e As EventArgs) Handles RSGravar.Click
        ' This is the same save path as the PBGrava button.
        LblGravar_Click(Me.LblGravar, Nothing)
    End Sub


End Class
