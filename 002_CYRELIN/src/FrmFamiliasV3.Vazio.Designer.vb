Partial Class FrmFamiliasV3
    Inherits System.Windows.Forms.Form

End Class
