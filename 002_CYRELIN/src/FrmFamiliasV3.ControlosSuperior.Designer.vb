Partial Class FrmFamiliasV3
    Inherits System.Windows.Forms.Form

    Private WithEvents PnlSuperiorBlack As Panel
    Private WithEvents PnlSuperior As Panel
    Private WithEvents Panel10 As Panel
    Public WithEvents PBAllEmpresas As PictureBox
    Public WithEvents PictureBox1 As PictureBox
    Private WithEvents PBMostrarCat As PictureBox
    Private WithEvents PBMostrarTip As PictureBox
    Private WithEvents PBMostrarCategorias As PictureBox
    Private WithEvents PBMostrarTipos As PictureBox
End Class
