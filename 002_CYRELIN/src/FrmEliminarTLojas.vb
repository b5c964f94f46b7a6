Imports System.Data.SqlClient

''' <summary>
''' Borderless confirmation dialog. The deletes and the refresh of the stores view only run from
''' BtnSim.
''' </summary>
Public Class FrmEliminarTLojas

    Public Idioma As String

    Private Sub FrmEliminarTLojas_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        'Ler Definições Idioma
        Idioma = My.Settings.Linguagem
        My.Settings.Save()
        ClsIdioma.Traducoes("")

        'Arredondar Form
        ClsRoundForms.ArredondaForm(Me)

        'Arredondar Objetos
        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)

        ClsRoundObjetos.ArredondaObjetos(BtnCancelar)
        ClsRoundObjetos.ArredondaObjetos(BtnSim)
        ClsRoundObjetos.ArredondaObjetos(PBNao)
        ClsRoundObjetos.ArredondaObjetos(PBEliminar)

        'Cores Objetos
        ClsCores.CorFundo_Vermelho(BtnCancelar)
        ClsCores.CorFundo_Branco(BtnSim)
        ClsCores.CorTextos_CinzaEscuro(lblMsg)
        ClsCores.CorTextos_Preto(lblSuperior)
        ClsCores.CorTextos_CinzaEscuro(BtnSim)

        'Caixas de Texto com Textos Centro // Superior
        lblSuperior.Text = ClsIdioma.Traducoes("Eliminar todas as Lojas") & "?"
        lblMsg.Text = ClsIdioma.Traducoes("Pretende realmente eliminar todas as Lojas") & "?"

        'Traduções Botões
        BtnCancelar.Text = "      " & ClsIdioma.Traducoes("Cancelar").ToUpper
        ' The leading spaces keep the text clear of the icon drawn at the button's left edge.
        BtnSim.Text = "      " & ClsIdioma.Traducoes("Eliminar").ToUpper

        'Centrar Form
        Me.CenterToScreen()
        ' CenterToParent runs last, so its placement is the one kept.
        Me.CenterToParent()

    End Sub


    Private Sub PBClose_Click(sender As Object, e As EventArgs) Handles PBClose.Click
        Me.Close()
    End Sub

    Private Sub BtnCancelar_Click(sender As Object, e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' All deletes share one connection and one transaction. If one throws, the transaction is
    ''' rolled back and no table is cleared.
    ''' </summary>
    Private Sub BtnSim_Click(sender As Object, e As EventArgs) Handles BtnSim.Click

        'Eliminar todas as Lojas

        'Eliminar Tabela IP
        Dim Ligacao_Eliminar1 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
        Dim Comando1 As New SqlCommand("DELETE FROM IP WHERE CODEMPRESA = @CODEMPRESA", Ligacao_Eliminar1)
        Comando1.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
        ' Tab names both the table the grid reloads from and the DataSet table, so changing it
        ' moves both.
        Dim Tab As String = "IP"
        Try
            Ligacao_Eliminar1.Open()
            Dim Transacao As SqlTransaction = Ligacao_Eliminar1.BeginTransaction()
            Try
                Comando1.Transaction = Transacao
                Comando1.ExecuteNonQuery()

                'Eliminar Tabela CaixaIP
                ' Like the IP delete, each delete below is limited to the current company.
                Dim Comando2 As New SqlCommand("DELETE FROM CAIXAIP WHERE CODEMPRESA = @CODEMPRESA", Ligacao_Eliminar1, Transacao)
                Comando2.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                Comando2.ExecuteNonQuery()

                'Eliminar Tabela Servidores
                Dim Comando3 As New SqlCommand("DELETE FROM SERVIDORES WHERE CODEMPRESA = @CODEMPRESA", Ligacao_Eliminar1, Transacao)
                Comando3.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                Comando3.ExecuteNonQuery()

                'Eliminar Tabela BM5CaixaIP
                Dim Comando4 As New SqlCommand("DELETE FROM BM5CAIXAIP WHERE CODEMPRESA = @CODEMPRESA", Ligacao_Eliminar1, Transacao)
                Comando4.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                Comando4.ExecuteNonQuery()

                Transacao.Commit()
            Catch
                Transacao.Rollback()
                Throw
            End Try
        Finally
            Ligacao_Eliminar1.Close()
            Ligacao_Eliminar1.Dispose()
        End Try

        'Bind DataGrid
        Dim Comando As SqlCommand
        Dim Adaptador As SqlDataAdapter
        Dim Construtor As SqlCommandBuilder
        Dim DsLojas As DataSet
        Dim DtLojas As DataTable
        Dim Contador As Integer
        Dim StrLigacao As String = ClsLigacaoSql.StrQueryLig
        ' Only Tab is concatenated, and it is a fixed name set above. The company goes in as a
        ' parameter.
        Dim StrSql As String = "SELECT POSTO, NOMEPOSTO, LOCALIZACAO FROM " & Tab & " WITH (NOLOCK) WHERE CODEMPRESA = @CODEMPRESA"
        Dim Ligacao As New SqlConnection(StrLigacao)
        Try
            Ligacao.Open()
            Comando = New SqlCommand(StrSql, Ligacao)
            Comando.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
            Adaptador = New SqlDataAdapter(Comando)
            Construtor = New SqlCommandBuilder(Adaptador)
            DsLojas = New DataSet()
            Adaptador.Fill(DsLojas, Tab)
            DtLojas = DsLojas.Tables(Tab)
        Finally
            Ligacao.Close()
            Ligacao.Dispose()
        End Try

        ' FrmLojasV2 here is the form's default instance.
        FrmLojasV2.DGVLojas.DataSource = DsLojas.Tables(Tab)

        'readonly
        FrmLojasV2.DGVLojas.ReadOnly = True

        'MODO SELECIONAR FULL ROW
        FrmLojasV2.DGVLojas.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        'AQUI REMOVE AS BORDAS PEQUENAS DE SELEÇÃO
        FrmLojasV2.DGVLojas.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
        FrmLojasV2.DGVLojas.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        FrmLojasV2.DGVLojas.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

        'Contar Linhas da Tabela
        Contador = FrmLojasV2.DGVLojas.Rows.Count

        ' The Integer count becomes text by implicit conversion.
        FrmLojasV2.LblContador.Text = Contador

        'FECHAR FORM
        Me.Close()

        ' This still runs after Close. Names are collected first because removing controls while
        ' enumerating the same collection would break the loop. With an empty panel idx stays 0
        ' and nothing is removed.
        Dim Teste As String() = {""}
        Dim idx As Integer = 0
        For Each Controlo In FrmPrincipalV2.PnlGlobal.Controls
            ReDim Preserve Teste(idx)
            Teste(idx) = Controlo.name
            idx += 1
        Next

        If idx > 0 Then
            For i = LBound(Teste) To UBound(Teste)
                If FrmPrincipalV2.PnlGlobal.Controls.Find(Teste(i), True).Length > 0 Then
                    FrmPrincipalV2.PnlGlobal.Controls.RemoveByKey(Teste(i))
                End If
            Next
        End If


        If FormIsOpen(Application.OpenForms, GetType(FrmLojasV2)) = True Then

            ' TopLevel must be False before a form can be added to a control collection, otherwise
            ' Add throws.
            Dim form As New FrmLojasV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            form.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form)
            form.Show()

        Else

            Dim form As New FrmLojasV2 With {
                .TopLevel = False,
                .AutoSize = True
            }
            form.Dock = DockStyle.Fill
            FrmPrincipalV2.PnlGlobal.Controls.Add(form)
            form.Show()

        End If

    End Sub


End Class
