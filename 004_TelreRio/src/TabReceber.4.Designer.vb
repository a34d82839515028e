Partial Class TabReceber
    Inherits System.Windows.Forms.Form

End Class
