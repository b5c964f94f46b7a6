Partial Public Class FrmLojasV2
    Inherits System.Windows.Forms.Form


#Region "CODIGO-DO-BOTÃO-ESQUERDO---LISTA-DE-ITENS"
    Private Sub DGVLojas_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVLojas.CellEnter
        Try

            If DGVLojas.RowCount > 0 Then

                ' BCancelar set to True means there are unsaved edits. Answering No leaves the
                ' fields as they are and ends the load. Answering Yes clears the flag, and the
                ' code below then fills the fields from the current row.
                If BCancelar = True Then
                    Select Case MsgBox(ClsIdioma.Traducoes("Pretende descartar as alterações realizadas") + "?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO"))
                        Case MsgBoxResult.No

                            BCancelar = True
                            Exit Sub

                        Case MsgBoxResult.Yes

                            DGVLojas.Rows.Item(0).Selected = True

                            BCancelar = False
                    End Select
                End If

                Call ClsCores.CorTextos_Vermelho(LblNovo)
                Call ClsCores.CorTextos_Vermelho(LblNome)
                Call ClsCores.CorTextos_Preto(LblGravar)
                Call ClsCores.CorTextos_PretoMAX(LblCancelar)
                Call ClsCores.CorTextos_PretoMAX(LblIndicacao)

                Call ClsCores.CorFundo_Vermelho(LblLojasEsq)
                Call ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)
                Call ClsCores.CorTextos_Branco(LblLojasEsq)

                ' Every field is put back into its viewing look before the values of the new shop
                ' are filled in.
                TxtCodigo.BackColor = Color.WhiteSmoke
                TxtNomeLoja.BackColor = Color.WhiteSmoke
                TxtAno.BackColor = Color.WhiteSmoke
                TxtLocalizacao.BackColor = Color.WhiteSmoke
                TxtArmazem.BackColor = Color.WhiteSmoke
                TxtIp.BackColor = Color.WhiteSmoke
                TxtResponsavel.BackColor = Color.WhiteSmoke
                TxtTelefone.BackColor = Color.WhiteSmoke
                TxtEmail.BackColor = Color.WhiteSmoke

                RSCodigo1.Visible = True
                RSNomeLoja1.Visible = True
                RSLocalizacao1.Visible = True
                RSArmazem1.Visible = True
                RSIP1.Visible = True
                RSResponsavel1.Visible = True
                RSTelefone1.Visible = True
                RSEmail1.Visible = True

                RSCodigo2.Visible = False
                RSNomeLoja2.Visible = False
                RSLocalizacao2.Visible = False
                RSArmazem2.Visible = False
                RSIP2.Visible = False
                RSResponsavel2.Visible = False
                RSTelefone2.Visible = False
                RSEmail2.Visible = False

                LblLojasEsq.Text = ClsIdioma.Traducoes("Lojas")

                PBGrava.Visible = False
                LblGravar.Visible = False
                PBGravarVermelho.Visible = False
                PBGravarBranco.Visible = True

                Call ClsCores.CorTextos_Preto(LblNovo)
                Call ClsCores.CorFundo_Branco(LblNovo)

                PBDelete.Enabled = True

                BtnInfo.BackColor = Color.White

                Dim FCodigo2 As String = ""
                Dim FNomeLoja As String = ""
                Dim FAno As String = ""
                Dim FLocalizacao As String = ""
                Dim FArmazem As String = ""
                Dim FIP As String = ""
                Dim FResponsavel As String = ""
                Dim FTelefone As String = ""
                Dim FEmail As String = ""

                Using SqlConnection1 As New SqlClient.SqlConnection
                    SqlConnection1.ConnectionString = ClsLigacaoSql.StrQueryLig
                    SqlConnection1.Open()

                    Dim Campos As String = "*"
                    Dim Origem As String = "IP"
                    Dim condição1 As String = "POSTO = @Posto"

                    ' The row must match both the company from NEmpresa() and the shop code chosen in
                    ' the grid.
                    Dim StrQueryGrid As String = "SELECT " + Campos + " FROM " + Origem + " WITH(NOLOCK) WHERE CODEMPRESA = " + NEmpresa() + " AND " + condição1
                    Dim cmd As New SqlClient.SqlCommand(StrQueryGrid, SqlConnection1)
                    cmd.Parameters.AddWithValue("@Posto", DGVLojas.CurrentRow.Cells("Posto").Value.ToString())

                    Using Resultado As SqlClient.SqlDataReader = cmd.ExecuteReader

                        ' If no row matches the company and shop code, every field gets the empty default
                        ' from above. Only the first matching row is read.
                        If Resultado.HasRows Then

                            Resultado.Read()

                            ' Posto is read without a DBNull check, so this column must always hold a
                            ' value.
                            FCodigo2 = Resultado.Item("Posto")

                            If Not IsDBNull(Resultado.Item("NomePosto")) Then
                                FNomeLoja = Resultado.Item("NomePosto")
                            Else
                                FNomeLoja = ""
                            End If

                            If Not IsDBNull(Resultado.Item("AnoAtual")) Then
                                FAno = Resultado.Item("AnoAtual")
                            Else
                                FAno = ""
                            End If

                            If Not IsDBNull(Resultado.Item("Localizacao")) Then
                                FLocalizacao = Resultado.Item("Localizacao")
                            Else
                                FLocalizacao = ""
                            End If

                            If Not IsDBNull(Resultado.Item("Armazem")) Then
                                FArmazem = Resultado.Item("Armazem")
                            Else
                                FArmazem = ""
                            End If

                            If Not IsDBNull(Resultado.Item("IP")) Then
                                FIP = Resultado.Item("IP")
                            Else
                                FIP = ""
                            End If

                            If Not IsDBNull(Resultado.Item("Responsavel")) Then
                                FResponsavel = Resultado.Item("Responsavel")
                            Else
                                FResponsavel = ""
                            End If

                            If Not IsDBNull(Resultado.Item("Telefone")) Then
                                FTelefone = Resultado.Item("Telefone")
                            Else
                                FTelefone = ""
                            End If

                            If Not IsDBNull(Resultado.Item("Email")) Then
                                FEmail = Resultado.Item("Email")
                            Else
                                FEmail = ""
                            End If

                        End If
                    End Using

                    ' The text boxes are filled only after the connection is closed, so the fields on
                    ' screen never hold half-read values.
                    SqlConnection1.Close()
                End Using

                TxtCodigo.Text = FCodigo2
                TxtNomeLoja.Text = FNomeLoja
                TxtAno.Text = FAno
                TxtLocalizacao.Text = FLocalizacao
                TxtArmazem.Text = FArmazem
                TxtIp.Text = FIP
                TxtResponsavel.Text = FResponsavel
                TxtTelefone.Text = FTelefone
                TxtEmail.Text = FEmail

                contador = contador + 1

                ' On the second row load while FrmOrganigramaV3.InicialLojas is set, a space is
                ' added to the name and VerificaAlteracoes runs once. Clearing the flag and
                ' setting contador back to 0 stops this from happening again. When the flag is not
                ' set, contador keeps counting.
                If contador = 2 And FrmOrganigramaV3.InicialLojas Then

                    TxtNomeLoja.Text = TxtNomeLoja.Text + " "

                    Call VerificaAlteracoes(sender)

                    FrmOrganigramaV3.InicialLojas = False

                    contador = 0

                End If

                Call EditAllIn()

            Else

                ' When the grid has no rows, everything in PnlGlobal is removed and a new copy of
                ' this form is docked in its place. The names are gathered first so that nothing
                ' is removed from the Controls collection while it is being looped over.
                Dim Formularios(0) As String
                Dim cont As Integer = 0


                For Each Control In FrmPrincipalV2.PnlGlobal.Controls
                    ReDim Preserve Formularios(cont)
                    Formularios(cont) = Control.name
                    cont = cont + 1
                Next

                ' If the panel held no controls, Formularios still has one empty entry. This check
                ' stops the remove loop from running on it.
                If cont > 0 Then
                    For Conta = LBound(Formularios) To UBound(Formularios)
                        If FrmPrincipalV2.PnlGlobal.Controls.Find(Formularios(Conta), True).Length > 0 Then
                            FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Formularios(Conta))
                        End If
                    Next
                End If

                ' Both branches build and embed the same new form, so FormIsOpen does not change
                ' the result.
                If FormIsOpen(Application.OpenForms, GetType(FrmLojasV2)) Then

                    Dim frm As New FrmLojasV2

                    ' A Form has to stop being top level before it can be added to a panel's
                    ' Controls, or the Add call throws.
                    frm.TopLevel = False
                    'Tamanho do Form de Forma a que o Tamanho do Form seja Igual 
                    frm.AutoSize = True
                    'Tamanho do Form de Forma a que o Tamanho do Form seja Igual 
                    frm.Dock = DockStyle.Fill

                    FrmPrincipalV2.PnlGlobal.Controls.Add(frm)

                    'Abrir o Form na dentro do Panel
                    frm.Show()

                Else

                    Dim frm As New FrmLojasV2

                    frm.TopLevel = False
                    'Tamanho do Form de Forma a que o Tamanho do Form seja Igual 
                    frm.AutoSize = True
                    'Tamanho do Form de Forma a que o Tamanho do Form seja Igual 
                    frm.Dock = DockStyle.Fill

                    FrmPrincipalV2.PnlGlobal.Controls.Add(frm)

                    'Abrir o Form na dentro do Panel
                    frm.Show()

                End If

            End If
        Catch ex As Exception
            ' Any failure, such as the connection not opening, only shows a message. By then the
            ' colours and frames above may already have changed.
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub



