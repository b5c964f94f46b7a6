Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.IO.Compression
Imports System.Reflection.Emit
Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports CYRELIN.ClassCBarras
Imports CYRELIN.ClassClientes
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmPrincipalV2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents PBIsencoes As System.Windows.Forms.PictureBox
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents PBCBarras As System.Windows.Forms.PictureBox
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents PBIngredientes As System.Windows.Forms.PictureBox
    Friend WithEvents PBUtilizadores As System.Windows.Forms.PictureBox
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents LblInformacao As System.Windows.Forms.Label
    ''' <summary>
    ''' This timer shares the UI thread with TimerRelogio, so their Tick handlers never run at the
    ''' same time and need no locking between them. Each timer's Interval and Enabled are set on its
    ''' own.
    ''' </summary>
    Friend WithEvents TimerInfoRolante As System.Windows.Forms.Timer

    'Variáveis de estado iniciais dos modulos
    Public ControloImportar As Boolean
    '--------------------------------------------------------

    Friend Shared MyInstance As FrmPrincipalV2

    ''' <summary>
    ''' The openers put each screen in PnlGlobal with Dock = Fill and AutoSize = True. Windows keeps a
    ''' docked form to the docked bounds; Mono grows an AutoSize form to its preferred size, so its
    ''' right-anchored controls fell outside the window. A form put here is kept to PnlGlobal once it is
    ''' shown: shrunk before, Mono would leave its hidden right-anchored controls (GRAVAR until NOVO) where
    ''' the designer put them.
    ''' </summary>
    Private Sub PnlGlobal_ControlAdded(sender As Object, e As ControlEventArgs) Handles PnlGlobal.ControlAdded
        If TypeOf e.Control Is Form Then AddHandler CType(e.Control, Form).Shown, Sub(f, a) CType(f, Form).AutoSize = False
    End Sub

End Class
