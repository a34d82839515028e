''' <summary>
''' Itens mais vendidos: os itens de venda do período (e do produto, se informado) somados por
''' produto, em ordem da maior quantidade.
''' </summary>
Public Class TabItensVendidos

    Private Sub TabItensVendidos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The start date is the first day of the current month; for example, on the 17th it adds
        ' -16 days.
        DateTimePicker1.Value = Date.Today.AddDays(1 - Date.Today.Day)
        DateTimePicker2.Value = Date.Today
        ' The search runs once on open with the default dates.
        Button1.PerformClick()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.TAB_VENDA_PRODUTOSTableAdapter.FillProdutoPorData(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, TextBox1.Text,
                                                               DateTimePicker1.Value.Date, DateTimePicker2.Value.Date.AddDays(1).AddSeconds(-1))
        ' Rows are grouped by barcode and name together, so one code with two names gives two
        ' rows. Null quantities and totals count as 0 through Valor.
        DataGridView1.DataSource = (From Item In Me._OBSATODataSet.TAB_VENDA_PRODUTOS.AsEnumerable()
                                    Group Item By Codigo = Item("CodigoBarrasProd").ToString(), Produto = Item("ProdutoProd").ToString()
                                    Into Quantidade = Sum(Valor(Item("QuantidadeProd"))), Total = Sum(Valor(Item("PrecoTotalProd")))
                                    Order By Quantidade Descending
                                    Select Codigo, Produto, Quantidade, Total).ToList()
    End Sub

    Private Shared Function Valor(Celula As Object) As Decimal
        If IsDBNull(Celula) Then Return 0
        Return CDec(Celula)
    End Function

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()
        End If
    End Sub
End Class
