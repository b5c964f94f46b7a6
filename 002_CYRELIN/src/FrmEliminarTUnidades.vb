Imports System.Data.SqlClient

Public Class FrmEliminarTUnidades

    Public Idioma As String

    Private Sub FrmEliminarTUnidades_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
        lblSuperior.Text = ClsIdioma.Traducoes("Eliminar todas as Unidades") & "?"
        lblMsg.Text = ClsIdioma.Traducoes("Pretende realmente eliminar todas as Unidades") & "?"
        BtnCancelar.Text = "      " & ClsIdioma.Traducoes("Cancelar").ToUpper
        BtnSim.Text = "      " & ClsIdioma.Traducoes("Eliminar").ToUpper
        MyBase.CenterToScreen()
        MyBase.CenterToParent()
    End Sub

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        Me.Close()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click

        Dim con As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        ' Removes every unit of the current company in one statement; nothing else in this dialog
        ' asks again.
        Dim cmd As New SqlCommand("DELETE FROM UNIDADES WHERE CODEMPRESA = @CODEMPRESA", con)
        cmd.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        ' This name is joined into the SELECT text, so it must stay a fixed table name.
        Dim tabela As String = "UNIDADES"

        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
            con.Dispose()
        End Try

        Dim connString As String = ClsLigacaoSql.StrQueryLig
        ' The delete above normally leaves this empty, but NOLOCK can return rows from other
        ' sessions that are not yet committed. Casting NUMERO to INT sorts 10 after 9, and every
        ' NUMERO for the company must convert to an integer.
        Dim sqlSelect As String = "SELECT NUMERO, DESCRICAO FROM " & tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CODEMPRESA ORDER BY Cast(NUMERO AS INT)"
        Dim dsClientes As DataSet

        Dim conn As SqlConnection = New SqlConnection(connString)
        Try
            conn.Open()
            Dim daClientes As SqlDataAdapter
            Dim cmdClientes As SqlCommand = New SqlCommand(sqlSelect, conn)
            cmdClientes.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
            daClientes = New SqlDataAdapter(cmdClientes)
            Dim cbClientes As SqlCommandBuilder = New SqlCommandBuilder(daClientes)
            dsClientes = New DataSet()
            daClientes.Fill(dsClientes, tabela)
            Dim dtb As DataTable = dsClientes.Tables(tabela)
        Finally
            conn.Close()
            conn.Dispose()
        End Try

        FrmTaxasV2.DGVTaxas.DataSource = dsClientes.Tables(tabela)
        FrmTaxasV2.DGVTaxas.ReadOnly = True
        FrmTaxasV2.DGVTaxas.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        FrmTaxasV2.DGVTaxas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        FrmTaxasV2.DGVTaxas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        FrmTaxasV2.DGVTaxas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        Dim qtnt As Integer = FrmTaxasV2.DGVTaxas.Rows.Count()
        FrmTaxasV2.LblContador.Text = qtnt

        ' The rest of this handler still runs after Close.
        Me.Close()

        ' Names are collected first and removed in a second pass, so the Controls collection is
        ' not changed while For Each walks it.
        Dim formPri As String() = {""}

        Dim x = 0
        For Each ctl In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve formPri(x)
            formPri(x) = ctl.name
            x = x + 1
        Next

        ' formPri starts with one empty element; without this check an empty panel would still
        ' loop once over "".
        If x > 0 Then
            For x = LBound(formPri) To UBound(formPri)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(formPri(x), True).Length > 0 Then FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(formPri(x))
            Next
        End If

        ' Both branches build the same embedded form, so a new FrmUnidadesV2 is always shown.
        If FormIsOpen(Application.OpenForms, GetType(FrmUnidadesV2)) Then
            ' TopLevel must be False, or adding the form to the panel's Controls throws.
            Dim regF As New FrmUnidadesV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            regF.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(regF)
            regF.Show()
        Else
            Dim regF As New FrmUnidadesV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            regF.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(regF)
            regF.Show()
        End If

    End Sub
End Class
