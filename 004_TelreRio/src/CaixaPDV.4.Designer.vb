Partial Class CaixaPDV
    Inherits System.Windows.Forms.Form

End Class
