Partial Public Class FrmPrincipal
    Inherits System.Windows.Forms.Form

    Private Sub BtnNutrientes_Click(sender As Object, e As EventArgs) Handles BtnNutrientes.Click
        MdlGeral.CEmpresas()
        ' An empty setting gets the default 1 and is saved, so later clicks skip this step.
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = 1
            My.Settings.Save()

        End If
        ' The array starts with one empty slot; with no child controls, count stays 0 and the
        ' removal loop is skipped, so the empty name is never looked up.
        Dim list As String() = New String() {""}
        Dim count As Integer = 0

        Dim ctl As Object
        ' Names are collected first because removing controls while looping over
        ' PnlGlobal.Controls would change the collection mid-enumeration.
        For Each ctl In PnlGlobal.Controls
            ReDim Preserve list(count)
            list(count) = ctl.name
            count += 1
        Next

        If count > 0 Then
            Dim i As Integer
            For i = LBound(list) To UBound(list)
                If PnlGlobal.Controls.Find(list(i), True).Length > 0 Then
                    ' The list holds one entry per control, so several controls sharing a name
                    ' each get their own RemoveByKey call.
                    RemoverControlo(list(i))
                End If
            Next
        End If
        If FormIsOpen(Application.OpenForms, GetType(FrmNutrientes)) Then
            ' Form is open.
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim FrmFilho As New FrmNutrientes()

            ' A form must stop being top-level before it can be added to a panel's Controls, or
            ' Add throws.
            FrmFilho.TopLevel = False
            FrmFilho.AutoSize = True
            FrmFilho.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmFilho)
            ' An embedded form stays hidden until Show is called.
            FrmFilho.Show()
        Else
            PnlGlobal.Controls.Remove(PnlArtigos)
            PnlGlobal.Controls.Remove(PnlOutros)
            PnlGlobal.Controls.Remove(PnlFamilias)
            PnlGlobal.Controls.Remove(PnlStocks)
            Dim FrmFilho As New FrmNutrientes()

            FrmFilho.TopLevel = False
            FrmFilho.AutoSize = True
            FrmFilho.Dock = DockStyle.Fill
            PnlGlobal.Controls.Add(FrmFilho)

            FrmFilho.Show()
        End If
    End Sub
    Private Sub BtnFamiliasOp_Click(sender As Object, e As EventArgs) Handles BtnFamiliasOp.Click
        MdlGeral.CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = 1
            My.Settings.Save()

        End If
        Dim list As String() = New String() {""}
        Dim count As Integer = 0

        Dim ctl As Object
        ' Same clearing as the nutrients button; this button leaves the area empty.
        For Each ctl In PnlGlobal.Controls
            ReDim Preserve list(count)
            list(count) = ctl.name
            count += 1
        Next

        If count > 0 Then
            Dim i As Integer
            For i = LBound(list) To UBound(list)
                If PnlGlobal.Controls.Find(list(i), True).Length > 0 Then
                    RemoverControlo(list(i))
                End If
            Next
        End If
    End Sub
    Private Sub BtnUnidades_Click(sender As Object, e As EventArgs) Handles BtnUnidades.Click
        MdlGeral.CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = 1
            My.Settings.Save()

        End If
        Dim list As String() = New String() {""}
        Dim count As Integer = 0

        Dim ctl As Object
        For Each ctl In PnlGlobal.Controls
            ReDim Preserve list(count)
            list(count) = ctl.name
            count += 1
        Next

        If count > 0 Then
            Dim i As Integer
            For i = LBound(list) To UBound(list)
                If PnlGlobal.Controls.Find(list(i), True).Length > 0 Then
                    RemoverControlo(list(i))
                End If
            Next
        End If
    End Sub
    Private Sub BtnVendedores_Click(sender As Object, e As EventArgs) Handles BtnVendedores.Click
        MdlGeral.CEmpresas()
        If My.Settings.ApagarCopias = "" Then
            My.Settings.ApagarCopias = 1
            My.Settings.Save()

        End If
        Dim list As String() = New String() {""}
        Dim count As Integer = 0

        Dim ctl As Object
        For Each ctl In PnlGlobal.Controls
            ReDim Preserve list(count)
            list(count) = ctl.name
            count += 1
        Next

        If count > 0 Then
            Dim i As Integer
            For i = LBound(list) To UBound(list)
                If PnlGlobal.Controls.Find(list(i), True).Length > 0 Then
                    RemoverControlo(list(i))
                End If
            Next
        End If
    End Sub

    Private Sub RemoverControlo(nome As String)
        Dim c As Control = PnlGlobal.Controls(nome)
        PnlGlobal.Controls.RemoveByKey(nome)
        ' Embedded child forms are not reused, so they are released once taken off the panel.
        If TypeOf c Is Form Then
            c.Dispose()
        End If
    End Sub

End Class
