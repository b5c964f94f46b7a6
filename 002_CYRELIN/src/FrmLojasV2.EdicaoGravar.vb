Partial Public Class FrmLojasV2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three hover handlers repeat the same six removals, so a menu panel added to the main
    ''' window must be listed in all three. Remove does nothing for a panel that is not shown, so
    ''' every panel can be removed whichever one is open. Removing a panel does not dispose it, so
    ''' it can be added back.
    ''' </summary>
    Private Sub pnlPrincipal_MouseHover(sender As Object, e As EventArgs) Handles pnlPrincipal.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub
    Private Sub PnlEmpresas_MouseHover(sender As Object, e As EventArgs) Handles PnlEmpresas.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub
    Private Sub DGVLojas_MouseHover(sender As Object, e As EventArgs) Handles DGVLojas.MouseHover
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlArtigosV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlFamiliasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUnidadesV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlTaxasV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlUtilizadoresV2)
        FrmPrincipalV2.PnlGlobal.Controls.Remove(FrmPrincipalV2.PnlOutrosV2)
    End Sub
    ''' <summary>
    ''' Puts the shop record into edit mode. It sets a red header and shows the save control, hides
    ''' the cancel controls, gives all nine text boxes a white background and swaps the field
    ''' outlines.
    ''' </summary>
    Private Function EditAllIn()
        LblLojasEsq.Text = ClsIdioma.Traducoes("Editar")
        ClsCores.CorFundo_Vermelho(LblLojasEsq)
        ClsCores.CorFundo_Vermelho(PnlSuperiorFamilia)

        RSGravar.Visible = True
        PBGrava.Visible = True
        LblGravar.Visible = True

        ClsCores.CorFundo_Branco(TxtCodigo)
        ClsCores.CorFundo_Branco(TxtNomeLoja)
        ClsCores.CorFundo_Branco(TxtAno)
        ClsCores.CorFundo_Branco(TxtLocalizacao)
        ClsCores.CorFundo_Branco(TxtArmazem)
        ClsCores.CorFundo_Branco(TxtIp)
        ClsCores.CorFundo_Branco(TxtResponsavel)
        ClsCores.CorFundo_Branco(TxtTelefone)
        ClsCores.CorFundo_Branco(TxtEmail)

        ' Each field has two outline shapes and only one of them is visible at a time. Edit mode
        ' hides the first set and shows the second, so a new field needs both of its shapes
        ' switched here.
        RSCodigo1.Visible = False
        RSNomeLoja1.Visible = False
        RSLocalizacao1.Visible = False
        RSArmazem1.Visible = False
        RSIP1.Visible = False
        RSResponsavel1.Visible = False
        RSTelefone1.Visible = False
        RSEmail1.Visible = False

        RSCodigo2.Visible = True
        RSNomeLoja2.Visible = True
        RSLocalizacao2.Visible = True
        RSArmazem2.Visible = True
        RSIP2.Visible = True
        RSResponsavel2.Visible = True
        RSTelefone2.Visible = True
        RSEmail2.Visible = True

        BtnInfo.BackColor = Color.White
        RSCancelar.Visible = False
        PBCancela.Visible = False
        LblCancela.Visible = False
        PictureBox1.Visible = False
        ClsCores.CorTextos_Branco(LblCancela)

        DGVLojas.Focus()

    End Function

    ''' <summary>
    ''' The shape, label and picture together form one cancel button. Their three click handlers
    ''' must stay identical.
    ''' </summary>
    Private Sub RSCancelar_Click(sender As Object, e As EventArgs) Handles RSCancelar.Click
        BCancelar = True
        ' The handler receives Nothing as its event args here, so anything it reads from e must
        ' cope with Nothing.
        DGVLojas_CellEnter(DGVLojas, Nothing)

    End Sub

    Private Sub LblCancela_Click(sender As Object, e As EventArgs) Handles LblCancela.Click
        BCancelar = True
        DGVLojas_CellEnter(DGVLojas, Nothing)

    End Sub

    Private Sub PBCancela_Click(sender As Object, e As EventArgs) Handles PBCancela.Click
        BCancelar = True
        DGVLojas_CellEnter(DGVLojas, Nothing)

    End Sub

    Private Sub DGVLojas_KeyDown(sender As Object, e As KeyEventArgs) Handles DGVLojas.KeyDown
        ' Marking these keys handled stops the grid's own Tab and Delete handling from running.
        If e.KeyCode = Keys.Tab Or e.KeyCode = Keys.Delete Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the store in the edit fields to table IP for the current company: a code the company
    ''' does not have yet is inserted, an existing one is updated. The screen is then rebuilt, as
    ''' after a delete, so the list and the cards show the store. Callers pass e = Nothing.
    ''' </summary>
    Private Sub LblGravar_Click(sender As Object, e As EventArgs) Handles LblGravar.Click
        ' A store needs its code and its name; focus goes to the first one missing.
        If TxtCodigo.Text.Trim = "" Then
            TxtCodigo.Focus()
            Exit Sub
        End If
        If TxtNomeLoja.Text.Trim = "" Then
            TxtNomeLoja.Focus()
            Exit Sub
        End If

        Dim Novo As Boolean
        Try
            Using Ligacao As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
                Ligacao.Open()
                Dim Existe As New SqlClient.SqlCommand("SELECT COUNT(*) FROM IP WITH(NOLOCK) WHERE CODEMPRESA = @CodEmpresa AND POSTO = @Posto", Ligacao)
                Existe.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Existe.Parameters.AddWithValue("@Posto", TxtCodigo.Text.Trim)
                Novo = CInt(Existe.ExecuteScalar()) = 0

                Dim Sql As String
                If Novo Then
                    Sql = "INSERT INTO IP (Posto, CodEmpresa, NomePosto, AnoAtual, Localizacao, Armazem, IP, Responsavel, Telefone, Email) " &
                          "VALUES (@Posto, @CodEmpresa, @NomePosto, @AnoAtual, @Localizacao, @Armazem, @IP, @Responsavel, @Telefone, @Email)"
                Else
                    Sql = "UPDATE IP SET NomePosto = @NomePosto, AnoAtual = @AnoAtual, Localizacao = @Localizacao, Armazem = @Armazem, IP = @IP, " &
                          "Responsavel = @Responsavel, Telefone = @Telefone, Email = @Email WHERE CODEMPRESA = @CodEmpresa AND POSTO = @Posto"
                End If
                Dim Cmd As New SqlClient.SqlCommand(Sql, Ligacao)
                Cmd.Parameters.AddWithValue("@Posto", TxtCodigo.Text.Trim)
                Cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
                Cmd.Parameters.AddWithValue("@NomePosto", TxtNomeLoja.Text)
                Cmd.Parameters.AddWithValue("@AnoAtual", TxtAno.Text)
                Cmd.Parameters.AddWithValue("@Localizacao", TxtLocalizacao.Text)
                Cmd.Parameters.AddWithValue("@Armazem", TxtArmazem.Text)
                Cmd.Parameters.AddWithValue("@IP", TxtIp.Text)
                Cmd.Parameters.AddWithValue("@Responsavel", TxtResponsavel.Text)
                Cmd.Parameters.AddWithValue("@Telefone", TxtTelefone.Text)
                Cmd.Parameters.AddWithValue("@Email", TxtEmail.Text)
                Cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Exit Sub
        End Try

        BCancelar = False
        If Novo Then
            MsgBox(ClsIdioma.Traducoes("Loja inserida com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        Else
            MsgBox(ClsIdioma.Traducoes("Loja alterada com sucesso!"), vbInformation, ClsIdioma.Traducoes("INFORMAÇÃO"))
        End If

        FrmPrincipalV2.PnlGlobal.Controls.Clear()
        Dim Lojas As New FrmLojasV2 With {.TopLevel = False, .AutoSize = True, .Dock = DockStyle.Fill}
        FrmPrincipalV2.PnlGlobal.Controls.Add(Lojas)
        Lojas.Show()
    End Sub

    ''' <summary>
    ''' The picture and the shape of the save button save like the label.
    ''' </summary>
    Private Sub PBGrava_Click(sender As Object, e As EventArgs) Handles PBGrava.Click, RSGravar.Click
        LblGravar_Click(LblGravar, Nothing)
    End Sub

    Private Sub PBGravarBranco_Click(sender As Object, e As EventArgs) Handles PBGravarBranco.Click
        LblNovo_Click(LblNovo, Nothing)
    End Sub

    Private Sub PBCancelar_Click(sender As Object, e As EventArgs) Handles PBCancelar.Click, PictureBox4.Click
        LblCancelar_Click(LblCancelar, Nothing)
    End Sub

    Private Sub PictureBox4_MouseHover(sender As Object, e As EventArgs) Handles PictureBox4.MouseHover
        LblCancelar_MouseHover(LblCancelar, Nothing)
    End Sub

    Private Sub PBCancelar_MouseLeave(sender As Object, e As EventArgs) Handles PBCancelar.MouseLeave, PictureBox4.MouseLeave
        LblCancelar_MouseLeave(LblCancelar, Nothing)
    End Sub

    ''' <summary>
    ''' The other panels and the grid take the main window's submenus away on hover, like
    ''' pnlPrincipal.
    ''' </summary>
    Private Sub PnlSuperior_MouseHover(sender As Object, e As EventArgs) Handles PnlSuperior.MouseHover, PnlSuperiorBlack.MouseHover,
        PnlSuperiorFamilia.MouseHover, PnlEsqPrincipal.MouseHover, PnlEsquerdo.MouseHover, Panel2.MouseHover, Panel3.MouseHover,
        Panel4.MouseHover, Panel6.MouseHover, Panel8.MouseHover, Panel11.MouseHover, DGVLojas.CellMouseMove
        pnlPrincipal_MouseHover(sender, e)
    End Sub

    ''' <summary>
    ''' Enter and Down move to the next field, Up to the previous one, in tab order. The move is made
    ''' here and not with SendKeys, which under Mono only reaches an active window (none without a
    ''' window manager).
    ''' </summary>
    Private Sub TxtCodigo_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodigo.KeyDown, TxtNomeLoja.KeyDown, TxtAno.KeyDown,
        TxtLocalizacao.KeyDown, TxtArmazem.KeyDown, TxtIp.KeyDown, TxtResponsavel.KeyDown, TxtTelefone.KeyDown, TxtEmail.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            SelectNextControl(CType(sender, Control), True, True, True, True)
        ElseIf e.KeyCode = Keys.Up Then
            SelectNextControl(CType(sender, Control), False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' The code, the year and the phone take digits only; an accepted key puts the store in edit
    ''' mode.
    ''' </summary>
    Private Sub TxtCodigo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodigo.KeyPress, TxtAno.KeyPress, TxtTelefone.KeyPress
        Dim charac As Short = Asc(e.KeyChar)
        charac = SoNumeros(charac)
        If charac = 0 Or charac = 32 Then e.Handled = True Else VerificaAlteracoes(sender)
    End Sub

    ''' <summary>
    ''' Shows the same example of a store address that the button's tool tip gives.
    ''' </summary>
    Private Sub BtnInfo_Click(sender As Object, e As EventArgs) Handles BtnInfo.Click
        MsgBox(ClsIdioma.Traducoes("Exemplo") & ":" & vbCrLf & vbCrLf & ClsIdioma.Traducoes("DDNS") & ": " & ClsIdioma.Traducoes("nomeloja.dominio.com") &
               vbCrLf & vbCrLf & ClsIdioma.Traducoes("ou") & vbCrLf & vbCrLf & ClsIdioma.Traducoes("IP") & ": " & ClsIdioma.Traducoes("10.0.0.10"),
               MsgBoxStyle.Information, ClsIdioma.Traducoes("Informação").ToUpper)
    End Sub

End Class
