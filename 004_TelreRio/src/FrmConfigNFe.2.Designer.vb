Partial Class FrmConfigNFe
    Inherits System.Windows.Forms.Form

End Class
