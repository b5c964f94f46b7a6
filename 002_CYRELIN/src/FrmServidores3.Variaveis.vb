Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.ComponentModel
Imports System.Security.Cryptography
Partial Public Class FrmServidores3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public TipoBal As String = ""
    Public TipoPOS As String = ""
    Dim Codigo As String = ""
    Dim Alterar As Boolean = False
    Public STipoServER As String = ""
    Public STipoServER2 As String = ""
    Dim Controlo As Boolean = False
    Dim CControl As Boolean = False
    Private NomeAnte As String = ""
    Private NomeDepois As String = ""

    Private IpAnte As String = ""

    Private IpDepois As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components may be Nothing if the designer added none, and are skipped when disposing
            ' is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is always disposed, even when disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
