Imports System.Data.SqlClient

Partial Public Class FrmEnviarArtigos
    Inherits System.Windows.Forms.Form

    Private FonteLinhasNegrito As Font

    Private Sub LibertarFonteLinhas(sender As Object, e As EventArgs) Handles Me.Disposed
        If FonteLinhasNegrito IsNot Nothing Then FonteLinhasNegrito.Dispose()
    End Sub

    Private Sub DGVArtigos_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DGVArtigos.CellFormatting
        Dim CorDaLinha As Color = Color.White
        ' Stripes are recomputed by display index for every row on each formatted cell. This keeps
        ' them alternating after sorting or a refill.
        For Each row As DataGridViewRow In DGVArtigos.Rows
            row.DefaultCellStyle.BackColor = CorDaLinha
            CorDaLinha = If(CorDaLinha = Color.White, Color.WhiteSmoke, Color.White)
        Next

        ' Count mirrors the article grid's row count and is refreshed on every formatting pass.
        Count = DGVArtigos.Rows.Count

        If FonteLinhasNegrito Is Nothing Then FonteLinhasNegrito = New Font(DGVArtigos.Font, FontStyle.Bold)
        Dim TipoLetraLinhas As Font = FonteLinhasNegrito

        ' Selected rows get bold text and the _Bra circle, while unselected rows use _Ver. The
        ' checkbox images are the same in both cases.
        If DGVArtigos.Rows(e.RowIndex).Selected Then
            e.CellStyle.Font = TipoLetraLinhas
            If DGVArtigos.Columns(e.ColumnIndex).Name = "Enviar" Then
                If Not e.Value Is Nothing Then
                    ' A bit column arrives as Boolean, and CInt(True) is -1 in VB, so -1 means the
                    ' flag is set. False becomes an empty 1x1 bitmap, which leaves the cell blank.
                    If CInt(e.Value) = -1 Then e.Value = My.Resources.circulo_5x5_Bra Else e.Value = New Bitmap(1, 1)
                End If
            End If

            If DGVArtigos.Columns(e.ColumnIndex).Name = "Flg_Preco" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then e.Value = My.Resources.circulo_5x5_Bra Else e.Value = New Bitmap(1, 1)
                End If
            End If

            If DGVArtigos.Columns(e.ColumnIndex).Name = "SelectedDet" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then e.Value = My.Resources.chk_on_Enviar Else e.Value = My.Resources.chk_off_Enviar
                End If
            End If

            If DGVArtigos.Columns(e.ColumnIndex).Name = "SelectedPr" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then e.Value = My.Resources.chk_on_Enviar Else e.Value = My.Resources.chk_off_Enviar
                End If
            End If
        Else
            TipoLetraLinhas = FonteLinhasNegrito

            If DGVArtigos.Columns(e.ColumnIndex).Name = "Enviar" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then e.Value = My.Resources.circulo_5x5_Ver Else e.Value = New Bitmap(1, 1)
                End If
            End If

            If DGVArtigos.Columns(e.ColumnIndex).Name = "Flg_Preco" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then e.Value = My.Resources.circulo_5x5_Ver Else e.Value = New Bitmap(1, 1)
                End If
            End If

            If DGVArtigos.Columns(e.ColumnIndex).Name = "SelectedDet" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then e.Value = My.Resources.chk_on_Enviar Else e.Value = My.Resources.chk_off_Enviar
                End If
            End If

            If DGVArtigos.Columns(e.ColumnIndex).Name = "SelectedPr" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then e.Value = My.Resources.chk_on_Enviar Else e.Value = My.Resources.chk_off_Enviar
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rows created by a rebind don't keep the height set on earlier rows, so 30 is reapplied here
    ''' on resize and after every refill.
    ''' </summary>
    Private Sub FrmEnviarArtigos_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        Dim intIndex As Integer
        Dim dgvRow As DataGridViewRow

        For intIndex = 0 To DGVFamilias.Rows.Count - 1
            dgvRow = DGVFamilias.Rows(intIndex)
            dgvRow.Height = 30
        Next intIndex

        For intIndex = 0 To DGVArtigos.Rows.Count - 1
            dgvRow = DGVArtigos.Rows(intIndex)
            dgvRow.Height = 30
        Next intIndex
    End Sub

    ''' <summary>
    ''' Every keystroke runs a database query.
    ''' </summary>
    Private Sub TxtProcurarFamilias_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.TextChanged
        FilterDataF(TxtProcurarFamilias.Text)
    End Sub

    Public Sub FilterDataF(ValoraProcurar As String)
        Dim connetionString As String = ClsLigacaoSql.StrQueryLig
        Dim sqlConnection As SqlConnection
        Dim cmd As SqlCommand
        Dim da As SqlDataAdapter
        Dim dt As DataTable
        Dim StrSql As String

        ' The translated "Pesquisar" placeholder counts as no search. Both the placeholder and an
        ' empty box list every family of the company.
        If TxtProcurarFamilias.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarFamilias.Text.Length > 0 Then
            StrSql = "Select CODFAMILIA, NOMEFAMILIA FROM FAMILIAS With (NOLOCK) WHERE (NOMEFAMILIA Like @Procurar OR CODFAMILIA LIKE @Procurar) AND CODEMPRESA = " + NEmpresa()
            PBApagarPesquisa.Visible = True

            ' ClickMouse is set by the family click just before that handler writes the chosen
            ' name into this box. While it is True, this branch shows the clear button but never
            ' requeries or rebinds the family grid.
            If ClickMouse = False Then

                sqlConnection = New SqlConnection(connetionString)
                cmd = New SqlCommand(StrSql, sqlConnection)
                ' The text is wrapped in % for a substring match, so "ab" becomes "%ab%".
                cmd.Parameters.AddWithValue("@Procurar", "%" & ValoraProcurar & "%")
                da = New SqlDataAdapter(cmd)
                dt = New DataTable()
                da.Fill(dt)
                sqlConnection.Close()
                sqlConnection.Dispose()
                DGVFamilias.DataSource = dt
                DGVFamilias.ReadOnly = True
                DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            End If
        Else
            StrSql = "SELECT CODFAMILIA, NOMEFAMILIA FROM FAMILIAS WITH (NOLOCK) WHERE CODEMPRESA = " + NEmpresa()
            PBApagarPesquisa.Visible = False

            Dim sqlConnection2 As SqlConnection = New SqlConnection(connetionString)
            Dim cmd2 As SqlCommand = New SqlCommand(StrSql, sqlConnection2)
            Dim da2 As SqlDataAdapter = New SqlDataAdapter(cmd2)
            Dim dt2 As DataTable = New DataTable()
            da2.Fill(dt2)
            sqlConnection2.Close()
            sqlConnection2.Dispose()
            DGVFamilias.DataSource = dt2
            DGVFamilias.ReadOnly = True
            DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        End If

        Dim intIndex As Integer
        Dim dgvRow As DataGridViewRow

        For intIndex = 0 To DGVFamilias.Rows.Count - 1
            dgvRow = DGVFamilias.Rows(intIndex)
            dgvRow.Height = 30
        Next intIndex

    End Sub

    Public Sub FilterDataA(ValoraProcurar As String)
        Dim connetionString As String = ClsLigacaoSql.StrQueryLig
        Dim StrSql As String

        ' Branch order matters here. With the family box empty, both this branch and the next
        ' would match, so a typed article search here ignores the family and covers the whole
        ' company.
        If TxtProcurarArtigos.Text <> ClsIdioma.Traducoes("Pesquisar") And TxtProcurarArtigos.Text.Length > 0 And TxtProcurarFamilias.Text = "" Then
            ' SET ROWCOUNT 15 caps every article query in this method at 15 rows. The LEFT JOIN
            ' lets a barcode match, and an article with several matching barcodes comes back once
            ' per barcode.
            StrSql = "SET ROWCOUNT 15 SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, Artigos.SelectedDet, FLG_PRECO , artigos.SelectedPr" &
                     " FROM ARTIGOS WITH(NOLOCK)" &
                     " LEFT OUTER JOIN CodigoBarras" &
                     "      ON Artigos.Codigo = CodigoBarras.CodigoArtigo" &
                     " WHERE (Artigos.Codigo LIKE @Procurar" &
                     "      OR Artigos.Designacao LIKE @Procurar" &
                     "      OR CodigoBarras.ID    LIKE @Procurar)" &
                     "      AND ARTIGOS.CodEmpresa = " + NEmpresa()

            PBApagarPesqArt.Visible = True

        ElseIf TxtProcurarFamilias.Text <> ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar <> ClsIdioma.Traducoes("Pesquisar") Then
            StrSql = "SET ROWCOUNT 15 SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, Artigos.SelectedDet, FLG_PRECO , artigos.SelectedPr" &
                     " FROM ARTIGOS WITH(NOLOCK)" &
                     " LEFT OUTER JOIN CodigoBarras" &
                     "      ON Artigos.Codigo = CodigoBarras.CodigoArtigo" &
                     " WHERE (Artigos.Codigo LIKE @Procurar" &
                     "      OR Artigos.Designacao LIKE @Procurar" &
                     "      OR CodigoBarras.ID    LIKE @Procurar)" &
                     "      AND ARTIGOS.CodEmpresa = " + NEmpresa() & " AND FAMILIA = @Familia"
            PBApagarPesqArt.Visible = True

        ElseIf TxtProcurarFamilias.Text <> ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar = ClsIdioma.Traducoes("Pesquisar") Then
            StrSql = "SET ROWCOUNT 15 SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, Artigos.SelectedDet, FLG_PRECO , artigos.SelectedPr" &
                     " FROM ARTIGOS WITH(NOLOCK)" &
                     " WHERE FAMILIA=@Familia AND CODEMPRESA = " + NEmpresa()
            PBApagarPesqArt.Visible = False

        ElseIf TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar <> ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar <> "" And LblEditados.ForeColor = Color.Silver Then

            StrSql = "SET ROWCOUNT 15 SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, Artigos.SelectedDet, FLG_PRECO , artigos.SelectedPr" &
                               " FROM ARTIGOS WITH(NOLOCK)" &
                               " LEFT OUTER JOIN CodigoBarras" &
                               "      ON Artigos.Codigo = CodigoBarras.CodigoArtigo" &
                               " WHERE (Artigos.Codigo LIKE @Procurar" &
                               "      OR Artigos.Designacao LIKE @Procurar" &
                               "      OR CodigoBarras.ID    LIKE @Procurar)" &
                               "      AND ARTIGOS.CodEmpresa = " + NEmpresa()

            PBApagarPesqArt.Visible = True

        ElseIf LblEditados.ForeColor = Color.Black And (ValoraProcurar <> ClsIdioma.Traducoes("Pesquisar") And ValoraProcurar <> "") Then

            StrSql = "SET ROWCOUNT 15 SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, Artigos.SelectedDet, FLG_PRECO , artigos.SelectedPr" &
                               " FROM ARTIGOS WITH(NOLOCK)" &
                               " LEFT OUTER JOIN CodigoBarras" &
                               "      ON Artigos.Codigo = CodigoBarras.CodigoArtigo" &
                               " WHERE (Artigos.Codigo LIKE @Procurar" &
                               "      OR Artigos.Designacao LIKE @Procurar" &
                               "      OR CodigoBarras.ID    LIKE @Procurar)" &
                               "      AND ARTIGOS.CodEmpresa = " + NEmpresa() & " AND (ARTIGOS.ENVIAR = 1 OR ARTIGOS.SELECTEDDET = 1 OR ARTIGOS.FLG_PRECO = 1 OR ARTIGOS.SELECTEDPR = 1)  "
            PBApagarPesqArt.Visible = True

        ElseIf LblEditados.ForeColor = Color.Black Then
            ' The placeholder becomes "", so @Procurar is "%%". That matches every flagged article
            ' with a non-NULL code, designation or barcode.
            If ValoraProcurar.Trim = ClsIdioma.Traducoes("Pesquisar") Then ValoraProcurar = ""
            StrSql = "SET ROWCOUNT 15 SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, Artigos.SelectedDet, FLG_PRECO , artigos.SelectedPr" &
                               " FROM ARTIGOS WITH(NOLOCK)" &
                               " LEFT OUTER JOIN CodigoBarras" &
                               "      ON Artigos.Codigo = CodigoBarras.CodigoArtigo" &
                               " WHERE (Artigos.Codigo LIKE @Procurar" &
                               "      OR Artigos.Designacao LIKE @Procurar" &
                               "      OR CodigoBarras.ID    LIKE @Procurar)" &
                               "      AND ARTIGOS.CodEmpresa = " + NEmpresa() & " AND (ARTIGOS.ENVIAR = 1 OR ARTIGOS.SELECTEDDET = 1 OR ARTIGOS.FLG_PRECO = 1 OR ARTIGOS.SELECTEDPR = 1)  "
            PBApagarPesqArt.Visible = False

        Else
            StrSql = "SET ROWCOUNT 15 SELECT CODIGO, DESIGNACAO, ARTIGOS.ENVIAR, Artigos.SelectedDet, FLG_PRECO , artigos.SelectedPr" &
                " FROM ARTIGOS WITH(NOLOCK)" &
                " WHERE CODEMPRESA = " + NEmpresa()
            PBApagarPesqArt.Visible = False

        End If

        Dim sqlConnection3 As SqlConnection = New SqlConnection(connetionString)
        Dim cmd3 As SqlCommand = New SqlCommand(StrSql, sqlConnection3)
        ' Both parameters are always added, and queries that don't reference them ignore them.
        ' @Familia is whatever TxtControloF holds at this moment.
        cmd3.Parameters.AddWithValue("@Procurar", "%" & ValoraProcurar & "%")
        cmd3.Parameters.AddWithValue("@Familia", TxtControloF.Text)
        Dim da3 As SqlDataAdapter = New SqlDataAdapter(cmd3)
        Dim dt3 As DataTable = New DataTable()
        da3.Fill(dt3)
        sqlConnection3.Close()
        sqlConnection3.Dispose()
        DGVArtigos.DataSource = dt3
        DGVArtigos.ReadOnly = True
        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        Dim intIndex As Integer
        Dim dgvRow As DataGridViewRow

        For intIndex = 0 To DGVArtigos.Rows.Count - 1
            dgvRow = DGVArtigos.Rows(intIndex)
            dgvRow.Height = 30
        Next intIndex

    End Sub

    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        Dim ArrayObj() As String = {""}
        Dim i As Integer = 0
        ' Names are collected first and removed in a second pass, so PnlGlobal.Controls is not
        ' changed while it is being enumerated.
        For Each o As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ArrayObj(i)
            ArrayObj(i) = o.name
            i += 1
        Next

        ' i stays 0 only when the panel is empty. In that case the initial "" entry is never
        ' looked up.
        If i > 0 Then
            For i = LBound(ArrayObj) To UBound(ArrayObj)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(ArrayObj(i), True).Length > 0 Then
                    Dim ctl As Control = FrmPrincipalV2.PnlGlobal.Controls(ArrayObj(i))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ArrayObj(i))
                    ' A hosted form (this one too) is disposed once this click has finished; the
                    ' main window's menu panels are kept, as they are shown again.
                    If TypeOf ctl Is Form Then FrmPrincipalV2.PnlGlobal.BeginInvoke(New MethodInvoker(AddressOf ctl.Dispose))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmEnviarArtigos)) Then

            ' Clearing the family search works by replacing the screen in PnlGlobal with a new
            ' FrmEnviarArtigos. TopLevel must be False before a form can be added to a panel's
            ' controls.
            Dim frm As New FrmEnviarArtigos
            With frm
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
                .Show()
            End With
        Else
            Dim frm As New FrmEnviarArtigos
            With frm
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
                .Show()
            End With
        End If

        LblTexto.Focus()
    End Sub

    ''' <summary>
    ''' Clearing the placeholder fires TextChanged, so entering the box reloads every family of the
    ''' company.
    ''' </summary>
    Private Sub TxtProcurarFamilias_Enter(sender As Object, e As EventArgs) Handles TxtProcurarFamilias.Enter
        If TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurarFamilias.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Clearing the placeholder fires TextChanged, so FilterDataA runs with an empty search.
    ''' </summary>
    Private Sub TxtProcurarArtigos_Enter(sender As Object, e As EventArgs) Handles TxtProcurarArtigos.Enter
        If TxtProcurarArtigos.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurarArtigos.Text = ""
        End If
    End Sub

    Private Sub LblProximo_Click(sender As Object, e As EventArgs) Handles LblProximo.Click
        ' The next step opens only when TArtigosSend() reports more than zero. Otherwise a message
        ' is shown and this screen stays.
        If CDbl(TArtigosSend()) > 0 Then
            ' Like clearing the family search, this empties PnlGlobal and hosts a new
            ' FrmEnviarArtigos2 in it.
            Dim ArrayObj() As String = {""}
            Dim i As Integer = 0
            For Each o As Object In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve ArrayObj(i)
                ArrayObj(i) = o.name
                i += 1
            Next

            If i > 0 Then
                For i = LBound(ArrayObj) To UBound(ArrayObj)
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(ArrayObj(i), True).Length > 0 Then
                        Dim ctl As Control = FrmPrincipalV2.PnlGlobal.Controls(ArrayObj(i))
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ArrayObj(i))
                        If TypeOf ctl Is Form Then FrmPrincipalV2.PnlGlobal.BeginInvoke(New MethodInvoker(AddressOf ctl.Dispose))
                    End If
                Next
            End If

            If FormIsOpen(Application.OpenForms, GetType(FrmEnviarArtigos2)) Then
                Dim frm As New FrmEnviarArtigos2
                With frm
                    .TopLevel = False
                    .AutoSize = True
                    .Dock = DockStyle.Fill
                    FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
                    .Show()
                End With
            Else
                Dim frm As New FrmEnviarArtigos2
                With frm
                    .TopLevel = False
                    .AutoSize = True
                    .Dock = DockStyle.Fill
                    FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
                    .Show()
                End With
            End If
        Else
            MsgBox(ClsIdioma.Traducoes("Não existem registos para Enviar"), vbInformation + vbOKOnly, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If

    End Sub

    Private Sub PBApagarPesqArt_Click_1(sender As Object, e As EventArgs) Handles PBApagarPesqArt.Click
        TxtProcurarArtigos.Text = ClsIdioma.Traducoes("Pesquisar")
        FilterDataA(TxtProcurarArtigos.Text)
        DGVArtigos.Focus()
    End Sub

    Private Sub TxtProcurarArtigos_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurarArtigos.TextChanged
        FilterDataA(TxtProcurarArtigos.Text)
    End Sub

    ''' <summary>
    ''' An empty family box is put back to the placeholder. This fires TextChanged and reloads every
    ''' family.
    ''' </summary>
    Private Sub DGVFamilias_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellContentClick
        Dim Txt As String = TxtProcurarFamilias.Text

        If Txt.Length = 0 Then
            TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar")
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles MouseClick, so a single click on the families grid runs it.
    ''' </summary>
    Private Sub DGVFamilias_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DGVFamilias.MouseClick
        Dim NomeTabela As String = "ARTIGOS"

        Try
            If DGVFamilias.RowCount > 0 Then
                ' This must be set before the search box is written below. That write fires
                ' FilterDataF, which then leaves the family grid as it is.
                ClickMouse = True

                TxtProcurarFamilias.Text = TxtControloFNome.Text
                ChkTodas.Checked = False
                PBChkVerF.Visible = False

                'BD Ligação
                Dim BDLig As String = ClsLigacaoSql.StrQueryLig
                ' This query has no ROWCOUNT, so it loads every article of the family.
                Dim QueryString As String = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR " _
                                              & " FROM " & NomeTabela & " " _
                                                      & "WITH (NOLOCK) " _
                                                      & "WHERE FAMILIA=@Familia AND CODEMPRESA = " + NEmpresa()
                Dim sqlConnection1 = New SqlConnection(BDLig)
                sqlConnection1.Open()
                Dim cmd = New SqlCommand(QueryString, sqlConnection1)
                cmd.Parameters.AddWithValue("@Familia", TxtControloF.Text)
                Dim da = New SqlDataAdapter(cmd)
                Dim builder = New SqlCommandBuilder(da)
                Dim ds = New DataSet()
                Try
                    da.Fill(ds, NomeTabela)
                Finally
                    sqlConnection1.Close()
                    sqlConnection1.Dispose()
                End Try
                Dim dt = ds.Tables(NomeTabela)

                DGVArtigos.DataSource = ds.Tables(NomeTabela)
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                If CDbl(ToTalArtEdit()) = 0 Then
                    If TxtProcurarFamilias.Text = ClsIdioma.Traducoes("Pesquisar") Then
                        ' The handler is called with e as Nothing, so LblTodos_Click must not read
                        ' e.
                        LblTodos_Click(LblTodos, Nothing)
                    Else
                        'BD Ligação
                        Dim BDLig2 As String = ClsLigacaoSql.StrQueryLig
                        Dim QueryString2 As String = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR " _
                                                              & " FROM " & NomeTabela & " " _
                                                                      & "WITH (NOLOCK) " _
                                                                      & "WHERE FAMILIA=@Familia AND CODEMPRESA = " + NEmpresa()
                        Dim sqlConnection2 = New SqlConnection(BDLig2)
                        sqlConnection2.Open()
                        Dim cmd2 = New SqlCommand(QueryString, sqlConnection2)
                        cmd2.Parameters.AddWithValue("@Familia", TxtControloF.Text)
                        Dim da2 = New SqlDataAdapter(cmd2)
                        Dim builder2 = New SqlCommandBuilder(da2)
                        Dim ds2 = New DataSet()
                        da2.Fill(ds2, NomeTabela)
                        Dim dt2 = ds2.Tables(NomeTabela)
                        sqlConnection2.Close()
                        sqlConnection2.Dispose()

                        DGVArtigos.DataSource = ds.Tables(NomeTabela)
                        DGVArtigos.ReadOnly = True
                        DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                        DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                        DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                        DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
                    End If

                Else

                    ' Silver (all articles) leads with the total, and Black (edited only) leads
                    ' with the edited count. With untranslated keys, 120 articles and 5 edited
                    ' give "Total de 120 Artigos | 5 Editados/Seleccionados" or "5
                    ' Editados/Seleccionados de 120 Artigos".
                    If LblEditados.ForeColor = Color.Silver Then
                        LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                    Else
                        LblContadorArt.Text = ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos")
                    End If
                End If

                DGVArtigos.Select()
            Else
                ' With an empty families grid, only ChkTodas is hidden. The article reset at the
                ' end still runs.
                ChkTodas.Visible = False
            End If

            Dim intIndex As Integer
            Dim dgvRow As DataGridViewRow

            For intIndex = 0 To DGVFamilias.Rows.Count - 1
                dgvRow = DGVFamilias.Rows(intIndex)
                dgvRow.Height = 30
            Next

            For intIndex = 0 To DGVArtigos.Rows.Count - 1
                dgvRow = DGVArtigos.Rows(intIndex)
                dgvRow.Height = 30
            Next intIndex

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

        ' Setting the placeholder fires TextChanged, and FilterDataA then runs again below. It
        ' replaces the fill made above: with any non-placeholder text in the family box, the grid
        ' ends with that family's first 15 articles. This reset runs even after a caught error.
        TxtProcurarArtigos.Text = ClsIdioma.Traducoes("Pesquisar")
        FilterDataA(TxtProcurarArtigos.Text)
        DGVArtigos.Focus()
    End Sub
End Class
