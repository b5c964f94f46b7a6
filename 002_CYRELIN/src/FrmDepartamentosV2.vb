<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDepartamentosV2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Like any String field, this starts as Nothing. Because it is Public, any code holding a
    ''' reference to the form can replace it.
    ''' </summary>
    Public Idioma As String
    ''' <summary>
    ''' One As clause covers every name before it, so all five counters are Integer and start at
    ''' zero. Under default project settings, going past 2,147,483,647 raises an OverflowException
    ''' rather than wrapping.
    ''' </summary>
    Public Count, Countf, contadorA, contadorB, contadorF As Integer
    ''' <summary>
    ''' This starts as False until something sets it. As a Public field, it can be changed from
    ''' outside the form.
    ''' </summary>
    Public ControloInterno As Boolean
    ''' <summary>
    ''' This starts as False. Because it is Private, only this class can change it, unlike the
    ''' Public flag above.
    ''' </summary>
    Private BCancelar As Boolean
    ''' <summary>
    ''' This field holds Nothing until it is first assigned. Calling a String method on it before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Private VSelecao As String

End Class
