Imports System.Data.SqlClient
Partial Public Class FrmEnviarArtigos
    Inherits System.Windows.Forms.Form

#Region "CLICK FAMILIAS no DGV"

    'Dar ENTER no CÓDIGO RECUPERA o seu NOME
    Private Sub DGVFamilias_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGVFamilias.CellEnter


        ' Only the two text copies are guarded. Any error shows as an information box instead of
        ' reaching the grid's event loop.
        Try

            ' With no rows there is no current family, so both boxes are cleared rather than
            ' keeping the last family's code and name.
            If DGVFamilias.RowCount > 0 Then

                ' The cell names must match the CodFamilia and NomeFamilia columns. If either
                ' column is renamed, the lookup fails and lands in the Catch below.
                TxtControloF.Text = DGVFamilias.CurrentRow.Cells("CodFamilia").Value
                TxtControloFNome.Text = DGVFamilias.CurrentRow.Cells("NomeFamilia").Value

            Else
                TxtControloF.Text = ""
                TxtControloFNome.Text = ""

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Setting Checked raises CheckedChanged only when the value actually changes. The explicit
    ''' call makes the refresh run even when the box already held that value.
    ''' </summary>
    Private Sub PBChkDetGrey_Click(sender As Object, e As EventArgs) Handles PBChkDetGrey.Click
        ChKDetalhes.Checked = False
        ChKDetalhes_CheckedChanged(ChKDetalhes, Nothing)
    End Sub

    Private Sub PBChkVer_Click(sender As Object, e As EventArgs) Handles PBChkDetVer.Click
        ChKDetalhes.Checked = True
        ChKDetalhes_CheckedChanged(ChKDetalhes, Nothing)
    End Sub

    ''' <summary>
    ''' Same pattern as the details images, applied to the prices option.
    ''' </summary>
    Private Sub PBChkPrGrey_Click(sender As Object, e As EventArgs) Handles PBChkPrGrey.Click
        ChkPrecos.Checked = False
        ChkPrecos_CheckedChanged(ChkPrecos, Nothing)
    End Sub

    Private Sub PBChkPrVer_Click(sender As Object, e As EventArgs) Handles PBChkPrVer.Click
        ChkPrecos.Checked = True
        ChkPrecos_CheckedChanged(ChkPrecos, Nothing)
    End Sub

    ''' <summary>
    ''' Writes SELECTEDDET for the current company's items, then rebinds DGVArtigos and rebuilds the
    ''' counter. The scope is either all families or only the family in TxtControloF.
    ''' </summary>
    Private Sub ChKDetalhes_CheckedChanged(sender As Object, e As EventArgs) Handles ChKDetalhes.CheckedChanged

        ' Checked writes SELECTEDDET = 0 and unchecked writes 1. The rest of each branch is the
        ' same.
        If ChKDetalhes.Checked = True Then
            ' Only one image is shown at a time. The visible image is the one the user clicks next
            ' to flip the state.
            PBChkDetGrey.Visible = True
            PBChkDetVer.Visible = False

            Dim Strq As New SqlConnection(ClsLigacaoSql.StrQueryLig)

            'Corre as Familias
            '**((((Familia "Todas")))**
            If PBChkVerF.Visible = True Then

                ' PBChkVerF being visible means all families are in view, so the update covers
                ' every item of the company.
                Dim Sqlun As SqlCommand
                Sqlun = New SqlCommand("UPDATE ARTIGOS SET SELECTEDDET = 0 WHERE CODEMPRESA = @CODEMPRESA", Strq)
                Sqlun.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                ' This connection serves only the update and is disposed before the reload opens
                ' its own.
                Try
                    Strq.Open()
                    Sqlun.ExecuteNonQuery()
                Finally
                    Strq.Close()
                    Strq.Dispose()
                End Try

                Dim sqlcommand4 As SqlCommand
                Dim SQLADP4 As SqlDataAdapter
                Dim sqlcommandbuilder4 As SqlCommandBuilder
                Dim dsart4 As DataSet
                Dim dtart4 As DataTable
                Dim NometABELA4 As String = "ARTIGOS"

                Dim conexart4 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' The update has already run to completion on its own connection, so this read
                ' sees the new SELECTEDDET values. NOLOCK can still show rows that other sessions
                ' have not committed.
                Dim comandoart4 As String = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR" & _
               " FROM " + NometABELA4 + " WITH (NOLOCK) " & _
                " WHERE CODEMPRESA = @CODEMPRESA"
                conexart4.Open()

                sqlcommand4 = New SqlCommand(comandoart4, conexart4)
                sqlcommand4.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                SQLADP4 = New SqlDataAdapter(sqlcommand4)
                sqlcommandbuilder4 = New SqlCommandBuilder(SQLADP4)
                dsart4 = New DataSet()
                SQLADP4.Fill(dsart4, NometABELA4)
                dtart4 = dsart4.Tables(NometABELA4)

                conexart4.Close()
                conexart4.Dispose()
                ' Rebinding replaces every grid row. Row heights and borders are lost, so they are
                ' set again after each bind.
                DGVArtigos.DataSource = dsart4.Tables(NometABELA4)

                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None


                ' Row heights apply per row and must follow the bind. For example, 40 items give
                ' rows 0 to 39, each set to 30 pixels.
                For j As Integer = 0 To (DGVArtigos.Rows.Count - 1) Step 1

                    Dim DGW7 As DataGridViewRow = DGVArtigos.Rows(j)
                    DGW7.Height = 30

                Next j

                DGVArtigos.Focus()

                '**Se não tem artigos editados??**
                If ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)

                Else
                    ' A silver LblEditados puts the overall total first, for example "Total de 120
                    ' Artigos | 5 Editados/Seleccionados". Otherwise the edited count leads, as in
                    ' "5 Editados/Seleccionados de 120 Artigos". The words come from
                    ' ClsIdioma.Traducoes.
                    If LblEditados.ForeColor = System.Drawing.Color.Silver Then

                        LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                    Else
                        LblContadorArt.Text = ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos")

                    End If

                End If

                ' Artigos da Família
            ElseIf PBChkVerF.Visible = False Then
                ' An empty family code is replaced by "0" so @FAMILIA always gets a value. The
                ' replacement is written back to the box, so later runs reuse it.
                If TxtControloF.Text.Trim = "" Then
                    TxtControloF.Text = "0"
                End If

                Dim Sqlun As SqlCommand
                ' In single-family mode both the update and the reload are restricted to the same
                ' company and family. The grid then shows exactly the rows just changed.
                Sqlun = New SqlCommand("UPDATE ARTIGOS SET SELECTEDDET = 0 WHERE CODEMPRESA = @CODEMPRESA AND FAMILIA = @FAMILIA", Strq)
                Sqlun.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                ' The family code is passed as the box's text, so FAMILIA is compared against a
                ' string value.
                Sqlun.Parameters.AddWithValue("@FAMILIA", TxtControloF.Text)
                Strq.Open()
                Sqlun.ExecuteNonQuery()
                Strq.Close()
                Strq.Dispose()


                Dim sqlcommand3 As SqlCommand
                Dim SQLADP3 As SqlDataAdapter
                Dim sqlcommandbuilder3 As SqlCommandBuilder
                Dim dsart3 As DataSet
                Dim dtart3 As DataTable
                Dim NometABELA3 As String = "ARTIGOS"

                Dim conexart3 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim comandoart3 As String = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR" & _
               " FROM " + NometABELA3 + " WITH (NOLOCK) " & _
                " WHERE CODEMPRESA = @CODEMPRESA AND FAMILIA = @FAMILIA"
                conexart3.Open()

                sqlcommand3 = New SqlCommand(comandoart3, conexart3)
                sqlcommand3.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                ' This must be the same value used in the update above. Otherwise the grid shows a
                ' family other than the one just changed.
                sqlcommand3.Parameters.AddWithValue("@FAMILIA", TxtControloF.Text)
                SQLADP3 = New SqlDataAdapter(sqlcommand3)
                sqlcommandbuilder3 = New SqlCommandBuilder(SQLADP3)
                dsart3 = New DataSet()
                SQLADP3.Fill(dsart3, NometABELA3)
                dtart3 = dsart3.Tables(NometABELA3)

                conexart3.Close()
                conexart3.Dispose()
                DGVArtigos.DataSource = dsart3.Tables(NometABELA3)

                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                For j As Integer = 0 To (DGVArtigos.Rows.Count - 1) Step 1

                    Dim DGW7 As DataGridViewRow = DGVArtigos.Rows(j)
                    DGW7.Height = 30

                Next j

                DGVArtigos.Focus()


                '**Se não tem artigos editados??**
                If ToTalArtEdit() = 0 Then
                    ' Same counter rule as in the all-families branch.
                    LblTodos_Click(LblTodos, Nothing)

                Else
                    If LblEditados.ForeColor = System.Drawing.Color.Silver Then

                        LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                    Else
                        LblContadorArt.Text = ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos")

                    End If

                End If

            End If

        Else
            ' Unchecked reverses the images and writes SELECTEDDET = 1 over the same scope that
            ' checked sets to 0.
            PBChkDetGrey.Visible = False
            PBChkDetVer.Visible = True

            '**((((Familia "Todas" ))**
            If PBChkVerF.Visible = True Then

                ' This branch opens its own connection, since the one declared for the checked
                ' case is out of scope here.
                Dim str5 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim sqlun2 As SqlCommand
                ' Every item of the company is set, whatever its current value, so switching the
                ' option repeatedly always lands on a known state.
                sqlun2 = New SqlCommand("UPDATE ARTIGOS SET SELECTEDDET = 1 WHERE CODEMPRESA = @CODEMPRESA", str5)
                sqlun2.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                str5.Open()
                sqlun2.ExecuteNonQuery()
                str5.Close()
                str5.Dispose()


                Dim sqlcommand5 As SqlCommand
                Dim SQLADP5 As SqlDataAdapter
                Dim sqlcommandbuilder5 As SqlCommandBuilder
                Dim dsart5 As DataSet
                Dim dtart5 As DataTable
                Dim NometABELA5 As String = "ARTIGOS"

                Dim conexart5 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim comandoart5 As String = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR" & _
               " FROM " + NometABELA5 + " WITH (NOLOCK) " & _
                " WHERE CODEMPRESA = @CODEMPRESA"
                conexart5.Open()

                sqlcommand5 = New SqlCommand(comandoart5, conexart5)
                sqlcommand5.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                SQLADP5 = New SqlDataAdapter(sqlcommand5)
                sqlcommandbuilder5 = New SqlCommandBuilder(SQLADP5)
                dsart5 = New DataSet()
                SQLADP5.Fill(dsart5, NometABELA5)
                dtart5 = dsart5.Tables(NometABELA5)


                conexart5.Close()
                conexart5.Dispose()
                ' This binds as in the checked branch, so the grid layout steps below are repeated
                ' for the same reason.
                DGVArtigos.DataSource = dsart5.Tables(NometABELA5)
                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None

                For j As Integer = 0 To (DGVArtigos.Rows.Count - 1) Step 1

                    Dim DGW7 As DataGridViewRow = DGVArtigos.Rows(j)
                    DGW7.Height = 30

                Next j

                DGVArtigos.Focus()

                '**Se não tem artigos editados??**
                If ToTalArtEdit() = 0 Then
                    LblTodos_Click(LblTodos, Nothing)


                Else
                    If LblEditados.ForeColor = System.Drawing.Color.Silver Then

                        LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                    Else
                        LblContadorArt.Text = ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos")

                    End If


                End If

                ' Artigos da Família
            ElseIf PBChkVerF.Visible = False Then
                ' This is a fresh connection for single-family mode, used only for this update and
                ' disposed before the reload.
                Dim Strq As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                ' Empty becomes "0", as in the checked branch, so both states filter on the same
                ' family value.
                If TxtControloF.Text.Trim = "" Then
                    TxtControloF.Text = "0"
                End If
                Dim Sqlun As SqlCommand
                ' This is restricted to the chosen family. Items of other families keep whatever
                ' SELECTEDDET they had.
                Sqlun = New SqlCommand("UPDATE ARTIGOS SET SELECTEDDET = 1 WHERE CODEMPRESA = @CODEMPRESA AND FAMILIA = @FAMILIA", Strq)
                Sqlun.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                Sqlun.Parameters.AddWithValue("@FAMILIA", TxtControloF.Text)
                Strq.Open()
                Sqlun.ExecuteNonQuery()
                Strq.Close()
                Strq.Dispose()


                Dim sqlcommand6 As SqlCommand
                Dim SQLADP6 As SqlDataAdapter
                Dim sqlcommandbuilder6 As SqlCommandBuilder
                Dim dsart6 As DataSet
                Dim dtart6 As DataTable
                Dim NometABELA6 As String = "ARTIGOS"

                Dim conexart6 As New SqlConnection(ClsLigacaoSql.StrQueryLig)
                Dim comandoart6 As String = "SELECT CODIGO, DESIGNACAO, ENVIAR, SELECTEDDET, FLG_PRECO, SELECTEDPR" & _
               " FROM " + NometABELA6 + " WITH (NOLOCK) " & _
                " WHERE CODEMPRESA = @CODEMPRESA AND FAMILIA = @FAMILIA"
                conexart6.Open()

                sqlcommand6 = New SqlCommand(comandoart6, conexart6)
                sqlcommand6.Parameters.AddWithValue("@CODEMPRESA", NEmpresa())
                ' This must match the update's @FAMILIA so the reload shows the rows just set to
                ' 1.
                sqlcommand6.Parameters.AddWithValue("@FAMILIA", TxtControloF.Text)
                SQLADP6 = New SqlDataAdapter(sqlcommand6)
                sqlcommandbuilder6 = New SqlCommandBuilder(SQLADP6)
                dsart6 = New DataSet()
                SQLADP6.Fill(dsart6, NometABELA6)
                dtart6 = dsart6.Tables(NometABELA6)

                conexart6.Close()
                conexart6.Dispose()
                DGVArtigos.DataSource = dsart6.Tables(NometABELA6)

                DGVArtigos.ReadOnly = True
                DGVArtigos.SelectionMode = DataGridViewSelectionMode.FullRowSelect

                DGVArtigos.AdvancedCellBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
                DGVArtigos.AdvancedCellBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None


                For j As Integer = 0 To (DGVArtigos.Rows.Count - 1) Step 1

                    Dim DGW7 As DataGridViewRow = DGVArtigos.Rows(j)
                    DGW7.Height = 30

                Next j

                DGVArtigos.Focus()


                '**Se não tem artigos editados??**
                If ToTalArtEdit() = 0 Then
                    ' With nothing edited, LblTodos_Click rebuilds the counter, exactly as in the
                    ' other three paths.
                    LblTodos_Click(LblTodos, Nothing)

                Else
                    If LblEditados.ForeColor = System.Drawing.Color.Silver Then

                        LblContadorArt.Text = ClsIdioma.Traducoes("Total") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos") & " | " & ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados")
                    Else
                        LblContadorArt.Text = ToTalArtEdit() & " " & ClsIdioma.Traducoes("Editados") & "/" & ClsIdioma.Traducoes("Seleccionados") & " " & ClsIdioma.Traducoes("de") & " " & TGlobalArtigos() & " " & ClsIdioma.Traducoes("Artigos")

                    End If

                End If
            End If
        End If

    End Sub


#End Region

End Class
