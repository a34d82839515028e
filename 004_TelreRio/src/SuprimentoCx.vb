''' <summary>
''' Supply from the till screen: the counterpart of SangriaCx. It writes a cash-in row
''' (DINHEIRO, ValorEntraPag) through CaixaPDV's payment binding and saves it.
''' </summary>
Public Class SuprimentoCx
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Public Sub LANCASUPRIMENTO()

        CaixaPDV.TAB_VENDA_PAGAMENTOSBindingSource.AddNew()
        CaixaPDV.DescricaoPagTextBox.Text = "DINHEIRO"
        CaixaPDV.HistoricoTextBox.Text = TextBox2.Text
        CaixaPDV.ValorEntraPagTextBox.Text = TextBox1.Text
        CaixaPDV.TipoOperacaoPagTextBox.Text = "SUPRIMENTO"
        CaixaPDV.ValorSaiPagTextBox.Text = "0"
        CaixaPDV.ValorSaldoPagTextBox.Text = TextBox1.Text
        CaixaPDV.DescontosPagTextBox.Text = "0"
        CaixaPDV.DataPagMaskedTextBox.Text = Date.Now.ToString("dd/MM/yyyy")
        CaixaPDV.StatusVendaPagTextBox.Text = "CONCLUIDA"
        CaixaPDV.PedidoVendaPagTextBox.Text = "0"
        CaixaPDV.MaquinaPagTextBox.Text = My.Computer.Name
        CaixaPDV.SituacaoPagTextBox.Text = "ABERTO"
        CaixaPDV.GeraContaPagCheckBox.Checked = False
        CaixaPDV.SALVARPAG()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        LANCASUPRIMENTO()
        Close()
    End Sub
End Class
