<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmArtigosV2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Disable Warning IDE1006 ' Estilos de Nomenclatura
    ''' <summary>
    ''' Public fields can be read and written by any code holding a reference to this form, so their
    ''' values can change from outside the form. Idioma starts as Nothing until assigned, and Count
    ''' and Countf start at 0.
    ''' </summary>
    Public Idioma As String
    Public Count As Integer
    Public Countf As Integer
    ''' <summary>
    ''' Fields declared with Dim at class level are Private to this class. BCancelar starts as False
    ''' and the integers ccc and vvv start at 0.
    ''' </summary>
    Dim BCancelar As Boolean
    ''' <summary>
    ''' VSelecao, VSelecao2, ValorFam and ValorFam2 start as Nothing, not as an empty string. The VB
    ''' "=" operator treats Nothing as equal to "", but calling a member such as .Length or .Trim on
    ''' them before they are assigned throws NullReferenceException.
    ''' </summary>
    Dim VSelecao As String
    Dim VSelecao2 As String
    Dim ValorFam As String
    Dim ValorFam2 As String
    Dim ccc As Integer
    Dim vvv As Integer
#Enable Warning IDE1006 ' Estilos de Nomenclatura

End Class