#End Region

#Region "ÁREA-DE-FILTRO-DATAGRIDVIEW - PESQUISA"

    Private Sub TxtProcurar_TextChanged(sender As Object, e As EventArgs) Handles TxtProcurar.TextChanged
        FilterDataF(TxtProcurar.Text)
    End Sub

    Sub FilterDataF(ByVal ValoraProcurar As String)

        Dim Con As String = ClsLigacaoSql.StrQueryLig
        Dim Sql As String = ""

        ' The translated "Pesquisar" placeholder counts as an empty search and brings back the
        ' full list. The test reads TxtProcurar.Text directly, not ValoraProcurar.
        If Not TxtProcurar.Text = ClsIdioma.Traducoes("Pesquisar") And TxtProcurar.Text.Length > 0 Then
            Sql = "SELECT POSTO, NOMEPOSTO, LOCALIZACAO FROM IP WITH (NOLOCK) WHERE (NOMEPOSTO LIKE @Procurar OR POSTO LIKE @Procurar)"
            PBApagarPesquisa.Visible = True
        Else
            Sql = "SELECT POSTO, NOMEPOSTO, LOCALIZACAO FROM IP WITH (NOLOCK)"
            PBApagarPesquisa.Visible = False

        End If


        Dim con1 As New SqlClient.SqlConnection(Con)
        Dim CMD As New SqlClient.SqlCommand(Sql, con1)
        ' The text is wrapped for a contains match, so "12" becomes "%12%" and matches any name or
        ' code with 12 anywhere in it. A % or _ typed by the user also acts as a LIKE wildcard.
        ' When the query has no WHERE, the parameter is present but not used.
        CMD.Parameters.AddWithValue("@Procurar", "%" & ValoraProcurar & "%")
        Dim da As New SqlClient.SqlDataAdapter(CMD)
        Dim dt As New DataTable()

        da.Fill(dt)
        con1.Close()
        con1.Dispose()

        DGVLojas.DataSource = dt
        DGVLojas.ReadOnly = True
        DGVLojas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DGVLojas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        DGVLojas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        ' Rows are created again on every rebind, so their height has to be set again after each
        ' new DataSource.
        For n = 0 To DGVLojas.Rows.Count - 1
            With DGVLojas.Rows(n)
                .Height = 30
            End With
        Next

    End Sub

    ''' <summary>
    ''' Putting the placeholder back fires TextChanged, which reloads the full list. Focus goes to
    ''' the grid so that TxtProcurar_Enter does not clear the placeholder again straight away.
    ''' </summary>
    Private Sub PBApagarPesquisa_Click(sender As Object, e As EventArgs) Handles PBApagarPesquisa.Click
        TxtProcurar.Text = ClsIdioma.Traducoes("Pesquisar")
        DGVLojas.Focus()
    End Sub

    ''' <summary>
    ''' Clearing the placeholder also fires TextChanged with empty text, which reloads the full
    ''' list.
    ''' </summary>
    Private Sub TxtProcurar_Enter(sender As Object, e As EventArgs) Handles TxtProcurar.Enter
        If TxtProcurar.Text = ClsIdioma.Traducoes("Pesquisar") Then
            TxtProcurar.Text = ""
        End If
    End Sub

#End Region


End Class
