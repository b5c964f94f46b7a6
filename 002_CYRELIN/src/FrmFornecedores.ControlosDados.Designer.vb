Partial Class FrmFornecedores
    Inherits System.Windows.Forms.Form

    Private WithEvents PnlSuperior As System.Windows.Forms.Panel
    Private WithEvents PBClose As System.Windows.Forms.PictureBox
    Friend WithEvents lblFornecedores As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DGVFornecedores As System.Windows.Forms.DataGridView
    Private WithEvents PnlInferiorEsq As System.Windows.Forms.Panel
    Private WithEvents PnlSuperiorBlack As System.Windows.Forms.Panel
    Friend WithEvents LblContador As System.Windows.Forms.Label
    Private WithEvents PBApagarProcura As System.Windows.Forms.PictureBox
    Friend WithEvents LblProcurar As System.Windows.Forms.Label
    Friend WithEvents TxtProcurar As System.Windows.Forms.TextBox
    Friend WithEvents PnlDados As System.Windows.Forms.Panel
    Friend WithEvents BtnCalendario As System.Windows.Forms.Button
    Friend WithEvents TxtEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents TxtData As System.Windows.Forms.TextBox
    Friend WithEvents TxtSaldo As System.Windows.Forms.TextBox
    Friend WithEvents LblSaldo As System.Windows.Forms.Label
    Friend WithEvents TxtDesconto As System.Windows.Forms.TextBox
    Friend WithEvents LblDesconto As System.Windows.Forms.Label
    Friend WithEvents TxtPrazo As System.Windows.Forms.TextBox
    Friend WithEvents LblPrazo As System.Windows.Forms.Label
    Friend WithEvents TxtDesc2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCondPaga As System.Windows.Forms.TextBox
    Friend WithEvents LblDesc2 As System.Windows.Forms.Label
    Friend WithEvents LblCPaga As System.Windows.Forms.Label
    Friend WithEvents TxtFax As System.Windows.Forms.TextBox
    Friend WithEvents LblFax As System.Windows.Forms.Label
    Friend WithEvents LblData As System.Windows.Forms.Label
    Friend WithEvents TxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents TxtObs As System.Windows.Forms.TextBox
    Friend WithEvents LblEmail As System.Windows.Forms.Label
    Friend WithEvents LblObs As System.Windows.Forms.Label
    Friend WithEvents TxtTlm As System.Windows.Forms.TextBox
    Friend WithEvents TxtNIF As System.Windows.Forms.TextBox
    Friend WithEvents LblTelemovel As System.Windows.Forms.Label
    Friend WithEvents LblNif As System.Windows.Forms.Label
    Friend WithEvents TxtTelefone As System.Windows.Forms.TextBox
    Friend WithEvents LblTelefone As System.Windows.Forms.Label
    Friend WithEvents LblNome2 As System.Windows.Forms.Label
    Friend WithEvents ChkDesativo As System.Windows.Forms.CheckBox
    Friend WithEvents TxtSitio As System.Windows.Forms.TextBox
End Class
