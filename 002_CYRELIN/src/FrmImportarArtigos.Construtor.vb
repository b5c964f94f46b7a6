Imports System.Data.OleDb
Imports System.Drawing.Imaging

Partial Public Class FrmImportarArtigos
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer

    ''' <summary>
    ''' Shared: all instances and other forms see one value.
    ''' </summary>
    Public Shared Controlo As String = ""
    Dim ListaCombos As New List(Of System.Windows.Forms.ComboBox)
    Dim M As String = ""
    ''' <summary>
    ''' "1" is converted to Double at runtime, giving a one-minute countdown.
    ''' </summary>
    Private CountDownFrom As TimeSpan = TimeSpan.FromMinutes("1")
    Public Shared EnvioImport As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees base disposal even if components.Dispose throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
