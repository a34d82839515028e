''' <summary>
''' Edits the discount of the PDV's current item. Load copies the item's total, discount value and
''' discount percentage from PDV's boxes. Ok works out one discount, writes the amount, the
''' percentage and the net value back, and then calls PDV.SalvarItens and PDV.Somar in that order.
''' </summary>
Public Class TabDescItem

    Private Sub TabDescItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelItem.Text = PDV.ProdutoProdTextBox.Text & "   " & FormatNumber(PDV.PrecoTotalProdTextBox.Text)
        TextBoxDescPercentual.Text = PDV.DescPercentualItemProdTextBox.Text
        TextBoxDescValor.Text = PDV.DescontoProdTextBox.Text
        TextBoxDescValor.Focus()
        TextBoxDescValor.SelectAll()
    End Sub

    ''' <summary>
    ''' O valor informado vale sobre o percentual; o líquido do item é o total menos o desconto.
    ''' </summary>
    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        Dim Total As Double = CDbl(PDV.PrecoTotalProdTextBox.Text)
        Dim Desconto As Double = 0
        ' The value box wins whenever it holds a positive number, and the percentage box is then
        ' ignored. For example, with a total of 50, a value of 7 gives a discount of 7, whatever
        ' the percentage box holds.
        If IsNumeric(TextBoxDescValor.Text) AndAlso CDbl(TextBoxDescValor.Text) > 0 Then
            Desconto = CDbl(TextBoxDescValor.Text)
        ElseIf IsNumeric(TextBoxDescPercentual.Text) Then
            ' With the value box at 0, a total of 50 and 10 % give a discount of 5.00.
            Desconto = Math.Round(Total * CDbl(TextBoxDescPercentual.Text) / 100, 2)
        End If
        ' A discount equal to the total is allowed and leaves a net value of 0.
        If Desconto > Total Then
            MessageBox.Show("Desconto maior que o valor do item!")
            Exit Sub
        End If
        PDV.DescontoProdTextBox.Text = Desconto
        ' The percentage is rebuilt from the amount so both boxes agree; for example, 7 of 50
        ' gives 14. A zero total writes 0 instead of dividing by zero.
        PDV.DescPercentualItemProdTextBox.Text = If(Total > 0, Math.Round(Desconto / Total * 100, 2), 0)
        PDV.ValorLiquidoProdTextBox.Text = Total - Desconto
        PDV.SalvarItens()
        PDV.Somar()
        Me.Close()
    End Sub

    Private Sub ButtonCancelar_Click(sender As Object, e As EventArgs) Handles ButtonCancelar.Click
        Me.Close()
    End Sub
End Class
