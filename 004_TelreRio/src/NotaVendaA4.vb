''' <summary>
''' When the form loads, it fills the dataset with the company rows and with the sale, its product
''' lines and its receivables for the order number in PDV.PedidoVendaTextBox. It then refreshes
''' ReportViewer1, so the report draws from these freshly filled tables.
''' </summary>
Public Class NotaVendaA4

    Private Sub NotaVendaA4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TAB_EMPRESATableAdapter.Fill(Me._OBSATODataSet.TAB_EMPRESA)
        Me.TAB_VENDATableAdapter.FillPedido(Me._OBSATODataSet.TAB_VENDA, PDV.PedidoVendaTextBox.Text)
        Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, PDV.PedidoVendaTextBox.Text)
        Me.TAB_RECEBERTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_RECEBER, PDV.PedidoVendaTextBox.Text)

        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
