Imports System.Data.SqlClient

''' <summary>
''' Confirmation pop-up that deletes every row of EMPRESAS and then rebuilds the company combo and
''' the main panel of FrmPrincipalV2.
''' </summary>
Public Class FrmEliminarTEmpresas

    Public Idioma As String
    Private Sub FrmEliminarTEmpresas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '====================================================================
        '=============== IDIOMA QUE É SELECIONADO NO SEGUNDO FORMULÁRIO
        '====================================================================
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        '============================================================================
        'Chamada da função Tradução passando como valor os textos em PT
        '============================================================================
        ClsIdioma.Traducoes("")

        ClsRoundForms.ArredondaForm(Me)

        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)
        '============================================================================
        'CORES
        ClsCores.CorFundo_Vermelho(BtnCancelar)
        ClsCores.CorFundo_Branco(BtnSim)
        ClsCores.CorTextos_CinzaEscuro(lblMsg)
        ClsCores.CorTextos_Preto(lblSuperior)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        '===================================================================================
        lblSuperior.Text = ClsIdioma.Traducoes("Eliminar todas as Empresas") & "?"
        lblMsg.Text = ClsIdioma.Traducoes("Pretende realmente eliminar todas as Empresas") & "?"
        ' The leading spaces leave room for the button image, which is aligned to the left
        ' (MiddleLeft).
        BtnCancelar.Text = "      " & ClsIdioma.Traducoes("Cancelar").ToUpper
        BtnSim.Text = "      " & ClsIdioma.Traducoes("Eliminar").ToUpper

        Me.CenterToScreen()
        ' CenterToScreen sets the fallback position, and CenterToParent then places the pop-up
        ' over its parent when there is one.
        Me.CenterToParent()
    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click

        Me.Close()

    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()

    End Sub

    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        Dim CnLinuxServer As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        ' With no WHERE clause, this deletes every row in EMPRESAS.
        Dim Cdcom As New SqlCommand("DELETE FROM EMPRESAS ", CnLinuxServer)
        Dim Tabela As String = "EMPRESAS"

        Try
            CnLinuxServer.Open()
            Cdcom.ExecuteNonQuery()
        Finally
            CnLinuxServer.Close()
            CnLinuxServer.Dispose()
        End Try

        ' The combo is cleared before the reload so that names of deleted companies do not remain
        ' in it.
        FrmPrincipalV2.CmbEmpresas.Items.Clear()

        'CARREGA AS EMPRESAS DA LISTA PARA O COMBO PRINCIPAL
        '=========================================================================================
        Dim TalriroConnection As New SqlConnection With {
        .ConnectionString = ClsLigacaoSql.StrQueryLig
    }

        Try
            TalriroConnection.Open()

            Dim queryStringTalriro As String = "SELECT * FROM " & Tabela & " WITH(NOLOCK) ORDER BY CODEMPRESA ASC "
            Dim CommandTalriro As New SqlCommand(queryStringTalriro, TalriroConnection)
            Dim ReaderTalriro As SqlDataReader = CommandTalriro.ExecuteReader()
            ' At most TotalEmpresas() names are added, one row per pass, in CODEMPRESA order.
            For i As Integer = 1 To MdlGeral.TotalEmpresas()
                If ReaderTalriro.HasRows Then
                    ReaderTalriro.Read()

                    FrmPrincipalV2.CmbEmpresas.Items.Add(ReaderTalriro("NomeEmpresa"))

                End If
            Next
        Finally
            TalriroConnection.Close()
        End Try

        'ADICIONA AO CMBEMPRESASPRINCIPAL A EMPRESA QUE ESTÁ ATUAL
        If FrmPrincipalV2.CmbEmpresas.Items.Count > 0 Then
            Dim TabelaEmpresa As String = "EMPRESAS"

            Dim TalriroConnectionCodEmpresa As New SqlConnection With {
        .ConnectionString = ClsLigacaoSql.StrQueryLig
    }

            Try
                TalriroConnectionCodEmpresa.Open()

                Dim queryStringTalriroCodEmpresa As String = "SELECT TOP 1 * FROM " & TabelaEmpresa & " WITH(NOLOCK) WHERE EMPRESAATUAL = 1"
                Dim CommandTalriroCodEmpresa As New SqlCommand(queryStringTalriroCodEmpresa, TalriroConnectionCodEmpresa)
                Dim ReaderTalriroCodEmpresa As SqlDataReader = CommandTalriroCodEmpresa.ExecuteReader()

                If ReaderTalriroCodEmpresa.HasRows Then
                    ReaderTalriroCodEmpresa.Read()
                    FrmPrincipalV2.CmbEmpresas.Text = ReaderTalriroCodEmpresa("NomeEmpresa")

                End If
            Finally
                TalriroConnectionCodEmpresa.Close()
            End Try
        End If
        'LIMPAR FORMULÁRIOS
        '=========================================
        Dim arr() As String = {""}

        Dim i1 As Integer = 0
        ' Names are collected first, so controls are not removed from the collection while it is
        ' being enumerated.
        For Each ctl In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve arr(i1)
            arr(i1) = ctl.name
            i1 += 1
        Next


        ' If the panel had no controls, arr stays {""} and nothing is removed.
        If i1 > 0 Then
            For i As Integer = LBound(arr) To UBound(arr)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(arr(i), True).Length > 0 Then
                    Dim idxRem As Integer = FrmPrincipalV2.PnlGlobal.Controls.IndexOfKey(arr(i))
                    If idxRem >= 0 Then
                        Dim ctlRem As Control = FrmPrincipalV2.PnlGlobal.Controls(idxRem)
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveAt(idxRem)
                        If TypeOf ctlRem Is Form Then ctlRem.Dispose()
                    End If
                End If
            Next
        End If

        ' Both branches do the same thing: they embed a new FrmEmpresasV2 in the panel.
        If FormIsOpen(Application.OpenForms, GetType(FrmEmpresasV2)) Then
            Dim Empresas1 As New FrmEmpresasV2()
            ' TopLevel must be False before the form is added to a control's Controls collection.
            Empresas1.TopLevel = False
            Empresas1.AutoSize = True

            Empresas1.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Empresas1)

            Empresas1.Show()
        Else
            Dim Empresas2 As New FrmEmpresasV2()
            Empresas2.TopLevel = False
            Empresas2.AutoSize = True

            Empresas2.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Empresas2)

            Empresas2.Show()
        End If

        Me.Close()

    End Sub

End Class
