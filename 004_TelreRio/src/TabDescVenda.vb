''' <summary>
''' Sets one discount percentage for the whole sale on PDV. Percentual turns a typed value into a
''' share of PDV's subtotal, or else takes the typed percentage. Ok sends discounts above the
''' seller's limit through LoginAutorizavb, and otherwise calls calcula directly.
''' </summary>
Public Class TabDescVenda

    Private Sub TabDescVenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelTotal.Text = "Total " & FormatNumber(PDV.SubTotalVendaTextBox.Text)
        TextBoxDescPercentual.Text = PDV.DescPercentualVendaTextBox.Text
        ' The value box starts at 0, so Percentual falls back to the stored percentage until a
        ' value is typed.
        TextBoxDescValor.Text = "0"
        TextBoxDescPercentual.Focus()
        TextBoxDescPercentual.SelectAll()
    End Sub

    Private Function Percentual() As Double
        Dim SubTotal As Double = CDbl(PDV.SubTotalVendaTextBox.Text)
        ' A positive value needs a positive subtotal; otherwise the percentage box is used. For
        ' example, 30 off a subtotal of 200 gives 15 %.
        If IsNumeric(TextBoxDescValor.Text) AndAlso CDbl(TextBoxDescValor.Text) > 0 And SubTotal > 0 Then
            Return CDbl(TextBoxDescValor.Text) / SubTotal * 100
        End If
        If IsNumeric(TextBoxDescPercentual.Text) Then Return CDbl(TextBoxDescPercentual.Text)
        Return 0
    End Function

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        ' Acima de DescontoMaxVendedor, um nível abaixo de 3 pede autorização: LoginAutorizavb
        ' chama calcula enquanto PDV.Button1 está desabilitado.
        If Percentual() > CDbl(My.Settings.DescontoMaxVendedor) And PDV.NivelTextBox.Text < 3 Then
            LoginAutorizavb.ShowDialog()
            LoginAutorizavb.Close()
        Else
            calcula()
        End If
    End Sub

    ''' <summary>
    ''' Reparte o percentual da venda pelos itens (CACLULAVALORPERCENTUAL) e refaz os totais.
    ''' </summary>
    Public Sub calcula()
        ' The percentage is kept to 4 decimals; for example, 10 off 300 is stored as 3.3333.
        PDV.DescPercentualVendaTextBox.Text = Math.Round(Percentual(), 4)
        PDV.CACLULAVALORPERCENTUAL()
        PDV.Somar()
        Me.Close()
    End Sub

    Private Sub ButtonCancelar_Click(sender As Object, e As EventArgs) Handles ButtonCancelar.Click
        Me.Close()
    End Sub
End Class
