Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Net.Security
Partial Public Class FrmOrganigramaV3
    Inherits Form

    ''' <summary>
    ''' Expands the store card: red background, white text, white icons, and the department grid
    ''' sized to its rows.
    ''' </summary>
    Private Sub PBBaixo_Click(sender As Object, e As EventArgs) Handles PBBaixo.Click

        RSVerPrincipal.Visible = True

        PBCima.Visible = True
        PBBaixo.Visible = False
        PBLojaBranco.Visible = True

        PBLoja.Visible = False


        PBEditarBranco.Visible = True
        PBEliminarBranco.Visible = True
        PBDepartamentosBranco.Visible = True

        PBDepartamentos.Visible = False
        PBEditar.Visible = False
        PBEliminar.Visible = False

        ' Every control recoloured or shown here must be reset in PB_Click. Otherwise it stays red
        ' or visible after the card collapses.
        ClsCores.CorFundo_Vermelho(PBLoja)
        ClsCores.CorFundo_Vermelho(LblNLoja1)
        ClsCores.CorFundo_Vermelho(LblLocalizacao2)
        ClsCores.CorFundo_Vermelho(LblNomeResponsavel)
        ClsCores.CorFundo_Vermelho(LblIpLoja2)
        ClsCores.CorFundo_Vermelho(LblCodigo2)

        ClsCores.CorFundo_Vermelho(PBDepartamentos)
        ClsCores.CorFundo_Vermelho(PBEditar)
        ClsCores.CorFundo_Vermelho(PBEliminar)
        ClsCores.CorFundo_Vermelho(PBBaixo)
        ClsCores.CorFundo_Vermelho(PBCima)
        ClsCores.CorFundo_Vermelho(PBLojaBranco)
        ClsCores.CorFundo_Vermelho(PBDepartamentosBranco)
        ClsCores.CorFundo_Vermelho(PBEditarBranco)
        ClsCores.CorFundo_Vermelho(PBEliminarBranco)


        ClsCores.CorTextos_Branco(PBLoja)
        ClsCores.CorTextos_Branco(LblNLoja1)
        ClsCores.CorTextos_Branco(LblLocalizacao2)
        ClsCores.CorTextos_Branco(LblNomeResponsavel)
        ClsCores.CorTextos_Branco(LblIpLoja2)
        ClsCores.CorTextos_Branco(LblCodigo2)

        ClsCores.CorTextos_Branco(PBDepartamentos)
        ClsCores.CorTextos_Branco(PBEditar)
        ClsCores.CorTextos_Branco(PBEliminar)
        ClsCores.CorTextos_Branco(PBBaixo)

        RSVer1.Visible = True
        RSVer2.Visible = True
        RSVer3.Visible = True

        DGVDepartamentos.Visible = True
        PnlSepara2.Visible = False

        ' The card and grid sizes follow the number of departments. Example: with 3 rows the card
        ' is 220 high and the grid 160. In every case RSVer3 sits 75 pixels below the card height
        ' (295 = 220 + 75). Each row from the third to the fifth adds 45 to the grid.
        Select Case DGVDepartamentos.Rows.Count
            ' With no departments the sizes are left as they were, and no department row is
            ' selected.
            Case 0
            Case 1
                RSVer1.Height = 180
                RSVer2.Height = 180
                RSVer3.Location = New Point(24, 255)
                DGVDepartamentos.Height = 70
                LblContadorDep.Location = New Point(37, 232)
                ' The click handler is called directly with e = Nothing, so it must not read e.
                DGVDepartamentos_MouseClick(DGVDepartamentos, Nothing)
            Case 2
                RSVer1.Height = 180
                RSVer2.Height = 180
                RSVer3.Location = New Point(24, 255)
                DGVDepartamentos.Height = 115
                LblContadorDep.Location = New Point(37, 232)
                DGVDepartamentos_MouseClick(DGVDepartamentos, Nothing)
            Case 3
                RSVer1.Height = 220
                RSVer2.Height = 220
                RSVer3.Location = New Point(24, 295)
                DGVDepartamentos.Height = 160
                LblContadorDep.Location = New Point(37, 272)
                DGVDepartamentos_MouseClick(DGVDepartamentos, Nothing)
            Case 4
                RSVer1.Height = 265
                RSVer2.Height = 265
                RSVer3.Location = New Point(24, 340)
                DGVDepartamentos.Height = 205
                LblContadorDep.Location = New Point(37, 312)
                DGVDepartamentos_MouseClick(DGVDepartamentos, Nothing)
            Case 5
                RSVer1.Height = 310
                RSVer2.Height = 310
                RSVer3.Location = New Point(24, 385)
                DGVDepartamentos.Height = 250
                LblContadorDep.Location = New Point(37, 352)
                DGVDepartamentos_MouseClick(DGVDepartamentos, Nothing)
            ' Above five rows the grid stays at 250 high. The extra rows are reached by scrolling
            ' the grid, not by growing the card.
            Case Else
                RSVer1.Height = 320
                RSVer2.Height = 320
                RSVer3.Location = New Point(24, 395)
                DGVDepartamentos.Height = 250
                LblContadorDep.Location = New Point(37, 372)
                DGVDepartamentos_MouseClick(DGVDepartamentos, Nothing)
        End Select


        ' The layout handler is run by hand because the sizes above were changed in code. It also
        ' receives e = Nothing.
        FrmOrganigramaV3_SizeChanged(FrmDepartamentosV2, Nothing)
    End Sub

    ''' <summary>
    ''' Collapses the store card back to white with black text. It hides the department grid, the
    ''' server details and the empty-list labels.
    ''' </summary>
    Private Sub PB_Click(sender As Object, e As EventArgs) Handles PBCima.Click

        RSVerPrincipal.Visible = False
        PBBaixo.Visible = True
        PBCima.Visible = False
        PBLoja.Visible = True
        PBLojaBranco.Visible = False
        PBDepartamentos.Visible = True
        PBEditar.Visible = True
        PBEliminar.Visible = True
        PBDepartamentosBranco.Visible = False
        PBEditarBranco.Visible = False
        PBEliminarBranco.Visible = False

        ClsCores.CorFundo_Branco(PBLoja)
        ClsCores.CorFundo_Branco(LblNLoja1)
        ClsCores.CorFundo_Branco(LblLocalizacao2)
        ClsCores.CorFundo_Branco(LblNomeResponsavel)
        ClsCores.CorFundo_Branco(LblIpLoja2)
        ClsCores.CorFundo_Branco(LblCodigo2)
        ClsCores.CorFundo_Branco(PBDepartamentos)
        ClsCores.CorFundo_Branco(PBEditar)
        ClsCores.CorFundo_Branco(PBEliminar)
        ClsCores.CorFundo_Branco(PBBaixo)
        ClsCores.CorFundo_Branco(PBCima)
        ClsCores.CorFundo_Branco(PBLojaBranco)
        ClsCores.CorFundo_Branco(PBDepartamentosBranco)
        ClsCores.CorFundo_Branco(PBEditarBranco)
        ClsCores.CorFundo_Branco(PBEliminarBranco)

        ClsCores.CorTextos_Preto(PBLoja)
        ClsCores.CorTextos_Preto(LblNLoja1)
        ClsCores.CorTextos_Preto(LblLocalizacao2)
        ClsCores.CorTextos_Preto(LblNomeResponsavel)
        ClsCores.CorTextos_Preto(LblIpLoja2)
        ClsCores.CorTextos_Preto(LblCodigo2)

        ClsCores.CorTextos_Preto(PBDepartamentos)
        ClsCores.CorTextos_Preto(PBEditar)
        ClsCores.CorTextos_Preto(PBEliminar)
        ClsCores.CorTextos_Preto(PBBaixo)

        RSVer1.Visible = False
        RSVer2.Visible = False
        RSVer3.Visible = False


        DGVDepartamentos.Visible = False
        LblContadorDep.Visible = False

        PBDepImage.Visible = True
        Lbldepartamentos.Visible = True
        PnlSepara2.Visible = True

        DGVServersDep.Visible = False
        PBServers.Visible = True
        LblServers.Visible = False
        LblTipoServidor.Visible = False
        LblNomeServer.Visible = False
        LblIP.Visible = False
        LblPorta.Visible = False
        LblTerminaisN.Visible = False
        LblSemServidores.Visible = False
        LblSemDepartamentos.Visible = False
        Lbldepartamentos.Visible = True
        PBDepImage.Visible = True
        LblContadorDep.Visible = False


    End Sub

    ''' <summary>
    ''' Replaces the content of the main panel with FrmLojasV2 and resets the side menu, company and
    ''' home buttons to their unselected look.
    ''' </summary>
    Private Sub LblAddLoja_Click(sender As Object, e As EventArgs) Handles LblAddLoja.Click

        FrmPrincipal.Close()

        'Reiniciar Painel
        Dim Teste(0) As String
        Dim i = 0
        For Each ctrl2 In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Teste(i)
            Teste(i) = ctrl2.name
            i = i + 1
        Next

        If i > 0 Then
            For i = LBound(Teste) To UBound(Teste)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Teste(i), True).Length > 0 Then
                    Dim CtrlRemovido As Control = FrmPrincipalV2.PnlGlobal.Controls(Teste(i))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Teste(i))
                    ' Only screens are released: the hover submenu panels are added back later, and an
                    ' import screen keeps running its automatic import after it leaves the panel.
                    If TypeOf CtrlRemovido Is Form AndAlso Not TypeOf CtrlRemovido Is FrmImportarArtigos Then CtrlRemovido.Dispose()
                End If
            Next i
        End If


        If FormIsOpen(Application.OpenForms, GetType(FrmLojasV2)) = True Then
            Dim FrmLojasV21 As New FrmLojasV2() With {
            .TopLevel = False,
            .AutoSize = True
        }

            FrmLojasV21.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmLojasV21)
            FrmLojasV21.Show()
        Else
            Dim FrmLojasV21 As New FrmLojasV2() With {
        .TopLevel = False,
        .AutoSize = True
    }

            FrmLojasV21.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmLojasV21)
            FrmLojasV21.Show()
        End If

        ' All side menu buttons get the grey look and colour icons, so none shows as selected
        ' after this jump.
        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)
        Call ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnArtigos)

        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)
        Call ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnFamilias)

        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)
        Call ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnLojas)

        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)
        Call ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentos)

        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)
        Call ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUnidades)

        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)
        Call ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnTaxas)

        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnVisualizacao)
        Call ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnVisualizacao)

        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)
        Call ClsCores.CorFundo_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadores)


        FrmPrincipalV2.BtnArtigos.BackgroundImage = My.Resources.artigos_menu_color_50x50
        FrmPrincipalV2.BtnFamilias.BackgroundImage = My.Resources.familia_menu_color_50x50
        FrmPrincipalV2.BtnLojas.BackgroundImage = My.Resources.loja_menu_color_50x50
        FrmPrincipalV2.BtnDepartamentos.BackgroundImage = My.Resources.departamento_menu_color_50x50
        FrmPrincipalV2.BtnUnidades.BackgroundImage = My.Resources.unidades_menu_color_50x50
        FrmPrincipalV2.BtnTaxas.BackgroundImage = My.Resources.taxa_menu_color_50x50
        FrmPrincipalV2.BtnVisualizacao.BackgroundImage = My.Resources.visualizacao_menu_color
        FrmPrincipalV2.BtnUtilizadores.BackgroundImage = My.Resources.utilizadores_menu_color_50x50

        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnArtigosV2)
        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnFamiliasV2)
        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnLojasV2)
        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnDepartamentosV2)
        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUnidadesV2)
        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnTaxasV2)
        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnVisualizacaoV2)
        Call ClsCores.CorTextos_CinzaMenuLateral(FrmPrincipalV2.BtnUtilizadoresV2)

        FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
        Call ClsCores.CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)

        FrmPrincipalV2.PBHome.Image = My.Resources.home_dark
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBHome)

        Call FrmPrincipal.Close()
    End Sub

    ''' <summary>
    ''' Shares the add-store behaviour so the picture, the label and the button act the same.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PBNExisteLoja.Click
        Call LblAddLoja_Click(LblAddLoja, Nothing)
    End Sub

    Private Sub RSAddLoja_Click(sender As Object, e As EventArgs) Handles RSAddLoja.Click
        Call LblAddLoja_Click(LblAddLoja, Nothing)
    End Sub

    ''' <summary>
    ''' Tooltips are set again on every tick, so their text follows whatever ClsIdioma.Traducoes
    ''' returns at that moment.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        TTInfo.SetToolTip(PBDepartamentos, ClsIdioma.Traducoes("Adicionar Secção"))
        TTInfo.SetToolTip(PBSeccoes, ClsIdioma.Traducoes("Adicionar Secção"))
        TTInfo.SetToolTip(PBEditar, ClsIdioma.Traducoes("Editar Loja"))
        TTInfo.SetToolTip(PBEditarBranco, ClsIdioma.Traducoes("Editar Loja"))

        TTInfo.SetToolTip(PBEliminar, ClsIdioma.Traducoes("Eliminar Loja"))
        TTInfo.SetToolTip(PBEliminarBranco, ClsIdioma.Traducoes("Eliminar Loja"))
        TTInfo.SetToolTip(PBServidoresAdd, ClsIdioma.Traducoes("Servidores"))


    End Sub

    ''' <summary>
    ''' Opens FrmLojasV2 in the main panel in place of this screen.
    ''' </summary>
    Private Sub PBEditar_Click(sender As Object, e As EventArgs) Handles PBEditar.Click

        ' Keep this before the form below is created, so any code it runs on load already sees the
        ' flag set.
        InicialLojas = True

        'Eliminar os existentes no painel
        Dim Teste(0) As String
        Dim i = 0
        For Each ctrl2 In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Teste(i)
            Teste(i) = ctrl2.name
            i = i + 1
        Next

        If i > 0 Then
            For i = LBound(Teste) To UBound(Teste)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Teste(i), True).Length > 0 Then
                    Dim CtrlRemovido As Control = FrmPrincipalV2.PnlGlobal.Controls(Teste(i))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Teste(i))
                    If TypeOf CtrlRemovido Is Form AndAlso Not TypeOf CtrlRemovido Is FrmImportarArtigos Then CtrlRemovido.Dispose()
                End If
            Next i
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmLojasV2)) = True Then
            Dim FrmLojasV21 As New FrmLojasV2() With {
            .TopLevel = False,
            .AutoSize = True
        }

            FrmLojasV21.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmLojasV21)
            FrmLojasV21.Show()
        Else
            Dim FrmLojasV21 As New FrmLojasV2() With {
        .TopLevel = False,
        .AutoSize = True
    }

            FrmLojasV21.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmLojasV21)
            FrmLojasV21.Show()
        End If

        FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
        Call ClsCores.CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)

        FrmPrincipalV2.PBHome.Image = My.Resources.home_dark
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBHome)

    End Sub

    ''' <summary>
    ''' Opens FrmDepartamentosV2 in the main panel in place of this screen.
    ''' </summary>
    Private Sub PBDepartamentos_Click(sender As Object, e As EventArgs) Handles PBDepartamentos.Click


        ' Keep this before the form below is created, so any code it runs on load already sees the
        ' flag set.
        InicialDep = True

        'Eliminar os existentes no painel
        Dim Teste(0) As String
        Dim i = 0
        For Each ctrl2 In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Teste(i)
            Teste(i) = ctrl2.name
            i = i + 1
        Next

        If i > 0 Then
            For i = LBound(Teste) To UBound(Teste)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Teste(i), True).Length > 0 Then
                    Dim CtrlRemovido As Control = FrmPrincipalV2.PnlGlobal.Controls(Teste(i))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Teste(i))
                    If TypeOf CtrlRemovido Is Form AndAlso Not TypeOf CtrlRemovido Is FrmImportarArtigos Then CtrlRemovido.Dispose()
                End If
            Next i
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmDepartamentosV2)) = True Then

            Dim FrmDepartamentosV21 As New FrmDepartamentosV2() With {
            .TopLevel = False,
            .AutoSize = True
        }

            FrmDepartamentosV21.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmDepartamentosV21)
            FrmDepartamentosV21.Show()
        Else

            Dim FrmDepartamentosV21 As New FrmDepartamentosV2() With {
        .TopLevel = False,
        .AutoSize = True
    }

            FrmDepartamentosV21.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmDepartamentosV21)
            FrmDepartamentosV21.Show()
        End If

        FrmPrincipalV2.PBEmpresa.BackgroundImage = My.Resources.empresa_16x16
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBEmpresa)
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBAllEmpresas)
        Call ClsCores.CorTextos_Preto(FrmPrincipalV2.LblNEmpr)
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.LblNEmpr)

        FrmPrincipalV2.PBHome.Image = My.Resources.home_dark
        Call ClsCores.CorFundo_Cinza(FrmPrincipalV2.PBHome)

    End Sub

    ''' <summary>
    ''' The white icon shown on the expanded card does the same as the normal icon.
    ''' </summary>
    Private Sub PBDepartamentosBranco_Click(sender As Object, e As EventArgs) Handles PBDepartamentosBranco.Click
        Call PBDepartamentos_Click(PBDepartamentos, Nothing)

    End Sub


    ''' <summary>
    ''' Runs the four deletes only when the user answers Yes, then rebuilds this screen in the main
    ''' panel so it reloads from the database. On No, focus moves to LblNome. Both paths return
    ''' Nothing.
    ''' </summary>
    Public Function Delete_Lojas(cellCodigo As String, cellDesignacao As String) As String
        Dim IP As String = "IP"

        If MsgBox(ClsIdioma.Traducoes("Deseja Eliminar a Loja ") + "( " + LblCodigo2.Text + " - " + LblNLoja1.Text + " ) ?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, ClsIdioma.Traducoes("INFORMAÇÃO")) = vbYes Then

            ' Each delete opens its own connection with no shared transaction. If a later delete
            ' throws, the rows removed by the earlier ones stay removed and the screen is not
            ' rebuilt.
            Dim sqlcon1 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            ' The table name cannot be passed as a SQL parameter, so it is joined into the text.
            ' IP holds a fixed value, and only the code and store values travel as parameters.
            Dim sqlcom1 As New SqlCommand("DELETE FROM " & IP & " WHERE CODEMPRESA = @CODEMPRESA AND POSTO = @POSTO", sqlcon1)
            sqlcom1.Parameters.AddWithValue("@CODEMPRESA", Convert.ToString(NEmpresa()))
            ' The store removed is the one shown in LblCodigo2, the same code the confirmation
            ' prompt shows. Change both together or the user confirms one store and loses another.
            sqlcom1.Parameters.AddWithValue("@POSTO", LblCodigo2.Text)
            Try
                sqlcon1.Open()
                sqlcom1.ExecuteNonQuery()
            Finally
                sqlcon1.Close()
                sqlcon1.Dispose()
            End Try

            Dim sqlcon2 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            Dim sqlcom2 As New SqlCommand("DELETE FROM CAIXAIP WHERE CODEMPRESA = @CODEMPRESA AND POSTO = @POSTO", sqlcon2)
            sqlcom2.Parameters.AddWithValue("@CODEMPRESA", Convert.ToString(NEmpresa()))
            sqlcom2.Parameters.AddWithValue("@POSTO", LblCodigo2.Text)
            Try
                sqlcon2.Open()
                sqlcom2.ExecuteNonQuery()
            Finally
                sqlcon2.Close()
                sqlcon2.Dispose()
            End Try

            Dim sqlcon3 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            ' Servers belong to a section by its ID (SERVIDORES.ID holds the section's CASH_ID), and
            ' the store's sections are gone by now: the servers left without a section go with them.
            Dim sqlcom3 As New SqlCommand("DELETE FROM SERVIDORES WHERE CODEMPRESA = @CODEMPRESA AND ID NOT IN (SELECT CASH_ID FROM CAIXAIP WHERE CODEMPRESA = @CODEMPRESA)", sqlcon3)
            sqlcom3.Parameters.AddWithValue("@CODEMPRESA", Convert.ToString(NEmpresa()))
            Try
                sqlcon3.Open()
                sqlcom3.ExecuteNonQuery()
            Finally
                sqlcon3.Close()
                sqlcon3.Dispose()
            End Try

            Dim sqlcon4 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
            Dim sqlcom4 As New SqlCommand("DELETE FROM BM5CAIXAIP WHERE CODEMPRESA = @CODEMPRESA AND POSTO = @POSTO", sqlcon4)
            sqlcom4.Parameters.AddWithValue("@CODEMPRESA", Convert.ToString(NEmpresa()))
            sqlcom4.Parameters.AddWithValue("@POSTO", LblCodigo2.Text)
            Try
                sqlcon4.Open()
                sqlcom4.ExecuteNonQuery()
            Finally
                sqlcon4.Close()
                sqlcon4.Dispose()
            End Try

            'Eliminar painel, para reiniciar form
            Dim Teste(0) As String
            ' The control names are copied to an array first and removed afterwards. Removing from
            ' PnlGlobal.Controls while the For Each walks it would change the collection under the
            ' enumerator.
            Dim i = 0
            For Each ctrl2 In FrmPrincipalV2.PnlGlobal.Controls
                ReDim Preserve Teste(i)
                Teste(i) = ctrl2.name
                i = i + 1
            Next

            ' With an empty panel, i stays 0 and Teste keeps its single unset slot, so this guard
            ' skips the removal loop.
            If i > 0 Then
                For i = LBound(Teste) To UBound(Teste)
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(Teste(i), True).Length > 0 Then
                        Dim CtrlRemovido As Control = FrmPrincipalV2.PnlGlobal.Controls(Teste(i))
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Teste(i))
                        If TypeOf CtrlRemovido Is Form AndAlso Not TypeOf CtrlRemovido Is FrmImportarArtigos Then CtrlRemovido.Dispose()
                    End If
                Next i
            End If

            If FormIsOpen(Application.OpenForms, GetType(FrmOrganigramaV3)) = True Then
                ' A form must have TopLevel set to False before it is added to a panel's Controls,
                ' otherwise Add throws. Dock Fill makes it take the whole panel.
                Dim FrmOrganigramaV31 As New FrmOrganigramaV3() With {
                    .TopLevel = False,
                    .AutoSize = True
                }

                FrmOrganigramaV31.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmOrganigramaV31)
                FrmOrganigramaV31.Show()

            Else
                Dim FrmOrganigramaV31 As New FrmOrganigramaV3() With {
                    .TopLevel = False,
                    .AutoSize = True
                }

                FrmOrganigramaV31.Dock = DockStyle.Fill
                FrmPrincipalV2.PnlGlobal.Controls.Add(FrmOrganigramaV31)
                FrmOrganigramaV31.Show()
            End If
        Else
            LblNome.Select()
        End If

        Return Nothing

    End Function


End Class
