Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmPrincipal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblNomeEmpresa As Label
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents BtnOutros As Button
    Friend WithEvents PnlOutros As Panel
    Friend WithEvents BtnNutrientes As Button
    Friend WithEvents BtnIngredientes As Button
    Friend WithEvents Panel10 As Panel
    Friend WithEvents BtnPCMV As Button
    Friend WithEvents PnlFamilias As Panel
    Friend WithEvents BtnFamTeclas As Button
    Friend WithEvents BtnFamiliasOp As Button
    Friend WithEvents Panel11 As Panel
    Friend WithEvents BtnFamAtalhoArt As Button
    Friend WithEvents BtnVendedores As Button
    Friend WithEvents BtnUnidades As Button
    Friend WithEvents BtnApagarDados As Button
    Friend WithEvents BtnStocks As Button
    Friend WithEvents PnlStocks As Panel
    Friend WithEvents BtnStocksHistorico As Button
    Friend WithEvents BtnStocksInventario As Button
    Friend WithEvents BtnStocksInOut As Button
    Friend WithEvents Panel12 As Panel
    Friend WithEvents LblData As Label

    ''' <summary>
    ''' Shared, so one value is seen by every instance of the form; it starts as False.
    ''' </summary>
    Public Shared VEmail As Boolean

#Region "AreaPrivada"
    Private newpoint As Point
    Private xpos1 As Integer
    Private ypos1 As Integer

#End Region

    ''' <summary>
    ''' Controls are created in InitializeComponent, so every WithEvents field stays Nothing until
    ''' that call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' The marquee's timer (20 ms, each tick reads the last backup from the database) starts in
        ' FrmPrincipal_Load: the other screens reach this form's default instance without showing it.
        TimerTextoRolante.Enabled = False
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the component list throws.
        Try
            ' When disposing is False the call comes from the finalizer, and managed components
            ' must not be touched then. The components field can also be Nothing if no component
            ' needing the container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
