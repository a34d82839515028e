Partial Class TabProdutosTributacao
    Inherits System.Windows.Forms.Form

End Class
