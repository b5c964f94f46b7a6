Imports System.Data.SqlClient

Partial Public Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blanks the company selector labels so no earlier company code stays on screen to be clicked
    ''' as a filter.
    ''' </summary>
    Public Function CleanEmpresas() As String

        LblCodEmpresa1.Text = ""
        LblCodEmpresa2.Text = ""
        LblCodEmpresa3.Text = ""
        LblCodEmpresa4.Text = ""
        LblCodEmpresa5.Text = ""
        LblCodEmpresa6.Text = ""
        LblCodEmpresa7.Text = ""
        LblCodEmpresa8.Text = ""
        LblCodEmpresa9.Text = ""
        LblCodEmpresa10.Text = ""
        LblCodEmpresa11.Text = ""
        LblCodEmpresa12.Text = ""
        LblCodEmpresa13.Text = ""
        LblCodEmpresa14.Text = ""
        LblCodEmpresa15.Text = ""
        LblCodEmpresa16.Text = ""
        LblCodEmpresa17.Text = ""
        LblCodEmpresa18.Text = ""

        LblNomeEmpresa.Text = ""
        LblNomeEmpresa2.Text = ""
        LblNomeEmpresa3.Text = ""
        LblNomeEmpresa4.Text = ""
        LblNomeEmpresa5.Text = ""
        LblNomeEmpresa6.Text = ""
        LblNomeEmpresa7.Text = ""
        LblNomeEmpresa8.Text = ""
        LblNomeEmpresa9.Text = ""
        LblNomeEmpresa10.Text = ""
        LblNomeEmpresa11.Text = ""
        LblNomeEmpresa12.Text = ""
        LblNomeEmpresa13.Text = ""
        LblNomeEmpresa14.Text = ""
        LblNomeEmpresa15.Text = ""
        LblNomeEmpresa16.Text = ""
        LblNomeEmpresa17.Text = ""
        LblNomeEmpresa18.Text = ""
    End Function

    Private Sub DGVLojas_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVLojas.CellMouseEnter
        ' Only column 0 shows the hand cursor. Every other column, and the row header at index -1,
        ' gets the default cursor.
        If e.ColumnIndex = 0 Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub DGVLojas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVLojas.CellContentClick
        ' Clicking a cell puts the translated placeholder back in the search box when the box is
        ' empty, and leaves typed text alone.
        Dim textoPesquisa = TxtProcurar.Text
        If textoPesquisa.Length = 0 Then
            TxtProcurar.Text = Traducoes("Pesquisar")
        End If
    End Sub

    Private Sub PBDelete_Click(sender As Object, e As EventArgs) Handles PBDelete.Click
        ' The delete dialog opens only when TotalIPS returns more than zero.
        If TotalIPS() > 0 Then
            FrmEliminarTLojas.ShowDialog()
        End If
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        ' Cancelling only hides the confirmation panel. No records are touched unless BtnSim is
        ' clicked.
        PnlMsg.Visible = False
    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        PnlMsg.Visible = False
    End Sub

    ''' <summary>
    ''' Confirming runs the deletes for the store in TxtCodigo and the company from NEmpresa, then
    ''' reloads the grid and rebuilds the screen inside FrmPrincipalV2.PnlGlobal.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        Dim OpenLig3 As New SqlConnection(StrQueryLig)
        OpenLig3.Open()
        ' The NOLOCK read only decides whether the three deletes run at all. It matches on the
        ' same company and store values that the deletes use, taken from TxtCodigo before the
        ' reload changes it.
        Dim myCommand3 As New SqlCommand("SELECT * FROM IP WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND POSTO = @Posto", OpenLig3)
        myCommand3.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        myCommand3.Parameters.AddWithValue("@Posto", TxtCodigo.Text)
        Dim MyReader3 As SqlDataReader
        'Get the results of the query in a DataReader
        MyReader3 = myCommand3.ExecuteReader
        Dim TabelaIPNew As String = "IP"
        Dim TabelaCaixaIP As String = "CAIXAIP"
        Dim TabelaBM5IP As String = "BM5CAIXAIP"
        If MyReader3.HasRows Then

            ' HasRows has already been read, so closing this connection here also ends the reader
            ' before the deletes open their own connections.
            OpenLig3.Close()
            Dim OpenLig As New SqlConnection(StrQueryLig)
            ' Each delete commits on its own connection with no shared transaction, so a later
            ' failure leaves the earlier deletes in place. Only fixed local table names are
            ' concatenated into the SQL, and the company and store values go in as parameters.
            Dim myCommand As New SqlCommand("DELETE FROM " & TabelaIPNew & " WHERE CODEMPRESA = @CodEmpresa AND POSTO = @Posto", OpenLig)
            myCommand.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            myCommand.Parameters.AddWithValue("@Posto", TxtCodigo.Text)
            OpenLig.Open()
            myCommand.ExecuteNonQuery()
            OpenLig.Close()
            OpenLig.Dispose()

            Dim OpenLig1 As New SqlConnection(StrQueryLig)
            Dim myCommand1 As New SqlCommand("DELETE FROM " & TabelaCaixaIP & " WHERE CODEMPRESA = @CodEmpresa AND POSTO = @Posto", OpenLig1)
            myCommand1.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            myCommand1.Parameters.AddWithValue("@Posto", TxtCodigo.Text)
            OpenLig1.Open()
            myCommand1.ExecuteNonQuery()
            OpenLig1.Close()
            OpenLig1.Dispose()

            ' The server key is the IP text with 7878 appended and no separator. For example, a
            ' TxtIp of "ABC" gives "ABC7878". It must be read here, before the reload below
            ' overwrites TxtIp from the grid.
            Dim IpF As String = TxtIp.Text & "7878"

            Dim OpenLig2 As New SqlConnection(StrQueryLig)
            Dim myCommand2 As New SqlCommand("DELETE FROM " & TabelaBM5IP & " WHERE CODEMPRESA = @CodEmpresa AND SERVIDOR = @Servidor", OpenLig2)
            myCommand2.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
            myCommand2.Parameters.AddWithValue("@Servidor", IpF)
            OpenLig2.Open()
            ' From here to the end of this procedure a runtime error is shown and ends it at Falhou,
            ' so a failed BM5CAIXAIP delete, grid reload or detail box is not taken for success and
            ' the screen is not rebuilt.
            On Error GoTo Falhou
            myCommand2.ExecuteNonQuery()
            OpenLig2.Close()
            OpenLig2.Dispose()

            Dim Total As Integer = 0

            'Mostrar registos

            Dim StrQCaixa, StrConsulta As String

            StrQCaixa = StrQueryLig
            ' The reload reads every row of IP with NOLOCK and is not filtered by company.
            StrConsulta = "SELECT * FROM " & TabelaIPNew & " WITH (NOLOCK)"

            Dim OpenLig4 As New SqlConnection(StrQCaixa)
            OpenLig4.Open()
            Dim ComandoCaixa As New SqlCommand(StrConsulta, OpenLig4)
            Dim da As New SqlDataAdapter(ComandoCaixa)
            Dim cb As New SqlCommandBuilder(da)
            Dim DsUsers As New DataSet
            ' The connection is opened before Fill, so Fill leaves it open and it is closed right
            ' after the table is loaded.
            da.Fill(DsUsers, TabelaIPNew)
            Dim DtUsers As DataTable
            DtUsers = DsUsers.Tables(TabelaIPNew)
            OpenLig4.Close()
            OpenLig4.Dispose()

            'Mostra conteudo da tebela lojas
            DGVLojas.DataSource = DsUsers.Tables(TabelaIPNew)

            ' The grid is read-only with full-row selection, so clicking any cell selects the
            ' whole store row.
            DGVLojas.ReadOnly = True
            DGVLojas.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            DGVLojas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
            DGVLojas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
            DGVLojas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

            ' The count shown is the grid's row count. For example, 12 rows puts "12" between the
            ' translated words for "Total de" and "Lojas".
            Total = DGVLojas.Rows.Count

            LblContador.Text = Traducoes("Total") & " " & Traducoes("de") & " " & CStr(Total) & " " & Traducoes("Lojas")

            If DGVLojas.RowCount > 0 Then

                ' These lookups need grid columns named Posto, NomePosto, AnoAtual, Localizacao,
                ' Armazem, IP, Responsavel, Telefone and Email. Binding to the IP table supplies
                ' them only if the table has columns with those names.
                TxtCodigo.Text = DGVLojas.CurrentRow.Cells("Posto").Value
                TxtNomeLoja.Text = DGVLojas.CurrentRow.Cells("NomePosto").Value
                TxtAno.Text = DGVLojas.CurrentRow.Cells("AnoAtual").Value
                TxtLocalizacao.Text = DGVLojas.CurrentRow.Cells("Localizacao").Value
                TxtArmazem.Text = DGVLojas.CurrentRow.Cells("Armazem").Value
                TxtIp.Text = DGVLojas.CurrentRow.Cells("IP").Value
                TxtResponsavel.Text = DGVLojas.CurrentRow.Cells("Responsavel").Value
                TxtTelefone.Text = DGVLojas.CurrentRow.Cells("Telefone").Value
                TxtEmail.Text = DGVLojas.CurrentRow.Cells("Email").Value

            Else
                TxtCodigo.Text = ""
                TxtNomeLoja.Text = ""
                TxtAno.Text = ""
                TxtLocalizacao.Text = ""
                TxtArmazem.Text = ""
                TxtIp.Text = ""
                TxtResponsavel.Text = ""
                TxtTelefone.Text = ""
                TxtEmail.Text = ""
            End If

            ' Rows are fixed at 30 pixels and cannot be resized by the user. The 16-row scrollbar
            ' threshold below counts these rows.
            DGVLojas.AllowUserToResizeRows = False
            For I As Integer = 0 To DGVLojas.Rows.Count - 1
                Dim row As DataGridViewRow = Me.DGVLojas.Rows(I)
                row.Height = 30
            Next

            ' Above 16 rows of 30 pixels, the built-in scrollbars are switched off and the 3-pixel
            ' VScrollBarL is docked inside the grid on the right at the grid's height.
            If DGVLojas.Rows.Count > 16 Then
                'VScrollBar colocar scroolll barr
                VScrollBarL.Width = 3
                VScrollBarL.Dock = DockStyle.Right
                VScrollBarL.Height = DGVLojas.Height
                DGVLojas.ScrollBars = ScrollBars.None
                DGVLojas.Controls.Add(VScrollBarL)
            Else
                ' At 16 rows or fewer the custom scrollbar is only hidden.
                VScrollBarL.Visible = False
            End If
        Else

            ' No IP row matched the company and store, so nothing is deleted. The header is
            ' repainted and the user is told there is nothing to delete.
            MyReader3.Close()
            OpenLig3.Close()
            OpenLig3.Dispose()
            LblLojasEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblLojasEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            PnlMsg.Visible = False
            'Mostrar registos

            DGVLojas.AllowUserToResizeRows = False
            For I As Integer = 0 To DGVLojas.Rows.Count - 1
                Dim row As DataGridViewRow = Me.DGVLojas.Rows(I)
                row.Height = 30
            Next

            If DGVLojas.Rows.Count > 16 Then
                'VScrollBar colocar scroolll barr
                VScrollBarL.Width = 3
                VScrollBarL.Dock = DockStyle.Right
                VScrollBarL.Height = DGVLojas.Height
                DGVLojas.ScrollBars = ScrollBars.None
                DGVLojas.Controls.Add(VScrollBarL)
            Else
                VScrollBarL.Visible = False
            End If
            LblLojasEsq.BackColor = Color.Silver
            CorFundo_Vermelho(PnlSuperiorFamilia)
            CorTextos_Branco(LblLojasEsq)
            CorTextos_CinzaEscuro(LblIndicacao)
            MsgBox(Traducoes("Não existem registos para eliminar!"), MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))
        End If

        ' This runs after both branches, so an empty grid always leaves the detail boxes blank.
        If DGVLojas.RowCount = 0 Then
            TxtCodigo.Text = ""
            TxtNomeLoja.Text = ""
            TxtAno.Text = ""
            TxtLocalizacao.Text = ""
            TxtArmazem.Text = ""
            TxtIp.Text = ""
            TxtResponsavel.Text = ""
            TxtTelefone.Text = ""
            TxtEmail.Text = ""
        End If

        PnlMsg.Visible = False

        ' The search box goes back to its translated placeholder text after every confirmation.
        TxtProcurar.Text = Traducoes("Pesquisar")

        Dim myStringAuxs() As String = {""}
        Dim i4 As Integer = 0

        ' Every control name in PnlGlobal is collected first and removed afterwards, so the
        ' collection is not changed while it is being enumerated. If the panel is empty, i4 stays
        ' 0 and nothing is removed.
        For Each ctl In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve myStringAuxs(i4)
            myStringAuxs(i4) = ctl.name

            i4 += 1
        Next ctl

        If i4 > 0 Then
            For i4 = LBound(myStringAuxs) To UBound(myStringAuxs)
                ' Find searches nested controls, but RemoveByKey only removes a direct child of
                ' PnlGlobal with that name.
                If FrmPrincipalV2.PnlGlobal.Controls.Find(myStringAuxs(i4), True).Length > 0 Then
                    Dim ctlRem As Control = FrmPrincipalV2.PnlGlobal.Controls(myStringAuxs(i4))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(myStringAuxs(i4))
                    ' Only forms are released (the main window's submenu panels are added again later),
                    ' once this click is over, as this form is one of them.
                    If TypeOf ctlRem Is Form Then FrmPrincipalV2.BeginInvoke(New MethodInvoker(AddressOf ctlRem.Dispose))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmLojasV2)) Then
            ' A fresh FrmLojasV2 is hosted as a non-top-level child that fills PnlGlobal, so the
            ' screen comes back rebuilt with the current data.
            Dim ff As New FrmLojasV2 With {.TopLevel = False, .AutoSize = True}
            ff.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(ff)
            ff.Show()
        Else
            Dim ff As New FrmLojasV2 With {.TopLevel = False, .AutoSize = True}
            ff.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(ff)
            ff.Show()
        End If
        Exit Sub

Falhou:
        MsgBox(Err.Description, MsgBoxStyle.Information, Traducoes("INFORMAÇÃO"))
    End Sub

    ''' <summary>
    ''' Hovering swaps the cancel picture for the red-bordered rectangle. The picture comes back
    ''' when the pointer leaves LblCancelar.
    ''' </summary>
    Private Sub PBCancelar_MouseHover(sender As Object, e As EventArgs) Handles PBCancelar.MouseHover
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub
    Private Sub LblCancelar_MouseHover(sender As Object, e As EventArgs) Handles LblCancelar.MouseHover
        CorBorder_Vermelho(RSCancelarVer)
        RSCancelarVer.Visible = True
        PBCancelar.Visible = False
    End Sub

    Private Sub LblCancelar_MouseLeave(sender As Object, e As EventArgs) Handles LblCancelar.MouseLeave
        RSCancelarVer.Visible = False
        PBCancelar.Visible = True
    End Sub

    Private Sub LblCodEmpresa1_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa1.Click

        Click_Empresas(DGVLojas, "LblCodEmpresa", LblCodEmpresa1.Text)

    End Sub

    Private Sub LblCodEmp1_Click(sender As Object, e As EventArgs) Handles LblCodEmp1.Click

        Click_Empresas(DGVLojas, "LblCodEmpresa", LblCodEmpresa1.Text)

    End Sub

    Private Sub LblNomeEmpresa_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa.Click

        Click_Empresas(DGVLojas, "LblCodEmpresa", LblCodEmpresa1.Text)

    End Sub

    ''' <summary>
    ''' The code label, short code label and name label of each company slot all pass the code
    ''' label's name and text, so clicking any of the three applies the same company filter to the
    ''' grid.
    ''' </summary>
    Private Sub LblCodEmpresa2_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa2.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa2", LblCodEmpresa2.Text)
    End Sub

    Private Sub LblCodEmp2_Click(sender As Object, e As EventArgs) Handles LblCodEmp2.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa2", LblCodEmpresa2.Text)
    End Sub

    Private Sub LblNomeEmpresa2_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa2.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa2", LblCodEmpresa2.Text)
    End Sub

    Private Sub LblCodEmpresa3_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa3.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa3", LblCodEmpresa3.Text)
    End Sub

    Private Sub LblCodEmp3_Click(sender As Object, e As EventArgs) Handles LblCodEmp3.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa3", LblCodEmpresa3.Text)
    End Sub

    Private Sub LblNomeEmpresa3_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa3.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa3", LblCodEmpresa3.Text)
    End Sub

    Private Sub LblCodEmpresa4_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa4.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa4", LblCodEmpresa4.Text)
    End Sub

    Private Sub LblCodEmp4_Click(sender As Object, e As EventArgs) Handles LblCodEmp4.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa4", LblCodEmpresa4.Text)
    End Sub

    Private Sub LblNomeEmpresa4_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa4.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa4", LblCodEmpresa4.Text)
    End Sub

    Private Sub LblCodEmpresa5_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa5.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa5", LblCodEmpresa5.Text)
    End Sub

    Private Sub LblCodEmp5_Click(sender As Object, e As EventArgs) Handles LblCodEmp5.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa5", LblCodEmpresa5.Text)
    End Sub

    Private Sub LblNomeEmpresa5_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa5.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa5", LblCodEmpresa5.Text)
    End Sub

    Private Sub LblCodEmpresa6_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa6.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa6", LblCodEmpresa6.Text)
    End Sub

    Private Sub LblCodEmp6_Click(sender As Object, e As EventArgs) Handles LblCodEmp6.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa6", LblCodEmpresa6.Text)
    End Sub

    Private Sub LblNomeEmpresa6_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa6.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa6", LblCodEmpresa6.Text)
    End Sub

    Private Sub LblCodEmpresa7_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa7.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa7", LblCodEmpresa7.Text)
    End Sub

    Private Sub LblCodEmp7_Click(sender As Object, e As EventArgs) Handles LblCodEmp7.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa7", LblCodEmpresa7.Text)
    End Sub

    Private Sub LblNomeEmpresa7_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa7.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa7", LblCodEmpresa7.Text)
    End Sub

    Private Sub LblCodEmpresa8_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa8.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa8", LblCodEmpresa8.Text)
    End Sub

    Private Sub LblNomeEmpresa8_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa8.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa8", LblCodEmpresa8.Text)
    End Sub

    Private Sub LblCodEmp8_Click(sender As Object, e As EventArgs) Handles LblCodEmp8.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa8", LblCodEmpresa8.Text)
    End Sub

    Private Sub LblCodEmpresa9_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa9.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa9", LblCodEmpresa9.Text)
    End Sub

    Private Sub LblCodEmp9_Click(sender As Object, e As EventArgs) Handles LblCodEmp9.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa9", LblCodEmpresa9.Text)
    End Sub

    Private Sub LblNomeEmpresa9_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa9.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa9", LblCodEmpresa9.Text)
    End Sub

    Private Sub LblCodEmpresa10_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa10.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa10", LblCodEmpresa10.Text)
    End Sub

    Private Sub LblCodEmp10_Click(sender As Object, e As EventArgs) Handles LblCodEmp10.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa10", LblCodEmpresa10.Text)
    End Sub

    Private Sub LblNomeEmpresa10_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa10.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa10", LblCodEmpresa10.Text)
    End Sub

    Private Sub LblCodEmpresa11_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa11.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa11", LblCodEmpresa11.Text)
    End Sub

    Private Sub LblNomeEmpresa11_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa11.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa11", LblCodEmpresa11.Text)
    End Sub

    Private Sub LblCodEmp11_Click(sender As Object, e As EventArgs) Handles LblCodEmp11.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa11", LblCodEmpresa11.Text)
    End Sub

    Private Sub LblCodEmpresa12_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa12.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa12", LblCodEmpresa12.Text)
    End Sub

    Private Sub LblCodEmp12_Click(sender As Object, e As EventArgs) Handles LblCodEmp12.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa12", LblCodEmpresa12.Text)
    End Sub

    Private Sub LblNomeEmpresa12_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa12.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa12", LblCodEmpresa12.Text)
    End Sub

    Private Sub LblCodEmpresa13_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa13.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa13", LblCodEmpresa13.Text)
    End Sub

    Private Sub LblCodEmp13_Click(sender As Object, e As EventArgs) Handles LblCodEmp13.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa13", LblCodEmpresa13.Text)
    End Sub

    Private Sub LblNomeEmpresa13_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa13.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa13", LblCodEmpresa13.Text)
    End Sub

    Private Sub LblCodEmpresa14_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa14.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa14", LblCodEmpresa14.Text)
    End Sub

    Private Sub LblCodEmp14_Click(sender As Object, e As EventArgs) Handles LblCodEmp14.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa14", LblCodEmpresa14.Text)
    End Sub

    Private Sub LblNomeEmpresa14_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa14.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa14", LblCodEmpresa14.Text)
    End Sub

    Private Sub LblCodEmpresa15_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa15.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa15", LblCodEmpresa15.Text)
    End Sub

    Private Sub LblCodEmp15_Click(sender As Object, e As EventArgs) Handles LblCodEmp15.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa15", LblCodEmpresa15.Text)
    End Sub

    Private Sub LblNomeEmpresa15_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa15.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa15", LblCodEmpresa15.Text)
    End Sub


    Private Sub LblCodEmpresa16_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa16.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa16", LblCodEmpresa16.Text)
    End Sub

    Private Sub LblCodEmp16_Click(sender As Object, e As EventArgs) Handles LblCodEmp16.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa16", LblCodEmpresa16.Text)
    End Sub

    Private Sub LblNomeEmpresa16_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa16.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa16", LblCodEmpresa16.Text)
    End Sub


    Private Sub LblCodEmpresa17_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa17.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa17", LblCodEmpresa17.Text)
    End Sub

    Private Sub LblCodEmp17_Click(sender As Object, e As EventArgs) Handles LblCodEmp17.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa17", LblCodEmpresa17.Text)
    End Sub

    Private Sub LblNomeEmpresa17_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa17.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa17", LblCodEmpresa17.Text)
    End Sub

    Private Sub LblCodEmpresa18_Click(sender As Object, e As EventArgs) Handles LblCodEmpresa18.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa18", LblCodEmpresa18.Text)
    End Sub

    Private Sub LblCodEmp18_Click(sender As Object, e As EventArgs) Handles LblCodEmp18.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa18", LblCodEmpresa18.Text)
    End Sub

    Private Sub LblNomeEmpresa18_Click(sender As Object, e As EventArgs) Handles LblNomeEmpresa18.Click
        Click_Empresas(DGVLojas, "LblCodEmpresa18", LblCodEmpresa18.Text)
    End Sub
End Class
