Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Partial Public Class FrmServidores
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public Count As Integer = 0
    Public Countf As Integer = 0

    'variável publica que pode ser carregada onde qusietrmos em qualquer formulário
    Public TipoBal As String = ""
    Public TipoPOS As String = ""
    Private Servidor As String = ""
    Private ServidorDesc As String = ""
    Private ServidorID As String = ""
    Private Codigo As String = ""
    Private Controlo As Boolean = False
    Private CControl As Boolean = False
    Public STipoServER As String = ""
    Public STipoServER2 As String = ""

    'Variaveis auxiliares para a alteração de servidores
    Private Alterar As Boolean = False
    ''' <summary>
    ''' The before and after values are kept side by side while Alterar marks a change in progress.
    ''' </summary>
    Private NomeAnte As String = ""
    Private NomeDepois As String = ""
    Private IpAnte As String = ""
    Private IpDepois As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form release its handle and controls even when disposing the
        ' component list throws.
        Try
            ' Managed components are only disposed on an explicit Dispose call, not from the
            ' finalizer, and components stays Nothing when the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
