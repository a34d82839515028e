Partial Class InformaValorFechamento
    Inherits System.Windows.Forms.Form

End Class
