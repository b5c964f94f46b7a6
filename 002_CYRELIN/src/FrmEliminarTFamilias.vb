Imports System.Data.SqlClient

Public Class FrmEliminarTFamilias
    Public Idioma As String

    Private Sub FrmEliminarTFamilias_Load(sender As Object, e As EventArgs) Handles Me.Load
        'IDIOMA DEFAULT 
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

        ClsCores.CorFundo_Vermelho(BtnCancelar)
        ClsCores.CorFundo_Branco(BtnSim)

        ClsCores.CorTextos_CinzaEscuro(lblMsg)
        ClsCores.CorTextos_Preto(lblSuperior)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        lblSuperior.Text = ClsIdioma.Traducoes("Eliminar todas as Famílias") + "?"
        lblMsg.Text = ClsIdioma.Traducoes("Pretende realmente eliminar todas as Famílias") + "?"


        ' The leading spaces keep the text clear of the icon, which is aligned to the left of the
        ' button.
        BtnCancelar.Text = "      " + ClsIdioma.Traducoes("Cancelar").ToUpper
        BtnSim.Text = "      " + ClsIdioma.Traducoes("Eliminar").ToUpper

        Me.CenterToScreen()
        Me.CenterToParent()

    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        Me.Close()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click

        '------------------ APAGA TODAS AS FAMILIAS ------------------
        Dim STRConexao = New SqlConnection(ClsLigacaoSql.StrQueryLig)
        ' Removes every family of the company returned by NEmpresa(), so all of that company's
        ' families go in one statement.
        Dim com As New SqlCommand("DELETE FROM FAMILIAS WHERE CODEMPRESA = @CodEmpresa", STRConexao)
        com.Parameters.AddWithValue("@CodEmpresa", NEmpresa())

        Dim mstrtabela As String = "FAMILIAS"

        Try
            STRConexao.Open()
            com.ExecuteNonQuery()
        Finally
            STRConexao.Close()
            STRConexao.Dispose()
        End Try

        Dim comando As SqlCommand
        Dim adaptador As SqlDataAdapter
        Dim construtor As SqlCommandBuilder
        Dim ds As DataSet
        Dim tabela As DataTable

        Dim numFamilias As Integer = 0

        Dim strLigacao As String = ClsLigacaoSql.StrQueryLig
        ' The grid is reloaded from the database after the delete, so it shows whatever rows
        ' remain rather than assuming none are left.
        Dim strSql As String = "SELECT CODFAMILIA, NOMEFAMILIA FROM " & mstrtabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CodEmpresa"
        Dim STRConexaoCards = New SqlConnection(strLigacao)

        Try
            STRConexaoCards.Open()

            ' define o comando a executar distribuindo a conexão
            comando = New SqlCommand(strSql, STRConexaoCards)
            comando.Parameters.AddWithValue("@CodEmpresa", NEmpresa())

            ' preenche o dataset a partir do comando
            adaptador = New SqlDataAdapter(comando)
            construtor = New SqlCommandBuilder(adaptador)

            ds = New DataSet()

            ' The table is filled under the name in mstrtabela, and the lookups below find it by that
            ' same name.
            adaptador.Fill(ds, mstrtabela)

            tabela = ds.Tables(mstrtabela)

        Finally
            STRConexaoCards.Close()
            STRConexaoCards.Dispose()
        End Try

        FrmFamiliasV3.DGVFamilias.DataSource = ds.Tables(mstrtabela)

        FrmFamiliasV3.DGVFamilias.ReadOnly = True
        FrmFamiliasV3.DGVFamilias.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        FrmFamiliasV3.DGVFamilias.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        FrmFamiliasV3.DGVFamilias.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        FrmFamiliasV3.DGVFamilias.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        'NUNFAMILIAS (CONTADOR)
        numFamilias = FrmFamiliasV3.DGVFamilias.Rows.Count
        FrmFamiliasV3.LblContador.Text = numFamilias

        ' Close does not end this handler; the steps below still run and touch only the main
        ' window and the families form.
        Me.Close()

        '--------------- (FECHO) APAGA TODAS AS FAMILIAS ------------------

        '------ ATUALIZA A TELA ------
        Dim ctlname() As String = {""}
        Dim z = 0
        ' Names are gathered first because removing controls while enumerating the same collection
        ' would break the loop.
        For Each ctl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve ctlname(z)
            ctlname(z) = ctl.name
            z += 1
        Next

        ' With no controls, ctlname keeps its single empty entry, so the removal pass is skipped.
        If z > 0 Then
            For z = LBound(ctlname) To UBound(ctlname)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(ctlname(z), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(ctlname(z))
                End If
            Next
        End If

        'CHAMA O ECRA
        If FormIsOpen(Application.OpenForms, GetType(FrmFamiliasV3)) = True Then
            'CHAMA O ECRA
            Dim f As New FrmFamiliasV3 With {.TopLevel = False, .AutoSize = True}
            ' A form can be added to a panel's Controls only when TopLevel is False, which is set
            ' just above.
            f.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(f)
            f.Show()
        Else
            Dim f As New FrmFamiliasV3 With {.TopLevel = False, .AutoSize = True}
            f.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(f)
            f.Show()
        End If

        '------ /FECHO ATUALIZA A TELA ------



    End Sub
End Class
