Imports System.Data.SqlClient

''' <summary>
''' Confirmation dialog. On confirm it deletes the current company's rows from CAIXAIP, SERVIDORES
''' and BM5CAIXAIP, then refreshes the department grid and rebuilds the main panel.
''' </summary>
Public Class FrmEliminarTDepartamentos

#Region "LOAD"
    'HERANÇA DE PROPRIEDADES ATRAVÉS DO MYSETTINGS -> LINGUAGEM DEFINIDA P/ O USUÁRIO 
    Public Idioma As String

    Private Sub FrmEliminarTDepartamentos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'PRÉ DEFINIÇÕES
        'SETA OS VALORES STANDARDS DO MYSETTINGS
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        'ATRIBUI A CLASSE IDIOMA O VALOR DE IDIOMA(SETTINGS) E EXECUTA A FUNÇÃO TRADUÇÕES PARA CONVERTER AS STRINGS DA APLICAÇÃO
        ClsIdioma.Traducoes("")

        ClsRoundForms.ArredondaForm(Me)

        'ARREDONDAR
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)

        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)

        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)
        'CORES GERAIS
        ClsCores.CorFundo_Vermelho(BtnCancelar) 'VERMELHO
        ClsCores.CorFundo_Branco(BtnSim) 'BRANCO

        ClsCores.CorTextos_CinzaEscuro(lblMsg)
        ClsCores.CorTextos_Preto(lblSuperior)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        lblSuperior.Text = ClsIdioma.Traducoes("Eliminar todos as Secções") & "?"
        lblMsg.Text = ClsIdioma.Traducoes("Pretende realmente eliminar todas as Secções") & "?"
        BtnCancelar.Text = "      " & ClsIdioma.Traducoes("Cancelar").ToUpper
        BtnSim.Text = "      " & ClsIdioma.Traducoes("Eliminar").ToUpper

        ' CenterToParent runs last, so its placement is the one that holds.
        CenterToScreen()
        CenterToParent()

    End Sub

#End Region

#Region "BOTÕES"

    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        Me.Close()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each delete opens its own connection with no shared transaction, so if a later delete
    ''' throws, the earlier deletions stay committed.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click
        Dim Tabela As String = "CAIXAIP"

        'ELIMINAR TODOS OS CAIXAS DA EMPRESA ACTUAL
        Dim LigCaixas As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim CmdCaixas As New SqlCommand("DELETE FROM CAIXAIP WHERE CODEMPRESA = @CODEMPRESA", LigCaixas)
        CmdCaixas.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        LigCaixas.Open()
        CmdCaixas.ExecuteNonQuery()
        LigCaixas.Close()
        LigCaixas.Dispose()

        'ELIMINAR TODOS OS SERVIDORES DA EMPRESA ACTUAL
        Dim LigPrinter As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim CmdPrinter As New SqlCommand("DELETE FROM SERVIDORES WHERE CODEMPRESA = @CODEMPRESA", LigPrinter)
        CmdPrinter.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        LigPrinter.Open()
        CmdPrinter.ExecuteNonQuery()
        LigPrinter.Close()
        LigPrinter.Dispose()

        'ELIMINAR TODOS OS SCALEIP PARA CADA BALANÇA
        Dim LigScale As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim CmdScale As New SqlCommand("DELETE FROM BM5CAIXAIP WHERE CODEMPRESA = @CODEMPRESA", LigScale)
        CmdScale.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        LigScale.Open()
        CmdScale.ExecuteNonQuery()
        LigScale.Close()
        LigScale.Dispose()

        Dim Command As SqlCommand
        Dim DataAdapter As SqlDataAdapter
        Dim CommandBuilder As SqlCommandBuilder
        Dim DataSet As DataSet
        Dim DataTable As DataTable

        Dim Contador As Integer = 0

        Dim Sql As String = ClsLigacaoSql.StrQueryLig
        ' This reads back the same company's CAIXAIP rows just deleted, so the grid normally ends
        ' up empty. NOLOCK can also return rows that another session has not yet committed.
        Dim SqlQuery As String = "SELECT CASH_ID, CASH_DESC, CASH_IP FROM " & Tabela & " WITH (NOLOCK) WHERE CODEMPRESA = @CODEMPRESA"

        Dim SqlConnection As New SqlConnection(Sql)
        SqlConnection.Open()

        Command = New SqlCommand(SqlQuery, SqlConnection)
        Command.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        DataAdapter = New SqlDataAdapter(Command)

        CommandBuilder = New SqlCommandBuilder(DataAdapter)

        DataSet = New DataSet
        DataAdapter.Fill(DataSet, Tabela)
        DataTable = DataSet.Tables(Tabela)
        SqlConnection.Close()
        SqlConnection.Dispose()

        ' This updates the default instance of FrmDepartamentosV2, not the instance created
        ' further down.
        FrmDepartamentosV2.DGVDepartamentos.DataSource = DataSet.Tables(Tabela)

        FrmDepartamentosV2.DGVDepartamentos.ReadOnly = True

        FrmDepartamentosV2.DGVDepartamentos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        FrmDepartamentosV2.DGVDepartamentos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        FrmDepartamentosV2.DGVDepartamentos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        FrmDepartamentosV2.DGVDepartamentos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        Contador = FrmDepartamentosV2.DGVDepartamentos.Rows.Count()
        FrmDepartamentosV2.LblContadorDep.Text = Contador

        ' Close does not end this handler, so the panel rebuild below still runs.
        Me.Close()

        ' Names are collected first and removed afterwards, because removing controls while
        ' looping over Controls would break the enumeration. If the panel is empty, Contar stays 0
        ' and nothing is removed.
        Dim allElements As String() = {""}
        Dim Contar As Integer = 0
        For Each ele In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve allElements(Contar)
            allElements(Contar) = ele.name
            Contar += 1
        Next

        If Contar > 0 Then
            For iTeste = LBound(allElements) To UBound(allElements)
                Dim Ctrl = FrmPrincipalV2.PnlGlobal.Controls.Find(allElements(iTeste), True)
                If Ctrl.Length > 0 Then
                    ' RemoveByKey removes only the first direct child with that name, even though
                    ' Find also searched nested controls.
                    Dim Removido As Control = FrmPrincipalV2.PnlGlobal.Controls(allElements(iTeste))
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(allElements(iTeste))
                    If TypeOf Removido Is Form Then Removido.Dispose()
                End If
            Next
        End If

        ' Both branches do the same thing, so a new embedded instance is always added.
        If FormIsOpen(Application.OpenForms, GetType(FrmDepartamentosV2)) = True Then
            ' TopLevel must be False, or the form cannot be added to the panel's Controls.
            Dim Clientes As New FrmDepartamentosV2 With {
                .TopLevel = False,
                .AutoSize = True
                }
            Clientes.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Clientes)
            Clientes.Show()
        Else
            Dim Clientes As New FrmDepartamentosV2 With {
                .TopLevel = False,
                .AutoSize = True
                }
            Clientes.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(Clientes)
            Clientes.Show()
        End If

    End Sub

#End Region

End Class
