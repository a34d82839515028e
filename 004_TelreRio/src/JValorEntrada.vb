Public Class JValorEntrada

    Private Sub JValorEntrada_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxParcelas.Text = PDV.ParcelasVendasTextBox.Text
        TextBoxValorEntrada.Focus()
        TextBoxValorEntrada.SelectAll()
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        If PDV.NomeCliVendaTextBox.Text = "" Then
            MessageBox.Show("Selecione o cliente da venda a prazo!")
            Exit Sub
        End If
        If Not IsNumeric(TextBoxValorEntrada.Text) Or Not IsNumeric(TextBoxParcelas.Text) Then
            MessageBox.Show("Informe a entrada e as parcelas!")
            Exit Sub
        End If
        ' Fechar a prazo pede nível acima de 2; abaixo disso LoginAutorizavb chama AutoriazPERMISSAO.
        If PDV.NivelTextBox.Text > 2 Then
            AutoriazPERMISSAO()
        Else
            LoginAutorizavb.ShowDialog()
            LoginAutorizavb.Close()
        End If
    End Sub

    ''' <summary>
    ''' Lança a entrada e o restante a prazo (que gera as parcelas em TAB_RECEBER) e conclui a venda.
    ''' </summary>
    Public Sub AutoriazPERMISSAO()
        Dim Total As Double = CDbl(PDV.TotalComDescVendaTextBox.Text)
        Dim Entrada As Double = CDbl(TextBoxValorEntrada.Text)
        If Entrada > Total Then Entrada = Total
        PDV.ParcelasVendasTextBox.Text = CInt(TextBoxParcelas.Text)
        PDV.TipoDePrazoVendaTextBox.Text = MetroComboBoxFormaPag.Text

        TabFinalizaVendaPDV.TAB_VENDA_PAGAMENTOSTableAdapter.FillTop20(TabFinalizaVendaPDV._OBSATODataSet.TAB_VENDA_PAGAMENTOS, CInt(PDV.PedidoVendaTextBox.Text))
        If Entrada > 0 Then TabFinalizaVendaPDV.LancarPagamento(TextBoxFormaEntrada.Text, Entrada, 0, False)
        If Total - Entrada > 0 Then TabFinalizaVendaPDV.LancarPagamento(MetroComboBoxFormaPag.Text, Total - Entrada, 0, True)
        PDV.ConcluirVenda()
        TabFinalizaVendaPDV.Dispose()
        Me.Close()
    End Sub

    Private Sub ButtonCancelar_Click(sender As Object, e As EventArgs) Handles ButtonCancelar.Click
        Me.Close()
    End Sub
End Class
