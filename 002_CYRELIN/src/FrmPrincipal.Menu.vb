Partial Public Class FrmPrincipal
    Inherits System.Windows.Forms.Form

#Region "STOCKS"
    ''' <summary>
    ''' Panel12 is the marker bar for the stocks submenu. It takes the hovered button's height and
    ''' top so it lines up beside that button.
    ''' </summary>
    Private Sub BtnStocksInOut_MouseHover(sender As Object, e As EventArgs) Handles BtnStocksInOut.MouseHover
        Panel12.Height = BtnStocksInOut.Height
        Panel12.Top = BtnStocksInOut.Top
    End Sub
    Private Sub BtnStocksInventario_MouseHover(sender As Object, e As EventArgs) Handles BtnStocksInventario.MouseHover
        Panel12.Height = BtnStocksInventario.Height
        Panel12.Top = BtnStocksInventario.Top
    End Sub
    Private Sub BtnStocksHistorico_MouseHover(sender As Object, e As EventArgs) Handles BtnStocksHistorico.MouseHover
        Panel12.Height = BtnStocksHistorico.Height
        Panel12.Top = BtnStocksHistorico.Top
    End Sub
#End Region
    ''' <summary>
    ''' Hovering BtnTarefas collapses any open submenu. It hides the article sub-buttons and Panel2
    ''' and detaches the submenu panels from PnlGlobal.
    ''' </summary>
    Private Sub BtnTarefas_MouseHover(sender As Object, e As EventArgs) Handles BtnTarefas.MouseHover
        BtnPreco.Visible = False
        BtnPCMC.Visible = False
        BtnPCMV.Visible = False
        BtnTeclas.Visible = False
        BtnPrecoDetalhe.Visible = False
        BtnArtigosOp.Visible = False

        ' Same marker technique on the main bar: PnlBarraBotoes is moved to line up with the
        ' hovered button.
        Me.PnlBarraBotoes.Height = BtnTarefas.Height
        Me.PnlBarraBotoes.Top = BtnTarefas.Top

        Me.Panel2.Visible = False

        ' Removing a panel that is not in PnlGlobal changes nothing, so this is safe to repeat on
        ' every hover.
        PnlGlobal.Controls.Remove(PnlArtigos)
        PnlGlobal.Controls.Remove(PnlOutros)
        PnlGlobal.Controls.Remove(PnlFamilias)
        PnlGlobal.Controls.Remove(PnlStocks)
    End Sub

    ''' <summary>
    ''' Clears PnlGlobal without touching ApagarCopias, unlike the other menu handlers.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        CEmpresas()
        ' Starts with one empty slot that ReDim Preserve overwrites with the first name, so
        ' afterwards Hcon holds exactly index names. With PnlArtigos and one embedded form in the
        ' panel, Hcon ends with those two names, index is 2 and the removal loop runs from 0 to 1.
        Dim Hcon() As String = {""}
        Dim index = 0
        ' All names are gathered before anything is removed, so the For Each never walks
        ' PnlGlobal.Controls while that collection is changing.
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        ' With an empty panel, index stays 0 and Hcon still holds only the placeholder, so no
        ' lookup is made.
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                ' Find also searches nested children, but RemoveByKey only looks at direct
                ' children of PnlGlobal, so a name that matches only a nested control removes
                ' nothing. RemoveByKey drops only the first match per call. A duplicated name
                ' appears once per control in Hcon, so each copy is removed in turn.
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Clears the panel and sets the default but opens no screen, so PnlGlobal is left empty.
    ''' </summary>
    Private Sub BtnIVA_Click(sender As Object, e As EventArgs) Handles BtnIVA.Click
        CEmpresas()

        ' An empty value means the setting was never set. "1" is stored as the default and saved
        ' so it carries over to the next run. A value already present is left untouched.
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If

        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If

    End Sub

    Private Sub PBEmpresas_Click(sender As Object, e As EventArgs) Handles PBEmpresas.Click
        CEmpresas()
        ' The default is written before clearing, as in every handler that opens a screen.
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If
        ' Same two-pass clearing as PictureBox1_Click: collect names first, then remove by name.
        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If

    End Sub

    Private Sub PBConfiguracoes_Click(sender As Object, e As EventArgs) Handles PBConfiguracoes.Click
        CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If
        ' Same two-pass clearing: collect names first, then remove by name.
        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        ' VEmail stays True only until the removal loop below finishes.
        VEmail = True
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If
        ' Reset here so the flag is never left True after this handler.
        VEmail = False
    End Sub
    Private Sub BtnClientes_Click(sender As Object, e As EventArgs) Handles BtnClientes.Click
        CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If
        ' Same two-pass clearing: collect names first, then remove by name.
        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next

        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    Dim removido As Control = PnlGlobal.Controls(Hcon(index))
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                    If TypeOf removido Is Form Then removido.Dispose()
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmClientes)) = True Then
            ' The submenu panels are detached so the new form is the only child shown. Removing a
            ' panel that is already gone leaves the collection unchanged.
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmClientes
            ' A Form must stop being top-level before it can be added to another control's
            ' Controls. Adding it while TopLevel is True throws an ArgumentException.
            newform.TopLevel = False
            newform.AutoSize = True
            ' Fill makes the form cover the whole panel and follow it when it resizes.
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            ' An embedded form stays hidden until Show is called.
            newform.Show()
        Else
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmClientes
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        End If


    End Sub
    Private Sub BtnTarefas_Click_1(sender As Object, e As EventArgs) Handles BtnTarefas.Click

        CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If
        ' Same two-pass clearing: collect names first, then remove by name.
        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If

        ' This handler opens the payment methods screen.
        If FormIsOpen(Application.OpenForms, GetType(FrmModosPagamentoV2)) = True Then
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmModosPagamentoV2
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        Else
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmModosPagamentoV2
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        End If
    End Sub

    Private Sub BtnOperadores_Click(sender As Object, e As EventArgs) Handles BtnOperadores.Click

        CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If
        ' Same two-pass clearing: collect names first, then remove by name.
        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmOperadoresV2)) = True Then
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmOperadoresV2
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        Else
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmOperadoresV2
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        End If

    End Sub

    Private Sub BtnTiposDocumentos_Click(sender As Object, e As EventArgs) Handles BtnTiposDocumentos.Click

        CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If
        ' Same two-pass clearing: collect names first, then remove by name.
        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmTiposDocumentos)) = True Then
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmTiposDocumentos
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        Else
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmTiposDocumentos
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        End If
    End Sub


    Private Sub BtnArtigosOp_Click(sender As Object, e As EventArgs) Handles BtnArtigosOp.Click

        CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If
        ' Same two-pass clearing: collect names first, then remove by name.
        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If

        ' This handler opens FrmArtigos.
        If FormIsOpen(Application.OpenForms, GetType(FrmArtigos)) = True Then
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmArtigos
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        Else
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmArtigos
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        End If
    End Sub

    Private Sub BtnFornecedores_Click(sender As Object, e As EventArgs) Handles BtnFornecedores.Click

        CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If
        ' Same two-pass clearing: collect names first, then remove by name.
        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmFornecedores)) = True Then
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmFornecedores
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        Else
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmFornecedores
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        End If
    End Sub

    Private Sub BtnIngredientes_Click(sender As Object, e As EventArgs) Handles BtnIngredientes.Click

        CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = CStr(1)
            My.Settings.Save()
        End If
        ' Same two-pass clearing: collect names first, then remove by name.
        Dim Hcon() As String = {""}
        Dim index = 0
        For Each ctrl In PnlGlobal.Controls
            ReDim Preserve Hcon(0 To index)
            Hcon(index) = ctrl.name
            index += 1
        Next
        If index > 0 Then
            For index = LBound(Hcon) To UBound(Hcon)
                If PnlGlobal.Controls.Find(Hcon(index), True).Length > 0 Then
                    PnlGlobal.Controls.RemoveByKey(Hcon(index))
                End If
            Next
        End If

        If FormIsOpen(Application.OpenForms, GetType(FrmIngredientes)) = True Then
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmIngredientes
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        Else
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim newform As New FrmIngredientes
            newform.TopLevel = False
            newform.AutoSize = True
            newform.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(newform)
            newform.Show()
        End If
    End Sub


End Class
