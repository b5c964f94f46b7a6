<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNutrientes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents on the control fields below lets Handles clauses bind to their events. If one of
    ''' those fields is reassigned to a new control, the handlers move to the new control and stop
    ''' firing for the old one.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TxtDescricao2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV1_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV1_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV10_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV10_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV9_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV9_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV8_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV8_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV7_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV7_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV6_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV6_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV5_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV5_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV4_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV4_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV3_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV3_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV2_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV2_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV20_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV20_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV19_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV19_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV18_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV18_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV17_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV17_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV16_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV16_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV15_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV15_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV14_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV14_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV13_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV13_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV12_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV12_1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV11_2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtV11_1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DesselecionarTodosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DGVNutrientes As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Public and writable by any caller. It starts as Nothing, not an empty string, until it is
    ''' assigned.
    ''' </summary>
    Public I As String
    ' The database the connection strings name: the program's database.
    Public BaseDados As String = MdlGeral.BaseDados
    ''' <summary>
    ''' Shared, so every open instance of this form reads and writes the same MouseX and MouseY. A
    ''' second instance overwrites the first one's values. Instance-specific data must not be kept
    ''' here.
    ''' </summary>
    Public Shared MouseX As Integer
    ''' <summary>
    ''' Kept alongside MouseX as a pair. Both are Shared and start at zero until something assigns
    ''' them.
    ''' </summary>
    Public Shared MouseY As Integer
End Class
