Partial Class FrmArtigosV2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Private WithEvents PBMostrarIvas As System.Windows.Forms.PictureBox
    Friend WithEvents CmbIVAS As System.Windows.Forms.ComboBox
    Friend WithEvents PBFecharIVAEscolha As System.Windows.Forms.PictureBox
    Friend WithEvents LblTextoIVA As System.Windows.Forms.Label
    Friend WithEvents LblIvaDesc As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer8 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents DGVArtigos As System.Windows.Forms.DataGridView
    Friend WithEvents NomeFamilia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodFamilia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PBCancela As System.Windows.Forms.PictureBox
    Friend WithEvents LblCancela As System.Windows.Forms.Label
    Friend WithEvents RSCancelar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChkTodas As System.Windows.Forms.CheckBox
    Friend WithEvents PBChkVer As System.Windows.Forms.PictureBox
    Public WithEvents PBAllEmpresas As System.Windows.Forms.PictureBox
    Friend WithEvents LblUN As System.Windows.Forms.Label
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape12 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer7 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LblTextoUN As System.Windows.Forms.Label
    Friend WithEvents PBFecharUNEscolha As System.Windows.Forms.PictureBox
    Friend WithEvents CmbUnidades As System.Windows.Forms.ComboBox
    Private WithEvents PBMostrarUnidades As System.Windows.Forms.PictureBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents PnlUnidadesEscolha As System.Windows.Forms.Panel
    Friend WithEvents LblUnDesc As System.Windows.Forms.Label
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Codigo As DataGridViewTextBoxColumn
    Friend WithEvents Designacao As DataGridViewTextBoxColumn
    Friend WithEvents Enviar As DataGridViewImageColumn
    Friend WithEvents Flg_Preco As DataGridViewImageColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewImageColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
End Class
