Partial Class TabConsultaClientes
    Inherits System.Windows.Forms.Form

End Class
