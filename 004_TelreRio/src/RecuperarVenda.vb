Public Class RecuperarVenda

    Private Sub ButtonRecuperar_Click(sender As Object, e As EventArgs) Handles ButtonRecuperar.Click
        PDV.RecuperarVendaAnterior()
        Me.Close()
    End Sub

    Private Sub ButtonNovaVenda_Click(sender As Object, e As EventArgs) Handles ButtonNovaVenda.Click
        ' Deixar a venda pendente pede autorização; cancelar a autorização a recupera (LoginAutorizavb).
        LoginAutorizavb.ShowDialog()
        LoginAutorizavb.Close()
        My.Settings.VendaPendente = False
        My.Settings.Save()
        Me.Close()
    End Sub
End Class
