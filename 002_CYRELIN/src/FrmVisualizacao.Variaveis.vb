Partial Public Class FrmVisualizacao
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public TipoBal As String = ""
    Public TipoPOS As String = ""
    Public STipoServER As String = ""
    Public ControloGrid As String = ""
    Dim value As String = ""
    Dim T1 As String = ""
    Dim NFazDelete As Boolean = False
    Dim TT As String = "1"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if releasing the components throws.
        Try
            ' Components are released only on explicit disposal, never from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
