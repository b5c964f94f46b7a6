Imports System.Data.SqlClient

''' <summary>
''' Confirmation dialog for deleting every article of the current company; only the ELIMINAR button
''' touches the database.
''' </summary>
Public Class FrmEliminarTArtigos

    'Objetos Controlos
    'BtnCancelar: Cancela o Evento
    'BtnSim: Aceita o Evento

    Public Idioma As String

    Private Sub FrmEliminarTArtigos_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        ClsIdioma.Traducoes("")

        'Arredondar Form
        ClsRoundForms.ArredondaForm(Me)

        'Arredondar Botões
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)

        'Cores Botão Cancelar
        ClsCores.CorFundo_Vermelho(BtnCancelar)

        'Cores Botão Eliminar
        ClsCores.CorFundo_Branco(BtnSim)

        'Cores Label MSG
        ClsCores.CorTextos_CinzaEscuro(lblMsg)
        ClsCores.CorTextos_Preto(lblSuperior)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        lblSuperior.Text = $"{ClsIdioma.Traducoes("Eliminar todos os Artigos")}?"
        lblMsg.Text = $"{ClsIdioma.Traducoes("Pretende realmente eliminar todos os Artigos")}?"

        BtnCancelar.text = $"      {ClsIdioma.Traducoes("Cancelar").ToUpper}"
        BtnSim.text = $"      {ClsIdioma.Traducoes("Eliminar").ToUpper}"

        Me.CenterToScreen()
        Me.CenterToParent()

    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click

        Close()

    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click

        Close()

    End Sub

    ''' <summary>
    ''' The delete runs before the content area is rebuilt, so the reloaded list reads the rows left
    ''' after it.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click

        'CRIAR UMA LIGAÇÃO SQL
        Using ligacao As SqlConnection = New SqlConnection(ClsLigacaoSql.StrQueryLig)

            'CRIA UM OBJETO COMMAND QUE IRÁ UTILIZAR A QUERY SQL E A LIGAÇÃO PARA SE COMUNICAR COM A DB
            Using cmd As SqlCommand = New SqlCommand("DELETE FROM ARTIGOS WHERE CODEMPRESA = @CodEmpresa", ligacao)
                ' Only rows whose CODEMPRESA equals NEmpresa() are deleted; other companies keep their
                ' articles.
                cmd.Parameters.AddWithValue("@CodEmpresa", NEmpresa())

                'ABRE A LIGAÇÃO
                ligacao.Open()

                'EXECUTA A SUA QUERY SQL ATRIBUIDA AO SEU COMMAND
                cmd.ExecuteNonQuery()

                'FECHA A LIGAÇÃO
                ligacao.Close()
                ligacao.Dispose() 'DISPOSE METODO QUE LIBERTA A LIGAÇÃO DA MEMÓRIA
            End Using
        End Using

        ' Names are collected first because removing controls inside the For Each would change the
        ' collection being walked.
        Dim ArrayStr(0) As String
        Dim Indice As Integer = 0

        For Each Ctrl In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ArrayStr(Indice)
            ArrayStr(Indice) = Ctrl.name
            Indice += 1
        Next

        ' With an empty panel ArrayStr(0) stays Nothing, so this check skips the removal loop.
        If Indice > 0 Then
            For Indice = LBound(ArrayStr) To UBound(ArrayStr)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(ArrayStr(Indice), True).Length > 0 Then
                    Dim CtrlRemovido As Control = FrmPrincipalV2.PnlGlobal.Controls(ArrayStr(Indice))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ArrayStr(Indice))
                    If TypeOf CtrlRemovido Is Form Then CtrlRemovido.Dispose()
                End If
            Next
        End If

        ' The article list is rebuilt and shown in the content area whether or not one was already
        ' open.
        If (FormIsOpen(Application.OpenForms, GetType(FrmArtigosV2))) Then
            Dim FrmArtigosV2 As New FrmArtigosV2 With {.TopLevel = False, .AutoSize = True}
            FrmArtigosV2.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmArtigosV2)
            FrmArtigosV2.Show()
        Else
            Dim FrmArtigosV2 As New FrmArtigosV2 With {.TopLevel = False, .AutoSize = True}
            FrmArtigosV2.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(FrmArtigosV2)
            FrmArtigosV2.Show()
        End If

        ' The dialog closes only after the delete and the reload have finished.
        Close()

    End Sub

End Class
