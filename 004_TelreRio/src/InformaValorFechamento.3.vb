' Clears TopMost so FrmCfPix can appear above this form while shown modally, then closes it once
' dismissed.
Partial Public Class InformaValorFechamento
    Inherits System.Windows.Forms.Form

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.TopMost = False
        My.Forms.FrmCfPix.ShowDialog()
        My.Forms.FrmCfPix.Close()

    End Sub
End Class
