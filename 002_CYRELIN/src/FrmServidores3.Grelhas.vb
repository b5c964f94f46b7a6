Imports System.Data.SqlClient
Partial Public Class FrmServidores3
    Inherits System.Windows.Forms.Form

    Private FonteNegritoTerminais As Font

    ''' <summary>
    ''' Translates the labels, fills the type combo (index 0 Balança, 1 POS) and lists the servers
    ''' of the section chosen in the organisation chart (My.Settings.IDDepLoja). The combo is
    ''' filled before the grid, because binding the grid can already run DGVServidores_CellEnter.
    ''' </summary>
    Private Sub FrmServidores3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        LblNome.Text = ClsIdioma.Traducoes("Servidores").ToUpper
        LblTexto.Text = ClsIdioma.Traducoes("Lista de Servidores")
        LblIndicacao.Text = ClsIdioma.Traducoes("Selecione o servidor a editar")
        LblServidorEsq.Text = ClsIdioma.Traducoes("Criar Novo Servidor")
        LblIndicaCampos.Text = ClsIdioma.Traducoes("Preencha os campos que se seguem para criar o Servidor")
        LblNovo.Text = ClsIdioma.Traducoes("Novo").ToUpper
        LblGravar.Text = ClsIdioma.Traducoes("Gravar").ToUpper
        LblCancelar.Text = ClsIdioma.Traducoes("Voltar").ToUpper
        LblTipoServidor.Text = ClsIdioma.Traducoes("Tipo Servidor")
        LblNomeServer.Text = ClsIdioma.Traducoes("Nome")
        LblIP.Text = ClsIdioma.Traducoes("IP Interno")
        LblPorta.Text = ClsIdioma.Traducoes("Porta Ligação Externa")
        LblTerminais.Text = ClsIdioma.Traducoes("Terminais")
        LblTipo.Text = ClsIdioma.Traducoes("Tipo de Terminal")
        LblNomeT.Text = ClsIdioma.Traducoes("Nome")
        LblCodigo.Text = ClsIdioma.Traducoes("Código")
        LblSemTerminais.Text = ClsIdioma.Traducoes("Não foram encontrados terminais. Deverá adicionar um Servidor.")
        LblSemServidores.Text = ClsIdioma.Traducoes("Não foram encontrados servidores.")
        LblNLoja.Text = My.Settings.DepLoja

        CmbTipos.Items.Add(ClsIdioma.Traducoes("Balança"))
        CmbTipos.Items.Add(ClsIdioma.Traducoes("POS"))
        CmbTipos.SelectedIndex = 0
        ' Every server is stored and looked up with port 7878.
        TxtPorta.Text = "7878"

        ' Only the designer's columns are shown; they name the columns they are bound to.
        DGVServidores.AutoGenerateColumns = False
        DGVTerminais.AutoGenerateColumns = False

        Dim LigacaoS As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim CommandS As New SqlCommand("SELECT TipoServidor, Nome, IP, Porta FROM SERVIDORES WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND ID = @ID ORDER BY Nome", LigacaoS)
        CommandS.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        CommandS.Parameters.AddWithValue("@ID", My.Settings.IDDepLoja)
        Dim DataTableS As New DataTable
        Dim DataAdapterS As New SqlDataAdapter(CommandS)
        DataAdapterS.Fill(DataTableS)
        LigacaoS.Dispose()
        DGVServidores.DataSource = DataTableS
        DGVServidores.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVServidores.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVServidores.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        For Each row As DataGridViewRow In DGVServidores.Rows
            row.Height = 30
        Next
        LblSemServidores.Visible = (DGVServidores.Rows.Count = 0)

        ClsCores.CorTextos_Vermelho(LblNome)
        ClsCores.CorTextos_Preto(LblNovo)
        ClsCores.CorTextos_Preto(LblGravar)
        ClsCores.CorTextos_PretoMAX(LblCancelar)
        ClsCores.CorTextos_CinzaEscuro(LblIndicacao)
        ClsRoundObjetos.ArredondaObjetos(PBCancelar)
        ClsRoundObjetos.ArredondaObjetos(PictureBox1)
        ClsRoundObjetos.ArredondaObjetos(PnlMsg)
        ClsRoundObjetos.ArredondaObjetos(PnlTodos)
    End Sub

    Private Sub FrmServidores3_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ClsRoundObjetos.ArredondaObjetos(PnlEsqPrincipal)
        ClsRoundObjetos.ArredondaObjetos(PnlDireito)

        For Each row As DataGridViewRow In DGVServidores.Rows
            row.Height = 30
        Next
        For Each row As DataGridViewRow In DGVTerminais.Rows
            row.Height = 45
        Next
    End Sub

    Private Sub DGVServidores_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVServidores.CellEnter
        Dim NomeTabela As String = "SERVIDORES"
        Try

            If DGVServidores.RowCount > 0 Then

                ' When the user answers No, BCancelar stays True and the edited fields are left as
                ' they are. When the user answers Yes, the first row is selected and the flag is
                ' cleared.
                If BCancelar = True Then
                    If MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") & "?", vbYesNo + vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO")) = vbNo Then
                        BCancelar = True
                        Exit Sub
                    Else
                        DGVServidores.Rows(0).Selected = True
                        BCancelar = False
                    End If
                End If

                ClsCores.CorTextos_Vermelho(LblNovo)
                ClsCores.CorTextos_Vermelho(LblNome)
                ClsCores.CorTextos_Preto(LblGravar)
                ClsCores.CorTextos_PretoMAX(LblCancelar)
                ClsCores.CorTextos_PretoMAX(LblIndicacao)

                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True


                ClsCores.CorTextos_Preto(LblNovo)
                ClsCores.CorFundo_Branco(LblNovo)

                PBDelete.Enabled = True

                Dim TipoServidor As String = ""
                Dim Nome As String = ""
                Dim IP As String = ""
                Dim Porta As String = ""

                Using CNome As New SqlConnection
                    CNome.ConnectionString = ClsLigacaoSql.StrQueryLig
                    CNome.Open()
                    ' NOLOCK may return uncommitted rows. Rows are filtered by the current company and
                    ' the grid's Nome.
                    Dim StrSQL As String = "SELECT * FROM " & NomeTabela & " WITH(NOLOCK) WHERE CODEMPRESA = " & NEmpresa() & " AND Nome = @Nome"
                    Dim CmdSQL3 As SqlCommand = New SqlCommand(StrSQL, CNome)
                    ' Concatenating with "" turns a Nothing or DBNull cell into an empty string before
                    ' it is sent as @Nome.
                    CmdSQL3.Parameters.AddWithValue("@Nome", "" & DGVServidores.CurrentRow.Cells("Nome").Value)
                    Dim DtrCod3 As SqlDataReader
                    DtrCod3 = CmdSQL3.ExecuteReader
                    If DtrCod3.HasRows = True Then

                        'TIPO BALANÇA
                        DtrCod3.Read()
                        TipoServidor = DtrCod3("TipoServidor")

                        If Not IsDBNull(DtrCod3("Nome")) Then
                            Nome = DtrCod3("Nome")
                        Else
                            Nome = ""
                        End If

                        If Not IsDBNull(DtrCod3("IP")) Then
                            IP = DtrCod3("IP")
                        Else
                            IP = ""
                        End If
                        ' When IP is null or empty, ServidorPos supplies the address instead.
                        If IP = "" Then
                            IP = "" & DtrCod3("ServidorPos")
                        End If

                        If Not IsDBNull(DtrCod3("Porta")) Then
                            Porta = DtrCod3("Porta")
                        Else
                            Porta = ""
                        End If
                    End If
                End Using

                TxtNome.Text = Nome
                TxtIp.Text = IP
                TxtPorta.Text = Porta

                ' TipoServidor is a string, so this comparison converts it to Boolean. A value
                ' that cannot be converted raises an error, and the empty Catch then leaves the
                ' combo and ControloInfo untouched.
                If TipoServidor = False Then
                    CmbTipos.SelectedIndex = 0
                Else
                    CmbTipos.SelectedIndex = 1
                End If
                ControloInfo()

            Else
                ' With no servers listed, the panel is cleared and a new instance of this screen
                ' is loaded in its place.
                Dim Objeto() As String = {""}
                Dim DiMobj As Integer = 0

                ' Names are collected first so that controls are not removed from
                ' PnlGlobal.Controls while it is being enumerated.
                For Each Obj In FrmPrincipalV2.PnlGlobal.Controls
                    ReDim Preserve Objeto(DiMobj)
                    Objeto(DiMobj) = Obj.name
                    DiMobj += 1
                Next

                If DiMobj > 0 Then
                    For CiMobj = LBound(Objeto) To UBound(Objeto)
                        If FrmPrincipalV2.PnlGlobal.Controls.Find(Objeto(CiMobj), True).Length > 0 Then
                            FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Objeto(CiMobj))
                        End If
                    Next
                End If

                If FormIsOpen(Application.OpenForms, GetType(FrmServidores3)) Then
                    ' TopLevel must be False for a Form to be added as a child of the panel.
                    Dim frmtg = New FrmServidores3 With {.TopLevel = False, .AutoSize = True}
                    frmtg.Dock = DockStyle.Fill
                    FrmPrincipalV2.PnlGlobal.Controls.Add(frmtg)
                    frmtg.Show()
                Else
                    Dim frmtg = New FrmServidores3 With {.TopLevel = False, .AutoSize = True}
                    frmtg.Dock = DockStyle.Fill
                    FrmPrincipalV2.PnlGlobal.Controls.Add(frmtg)
                    frmtg.Show()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Index -1 is raised when there is no item to draw, for example in an empty combo.
    ''' </summary>
    Private Sub CmbTipos_DrawItem(sender As Object, e As DrawItemEventArgs) Handles CmbTipos.DrawItem
        If e.Index <> -1 Then
            e.Graphics.DrawImage(ImageList1.Images(e.Index), e.Bounds.Left, e.Bounds.Top)
            ' The text starts after the icon's width and is lowered 3 pixels.
            e.Graphics.DrawString(CmbTipos.Items(e.Index).ToString, e.Font, Brushes.Black, e.Bounds.Left + ImageList1.Images(e.Index).Width, e.Bounds.Top + 3)
            e.DrawFocusRectangle()
        End If
    End Sub

    Private Sub CmbTipos_MeasureItem(sender As Object, e As MeasureItemEventArgs) Handles CmbTipos.MeasureItem
        ' Each item is sized to the ImageList icon.
        e.ItemHeight = ImageList1.ImageSize.Height
        e.ItemWidth = ImageList1.ImageSize.Width
    End Sub

    Private Sub PBMostrarTipos_Click(sender As Object, e As EventArgs) Handles PBMostrarTipos.Click
        CmbTipos.DroppedDown = True
    End Sub

    ''' <summary>
    ''' This clears the panel and shows the organisation chart. Any unsaved edits are discarded
    ''' without a prompt.
    ''' </summary>
    Private Sub LblCancelar_Click(sender As Object, e As EventArgs) Handles LblCancelar.Click
        Dim Objeto() As String = {""}
        Dim DiMobj As Integer = 0

        For Each Obj In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Objeto(DiMobj)
            Objeto(DiMobj) = Obj.name
            DiMobj += 1
        Next

        If DiMobj > 0 Then
            For CiMobj = LBound(Objeto) To UBound(Objeto)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Objeto(CiMobj), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Objeto(CiMobj))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) Then
            Dim frmtg = New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            frmtg.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frmtg)
            frmtg.Show()
        Else
            Dim frmtg = New FrmOrganigramaV3 With {.TopLevel = False, .AutoSize = True}
            frmtg.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frmtg)
            frmtg.Show()
        End If

        ' The home button is restored to its white icon on a red background.
        FrmPrincipalV2.PBHome.Image = My.Resources.home_white
        ClsCores.CorFundo_Vermelho(FrmPrincipalV2.PBHome)

    End Sub

    ''' <summary>
    ''' This routes to the same cancel logic as LblCancelar.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    Private Sub DGVTerminais_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGVTerminais.CellFormatting
        'CORES LINHAS DO DATA GRID
        Dim backColor As Color = Color.White
        ' Every row's colour is reset on each cell format, alternating White and WhiteSmoke from
        ' row 0. Stripes therefore stay in step after sorting or removing rows.
        For Each rowAux As DataGridViewRow In DGVTerminais.Rows
            rowAux.DefaultCellStyle.BackColor = backColor
            backColor = If(backColor = Color.White, Color.WhiteSmoke, Color.White)
        Next


        If FonteNegritoTerminais Is Nothing Then FonteNegritoTerminais = New Font(DGVTerminais.Font, FontStyle.Bold)
        Dim f As Font = FonteNegritoTerminais
        ' Only the selected row is drawn bold. Both branches set the same images and type flags.
        If DGVTerminais.Rows(e.RowIndex).Selected = True Then
            e.CellStyle.Font = f

            If DGVTerminais.Columns(e.ColumnIndex).Name = "TipoServidorP" Then
                If Not e.Value Is Nothing Then
                    ' In VB a True bit converts to -1, so true means POS and any other non-null
                    ' value means scale.
                    If CInt(e.Value) = -1 Then
                        e.Value = My.Resources.POS_servidor_16x16_Preto
                        ' TipoPOS and TipoBal carry the type from the image column to the
                        ' TipoServidor22 text cell of the same row. This works only if the image
                        ' column is formatted first, so keep that column order.
                        TipoPOS = "POS"
                        TipoBal = ""
                    Else
                        e.Value = My.Resources.Balanca_Servidor_16x16_Preto
                        TipoBal = "Balança"
                        TipoPOS = ""
                    End If
                End If
            End If

            ' If neither flag is set, the cell keeps its bound value.
            If DGVTerminais.Columns(e.ColumnIndex).Name = "TipoServidor22" Then
                If TipoBal = "Balança" Then
                    e.Value = ClsIdioma.Traducoes("Balança")
                ElseIf TipoPOS = "POS" Then
                    e.Value = ClsIdioma.Traducoes("POS")
                End If
            End If

        Else
            Dim f2 As Font = FonteNegritoTerminais

            If DGVTerminais.Columns(e.ColumnIndex).Name = "TipoServidorP" Then
                If Not e.Value Is Nothing Then
                    If CInt(e.Value) = -1 Then
                        e.Value = My.Resources.POS_servidor_16x16_Preto
                        TipoPOS = "POS"
                        TipoBal = ""
                    Else
                        e.Value = My.Resources.Balanca_Servidor_16x16_Preto
                        TipoBal = "Balança"
                        TipoPOS = ""
                    End If
                End If
            End If

            If DGVTerminais.Columns(e.ColumnIndex).Name = "TipoServidor22" Then
                If TipoBal = "Balança" Then
                    e.Value = ClsIdioma.Traducoes("Balança")
                ElseIf TipoPOS = "POS" Then
                    e.Value = ClsIdioma.Traducoes("POS")
                End If
            End If
        End If
    End Sub
End Class
