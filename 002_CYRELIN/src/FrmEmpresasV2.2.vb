Partial Public Class FrmEmpresasV2
    Inherits System.Windows.Forms.Form

#Region "Variables"
    Public Count As Integer = 0
    Private ReadOnly CountArt As Integer = 0
    Private ReadOnly CountFam As Integer = 0
    ''' <summary>
    ''' Read once at construction, so later setting changes do not reach an already open form.
    ''' </summary>
    Private ReadOnly CInterno As Boolean = My.Settings.Cinterno
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form still disposes even if component cleanup throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
