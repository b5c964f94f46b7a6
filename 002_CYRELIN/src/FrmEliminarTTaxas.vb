Imports System.Data.SqlClient

Public Class FrmEliminarTTaxas
    Public Idioma As String

    Private Sub FrmEliminarTTaxas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        Traducoes("")


        ArredondaForm(Me)
        ArredondaObjetos(BtnCancelar)
        ArredondaObjetos(PBNao)
        ArredondaObjetos(PBEliminar)
        ArredondaObjetos(BtnCancelar)
        ArredondaObjetos(BtnSim)
        ArredondaObjetos(PBNao)
        ArredondaObjetos(PBEliminar)
        CorFundo_Vermelho(BtnCancelar)
        CorFundo_Branco(BtnSim)
        CorTextos_CinzaEscuro(lblMsg)
        CorTextos_Preto(lblSuperior)
        CorTextos_CinzaEscuro(BtnSim)

        lblSuperior.Text = Traducoes("Eliminar todas as Taxas") & "?"
        lblMsg.Text = Traducoes("Pretende realmente eliminar todas as Taxas") & "?"
        BtnCancelar.Text = "      " & Traducoes("Cancelar").ToUpper
        BtnSim.Text = "      " & Traducoes("Eliminar").ToUpper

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
        Dim QueryLig As New SqlConnection(StrQueryLig)
        ' Only the current company's tax rates are deleted, with NEmpresa passed as a parameter.
        Dim SqlCmdDel As New SqlCommand("DELETE FROM TAXAS WHERE CODEMPRESA = @CODEMPRESA", QueryLig)
        SqlCmdDel.Parameters.AddWithValue("@CODEMPRESA", NEmpresa)
        ' This name is joined into the SQL text and is also the DataTable key, so it must stay a
        ' fixed table name.
        Dim Eliminar As String = "TAXAS"
        QueryLig.Open()
        Try
            SqlCmdDel.ExecuteNonQuery()
        Finally
            QueryLig.Close()
            QueryLig.Dispose()
        End Try

        'REFRESH
        Dim DBase As String = StrQueryLig
        ' All of the company's rows were just deleted, so this normally fills an empty table and
        ' the counter shows 0. The cast requires every NUMERO to hold integer text, or the query
        ' fails.
        Dim Tabela As String = "SELECT NUMERO, DESCRICAO FROM " & Eliminar & " WITH (NOLOCK) WHERE CODEMPRESA = @CODEMPRESA ORDER BY Cast(NUMERO AS INT)"
        Dim queryConn As New SqlConnection(DBase)
        queryConn.Open()
        Dim query As New SqlCommand(Tabela, queryConn)
        query.Parameters.AddWithValue("@CODEMPRESA", NEmpresa)
        Dim queryDR As New SqlDataAdapter(query)
        Dim cb As New SqlCommandBuilder(queryDR)
        Dim ds As New DataSet
        queryDR.Fill(ds, Eliminar)
        Dim registo As DataTable = ds.Tables(Eliminar)
        queryConn.Close()
        queryConn.Dispose()

        FrmUnidadesV2.DGVUnidades.DataSource = ds.Tables(Eliminar)
        FrmUnidadesV2.DGVUnidades.ReadOnly = True
        FrmUnidadesV2.DGVUnidades.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        FrmUnidadesV2.DGVUnidades.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        FrmUnidadesV2.DGVUnidades.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        FrmUnidadesV2.DGVUnidades.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        Dim Total As Integer = FrmUnidadesV2.DGVUnidades.Rows.Count
        FrmUnidadesV2.LblContador.Text = Total
        ' The handler keeps running after Close, so the panel below is still rebuilt.
        Me.Close()

        'FECHA O FORMUNIDADES
        Dim FormLista() As String = {""}
        ' Names are collected first and removed afterwards, so Controls is never changed while it
        ' is being enumerated. With no controls, formCount stays 0 and nothing is removed.
        Dim formCount As Integer = 0
        For Each ctrl As Object In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve FormLista(formCount) : FormLista(formCount) = ctrl.name : formCount += 1
        Next
        If formCount > 0 Then
            With FrmPrincipalV2.PnlGlobal
                For i As Integer = LBound(FormLista) To UBound(FormLista)
                    If FrmPrincipalV2.PnlGlobal.Controls.Find(FormLista(i), True).Length > 0 Then
                        Dim removido As Control = FrmPrincipalV2.PnlGlobal.Controls(FormLista(i))
                        FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(FormLista(i))
                        If TypeOf removido Is Form Then removido.Dispose()
                    End If
                Next
            End With
        End If

        ' Both branches add a new FrmTaxasV2, whether or not one is already open.
        If FormIsOpen(Application.OpenForms, GetType(FrmTaxasV2)) = True Then
            Dim frm As FrmTaxasV2 = New FrmTaxasV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        Else
            Dim frm As FrmTaxasV2 = New FrmTaxasV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            frm.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(frm)
            frm.Show()
        End If
    End Sub




End Class
