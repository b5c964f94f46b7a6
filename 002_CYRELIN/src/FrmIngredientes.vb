Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Runtime.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmIngredientes
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Public instance fields, so each form carries its own Idioma and BaseDados. Idioma holds
    ''' Nothing until Load sets it; BaseDados, the database the connection strings name, starts as
    ''' the program's database (MdlGeral.BaseDados).
    ''' </summary>
    Public Idioma As String
    Public BaseDados As String = MdlGeral.BaseDados
    ''' <summary>
    ''' Shared, so every open FrmIngredientes reads and writes the same MouseX and MouseY. With two
    ''' of these forms open, one overwrites the other's values. Both start at 0 until assigned.
    ''' </summary>
    Public Shared MouseX As Integer
    Public Shared MouseY As Integer
End Class
