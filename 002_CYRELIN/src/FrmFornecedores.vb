<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmFornecedores
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Anonimo As DataGridViewTextBoxColumn
    Friend WithEvents d_ini As DataGridViewTextBoxColumn
    Friend WithEvents CodPais As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A single ToolTip component serves every control on the form. Its text is set for each
    ''' control rather than through a separate ToolTip per control.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip

    '////Declaração de variaveis
    Public Idioma As String
    ''' <summary>
    ''' Public fields with no checks. Idioma starts as Nothing until Load assigns it; BaseDados, the
    ''' database the connection strings name, starts as the program's database (MdlGeral.BaseDados).
    ''' </summary>
    Public BaseDados As String = MdlGeral.BaseDados

    ''' <summary>
    ''' Shared, so every open FrmFornecedores window reads and writes the same pair of coordinates.
    ''' Both start at 0, and a second window overwrites the values the first one stored.
    ''' </summary>
    Public Shared MouseX As Integer
    Public Shared MouseY As Integer

End Class
