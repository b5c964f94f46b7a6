Public Class FrmEliminarTUtilizadores

    Public Idioma As String

    Private Sub FrmEliminarTUtilizadores_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'LINGUAGEM
        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        'Traducao
        Traducoes("")

        'Arredondar Forms
        ClsRoundForms.ArredondaForm(Me)

        'Arredondar Objetos
        ClsRoundObjetos.ArredondaObjetos(Me.BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(Me.PBNao)
        ClsRoundObjetos.ArredondaObjetos(Me.PBEliminar)

        ClsRoundObjetos.ArredondaObjetos(Me.BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(Me.BtnSim)
        ClsRoundObjetos.ArredondaObjetos(Me.PBNao)
        ClsRoundObjetos.ArredondaObjetos(Me.PBEliminar)

        'CORES
        'Fundo
        ClsCores.CorFundo_Vermelho(Me.BtnCancelar)
        ClsCores.CorFundo_Branco(Me.BtnSim)

        'Textos
        ClsCores.CorTextos_CinzaEscuro(Me.lblMsg)
        ClsCores.CorTextos_Preto(Me.lblSuperior)
        ClsCores.CorTextos_CinzaEscuro(Me.BtnSim)

        'TEXTOS
        Me.lblSuperior.Text = Traducoes("Eliminar todas os Utilizadores") & "?"
        Me.lblMsg.Text = Traducoes("Pretende realmente eliminar todos os Utilizadores") & "?"
        Me.BtnCancelar.Text = "      " & Traducoes("Cancelar").ToUpper
        Me.BtnSim.Text = "      " & Traducoes("Eliminar").ToUpper

        Me.CenterToScreen()
        Me.CenterToParent()

    End Sub


    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        Me.Close()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes every user except ADMIN, closes this dialog, then rebuilds the users screen inside
    ''' PnlGlobal of the main window.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click

        Dim ConnLocal As New SqlClient.SqlConnection(ClsLigacaoSql.StrQueryLig)
        ' Only rows whose CODOP is exactly 'ADMIN' survive the delete.
        Dim SqlCmdLocal As New SqlClient.SqlCommand("DELETE FROM OPERADORES WHERE CODOP <> 'ADMIN'", ConnLocal)
        Dim pos As String = "OPERADORES"

        Try
            ConnLocal.Open()
            SqlCmdLocal.ExecuteNonQuery()
        Finally
            ConnLocal.Close()
            ConnLocal.Dispose()
            SqlCmdLocal.Dispose()
        End Try
        Me.Close()

        'Recarregar Form
        Dim pnl(0) As String
        Dim i As Integer = 0

        ' The names are gathered first so that no control is removed from PnlGlobal.Controls while
        ' that collection is being enumerated.
        For Each ctrl In FrmPrincipalV2.PnlGlobal.Controls
            ' The array grows by one slot per control; with 3 controls it ends holding indices 0
            ' to 2.
            ReDim Preserve pnl(i)
            pnl(i) = ctrl.name
            i += 1
        Next

        ' On an empty panel pnl still has one empty slot, so this check skips the removal loop.
        If i > 0 Then
            For i = LBound(pnl) To UBound(pnl)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(pnl(i), True).Length > 0 Then FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(pnl(i))
            Next
        End If

        If FormIsOpen(System.Windows.Forms.Application.OpenForms, GetType(FrmUtilizadoresV2)) Then

            Dim CHIL As New FrmUtilizadoresV2
            With CHIL
                ' A Form must stop being top-level before WinForms lets it be added to a panel.
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
            End With
            FrmPrincipalV2.PnlGlobal.Controls.Add(CHIL)
            CHIL.Show()

        Else

            Dim CHIL As New FrmUtilizadoresV2
            With CHIL
                .TopLevel = False
                .AutoSize = True
                .Dock = DockStyle.Fill
            End With
            FrmPrincipalV2.PnlGlobal.Controls.Add(CHIL)
            CHIL.Show()

        End If

    End Sub

End Class
