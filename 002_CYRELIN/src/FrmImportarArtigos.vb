<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmImportarArtigos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is a public field with no initial value, so it holds Nothing until a caller assigns it,
    ''' and any caller can change it later.
    ''' </summary>
    Public Idioma As String
    ''' <summary>
    ''' These are value types. Before any assignment TargetDT is DateTime.MinValue and CountDownFrom
    ''' is TimeSpan.Zero, so both must be set before a remaining time is worked out from them. For
    ''' example, TargetDT minus the current time would otherwise be a negative span of about two
    ''' thousand years.
    ''' </summary>
    Dim TargetDT As DateTime

    ''' <summary>
    ''' This is public and Nothing until assigned, like Idioma.
    ''' </summary>
    Public ExtensionFileImport As String
End Class
