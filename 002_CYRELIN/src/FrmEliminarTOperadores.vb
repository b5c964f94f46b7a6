Imports System.Data.SqlClient

''' <summary>
''' Confirmation dialog that deletes every operator of the current company and then rebuilds the
''' operators screen inside the main window's panel.
''' </summary>
Public Class FrmEliminarTOperadores
    ' LINGUAGEM GLOBAL
    Public Idioma As String

    Private Sub FrmEliminarTOperadores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        Call ClsIdioma.Traducoes("")

        Call ClsRoundForms.ArredondaForm(Me)
        Call ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        Call ClsRoundObjetos.ArredondaObjetos(PBNao)
        Call ClsRoundObjetos.ArredondaObjetos(PBEliminar)
        Call ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        Call ClsRoundObjetos.ArredondaObjetos(BtnSim)
        Call ClsRoundObjetos.ArredondaObjetos(PBNao)
        Call ClsRoundObjetos.ArredondaObjetos(PBEliminar)


        Call ClsCores.CorFundo_Vermelho(BtnCancelar)
        Call ClsCores.CorFundo_Branco(BtnSim)

        Call ClsCores.CorTextos_CinzaEscuro(lblMsg)
        Call ClsCores.CorTextos_Preto(lblSuperior)
        Call ClsCores.CorTextos_CinzaEscuro(BtnSim)

        lblSuperior.Text = ClsIdioma.Traducoes("Eliminar todos os Operadores") + "?"
        lblMsg.Text = ClsIdioma.Traducoes("Pretende realmente eliminar todos os Operadores") + "?"
        ' The leading spaces keep the text clear of the button image, which is aligned MiddleLeft.
        BtnCancelar.Text = "      " + ClsIdioma.Traducoes("Cancelar").ToUpper
        BtnSim.Text = "      " + ClsIdioma.Traducoes("Eliminar").ToUpper

        CenterToScreen()
        CenterToParent()

    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        Me.Close()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click

        Dim SqlCon As New SqlConnection(StrQueryLig)
        ' Removes every UTILIZADORES row whose CODEMPRESA matches the current company, with the
        ' value passed as a parameter.
        Dim SqlCmd As New SqlCommand("DELETE FROM UTILIZADORES WHERE CODEMPRESA = @CodEmpresa", SqlCon)
        SqlCmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())
        Dim strTabela As String = "UTILIZADORES"

        Try
            SqlCon.Open()
            SqlCmd.ExecuteNonQuery()
        Finally
            SqlCon.Close()
            SqlCmd.Dispose()
            SqlCon.Dispose()
        End Try

        ' Close does not end this handler, so the panel refresh below still runs.
        Me.Close()

        '*****************************************************************
        ' Inicia Refresh do Painel
        '*****************************************************************
        Dim intI As Integer
        ' Names are copied first because removing controls while enumerating PnlGlobal.Controls
        ' would change the collection mid-loop. With an empty panel intI stays 0 and the removal
        ' is skipped.
        Dim arrControle() As String = {""}
        intI = 0
        For Each Controle In FrmPrincipalV2.PnlGlobal.Controls()
            ReDim Preserve arrControle(intI)
            arrControle(intI) = Controle.name
            intI = intI + 1
        Next

        '*****************************************************************
        ' apaga Painel
        '*****************************************************************
        If intI > 0 Then
            For intI = LBound(arrControle) To UBound(arrControle)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(arrControle(intI), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(arrControle(intI))
                End If
            Next
        End If
        '*****************************************************************

        If FormIsOpen(Application.OpenForms, GetType(FrmOperadoresV2)) = True Then
            ' TopLevel must be False, otherwise a form cannot be added to a panel's Controls.
            Dim form2 As New FrmOperadoresV2() With {.TopLevel = False, .AutoSize = True}
            form2.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form2)
            form2.Show()
        Else
            Dim form2 As New FrmOperadoresV2() With {.TopLevel = False, .AutoSize = True}
            form2.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form2)
            form2.Show()
        End If

    End Sub

End Class
