Imports System.Data.SqlClient

Public Class FrmEliminarTModosPagamento
    Public Idioma As String
    Private Sub FrmEliminarTModosPagamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Idioma = My.Settings.Linguagem
        My.Settings.Save()

        ClsIdioma.Traducoes("")
        ClsRoundForms.ArredondaForm(Me)

        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)

        'Cor vermelha
        ClsCores.CorFundo_Vermelho(BtnCancelar)

        'Cor branco
        ClsCores.CorFundo_Branco(BtnSim)

        'Cor cinza escuro texto
        ClsCores.CorTextos_CinzaEscuro(lblMsg)

        'Cor preto
        ClsCores.CorTextos_Preto(lblSuperior)

        'Cor cinza escuro texto
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        lblSuperior.Text = ClsIdioma.Traducoes("Eliminar todos os Modos de Pagamento") & "?"
        lblMsg.Text = ClsIdioma.Traducoes("Pretende realmente eliminar todos os Modos de Pagamento") & "?"
        ' The leading spaces leave room for the left-aligned button image.
        BtnCancelar.Text = "      " & ClsIdioma.Traducoes("Cancelar").ToUpper()
        BtnSim.Text = "      " & ClsIdioma.Traducoes("Eliminar").ToUpper()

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
        Dim nome_tabela As String

        Dim connection2 As SqlConnection
        Dim command2 As SqlCommand

        connection2 = New SqlConnection(ClsLigacaoSql.StrQueryLig)
        ' Removes every payment method of the current company in one statement.
        command2 = New SqlCommand("DELETE FROM MODOSPAGAMENTO WHERE CODEMPRESA = @CODEMPRESA", connection2)
        command2.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        ' The same name is concatenated into the SELECT below and used as the DataSet table key,
        ' so it must stay a fixed table name set before both uses.
        nome_tabela = "MODOSPAGAMENTO"

        Try
            connection2.Open()
            command2.ExecuteNonQuery()
            connection2.Close()
        Finally
            connection2.Dispose()
        End Try

        'Preenchimento da DataGridView - Modos Pagamento
        Dim strSql4, strConn4 As String
        Dim Command4 As SqlCommand
        Dim Adapter4 As SqlDataAdapter
        Dim Builder4 As SqlCommandBuilder
        Dim dset4 As DataSet
        Dim ConnSql4 As SqlConnection
        Dim dTable4 As DataTable

        strConn4 = ClsLigacaoSql.StrQueryLig

        ' ORDER BY casts Mpay_number to INT, so any stored value that does not convert makes the
        ' query fail.
        strSql4 = "SELECT Mpay_number, DESCRICAO FROM " & nome_tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CODEMPRESA ORDER BY Cast(Mpay_number AS INT)"

        ConnSql4 = New SqlConnection(strConn4)
        Try
            ConnSql4.Open()
            Command4 = New SqlCommand(strSql4, ConnSql4)
            Command4.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
            Adapter4 = New SqlDataAdapter(Command4)
            Builder4 = New SqlCommandBuilder(Adapter4)
            dset4 = New DataSet()
            ' After the delete this normally returns no rows for the company, but Fill still creates
            ' the columns, so the grid keeps its headers.
            Adapter4.Fill(dset4, nome_tabela)
            dTable4 = dset4.Tables(nome_tabela)
            ConnSql4.Close()
        Finally
            ConnSql4.Dispose()
        End Try

        FrmModosPagamentoV2.DGVModosPaga.DataSource = dset4.Tables(nome_tabela)
        FrmModosPagamentoV2.DGVModosPaga.ReadOnly = True
        FrmModosPagamentoV2.DGVModosPaga.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        FrmModosPagamentoV2.DGVModosPaga.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        FrmModosPagamentoV2.DGVModosPaga.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        FrmModosPagamentoV2.DGVModosPaga.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None


        Dim contador As Integer
        contador = FrmUnidadesV2.DGVUnidades.Rows.Count
        FrmUnidadesV2.LblContador.Text = CStr(contador)

        ' Close does not end this handler; the panel rebuild below still runs.
        Me.Close()

        ' Names are collected first because removing controls while enumerating PnlGlobal.Controls
        ' would change the collection being iterated.
        Dim ArrayLblControls() As String = {""}
        Dim count As Integer = 0
        For Each item In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ArrayLblControls(count)
            ArrayLblControls(count) = item.name
            count += 1
        Next
        ' With an empty panel count stays 0 and the single placeholder "" entry is never used.
        If count > 0 Then
            For i = LBound(ArrayLblControls) To UBound(ArrayLblControls)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(ArrayLblControls(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ArrayLblControls(i))
                End If
            Next
        End If

        ' The payment modes screen the dialog was opened from comes back, emptied.
        If FormIsOpen(Application.OpenForms, GetType(FrmModosPagamentoV2)) Then
            ' TopLevel must be False before adding a form to a panel's Controls, otherwise Add
            ' throws.
            Dim f2 As New FrmModosPagamentoV2 With {.TopLevel = False, .AutoSize = True}
            f2.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(f2)
            f2.Show()

        Else
            Dim f2 As New FrmModosPagamentoV2 With {.TopLevel = False, .AutoSize = True}
            f2.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(f2)
            f2.Show()

        End If
    End Sub
End Class
