''' <summary>
''' Takes payments for PDV's current order until nothing is left to pay. Load reads the payment
''' forms and the order's payments already saved, so earlier payments count toward TotalPago.
''' AtualizaValores derives the amount left from PDV's discounted total. ButtonLancar checks the
''' input, finds whether the chosen form creates an account, and splits the amount into payment and
''' change. LancarPagamento then saves the row, updates PDV's sale totals and calls PDV.GravarVEnda.
''' When the amount left reaches 0, PDV.ConcluirVenda runs and the form closes.
''' </summary>
Public Class TabFinalizaVendaPDV

    ' Id da transação Pix do pagamento, impresso no comprovante (PrintDocumentPix de PDV).
    Public txtidrecf As String = ""

    Private Sub TabFinalizaVendaPDV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TAB_FORMA_PAG_RECTableAdapter.Fill(Me._OBSATODataSet.TAB_FORMA_PAG_REC)
        ' Pagamentos já lançados para este pedido continuam valendo.
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillTop20(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, CInt(PDV.PedidoVendaTextBox.Text))
        ' The chosen form starts as the one shown on PDV's payment button.
        ComboBoxFormaPag.Text = PDV.ButtonFromaPag.Text
        AtualizaValores()
        ' The paid box is prefilled with the amount left, so a single exact payment needs no
        ' typing.
        TextBoxValorPago.Text = LabelRestanteNumero.Text
        TextBoxValorPago.Focus()
        TextBoxValorPago.SelectAll()
    End Sub

    Private Function TotalPago() As Double
        Dim Pago As Double
        For Each Pagamento As _OBSATODataSet.TAB_VENDA_PAGAMENTOSRow In Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS
            ' Deleted rows are skipped because their fields cannot be read. Each row counts its
            ' entry minus its change, and a null change counts as 0. For example, 100 in with 20
            ' change adds 80.
            If Pagamento.RowState <> DataRowState.Deleted Then
                Pago = Pago + CDbl(Pagamento("ValorEntraPag")) - If(IsDBNull(Pagamento("ValorSaiPag")), 0, CDbl(Pagamento("ValorSaiPag")))
            End If
        Next
        Return Pago
    End Function

    Private Sub AtualizaValores()
        Dim Total As Double = CDbl(PDV.TotalComDescVendaTextBox.Text)
        Dim Restante As Double = Total - TotalPago()
        ' The amount left is clamped at 0, so an overpaid order shows 0 left rather than a
        ' negative amount.
        If Restante < 0 Then Restante = 0
        LabelTotalNumero.Text = FormatNumber(Total)
        LabelRestanteNumero.Text = FormatNumber(Restante)
    End Sub

    ''' <summary>
    ''' Grava um pagamento do pedido atual. Uma forma que gera conta (TAB_FORMA_PAG_REC.GerarConta)
    ''' vai para o valor a prazo da venda; as outras, para o valor à vista.
    ''' </summary>
    Public Sub LancarPagamento(Forma As String, ValorPago As Double, Troco As Double, GeraConta As Boolean)
        Dim Pagamento As _OBSATODataSet.TAB_VENDA_PAGAMENTOSRow = Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS.NewTAB_VENDA_PAGAMENTOSRow()
        Pagamento("DescricaoPag") = Forma
        Pagamento("ValorEntraPag") = ValorPago
        Pagamento("ValorSaiPag") = Troco
        ' The balance is the net amount kept; for example, 100 paid with 20 change stores 80.
        Pagamento("ValorSaldoPag") = ValorPago - Troco
        Pagamento("DescontosPag") = 0
        Pagamento("GeraContaPag") = GeraConta
        Pagamento("PedidoVendaPag") = CInt(PDV.PedidoVendaTextBox.Text)
        Pagamento("StatusVendaPag") = "CONCLUIDA"
        Pagamento("MaquinaPag") = My.Computer.Name
        Pagamento("DataPag") = Date.Today
        Pagamento("Historico") = "VENDA PEDIDO " & PDV.PedidoVendaTextBox.Text
        Pagamento("SituacaoPag") = "ABERTO"
        Pagamento("TipoOperacaoPag") = "VENDA"
        Pagamento("CodigoPag") = txtidrecf
        ' The till opening number is set only when PDV's label is numeric; otherwise the field is
        ' left unset.
        If IsNumeric(PDV.LabelAberturaCaixa1.Text) Then Pagamento("nAberturaPag") = CInt(PDV.LabelAberturaCaixa1.Text)
        Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS.AddTAB_VENDA_PAGAMENTOSRow(Pagamento)
        ' The payment row is stored before any of PDV's totals change.
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.Update(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS)

        If GeraConta = True Then
            ' A credit form adds only its net amount to the credit total. Other forms add the net
            ' amount to the cash total and the gross amount to the paid total. For example, cash
            ' of 100 for 80 owed gives cash +80, paid +100 and change +20.
            PDV.APrazoVendaTextBox.Text = CDbl(PDV.APrazoVendaTextBox.Text) + ValorPago - Troco
        Else
            PDV.AVistaVendaTextBox.Text = CDbl(PDV.AVistaVendaTextBox.Text) + ValorPago - Troco
            PDV.ValorPagoVendaTextBox.Text = CDbl(PDV.ValorPagoVendaTextBox.Text) + ValorPago
        End If
        PDV.TrocoVendaTextBox.Text = CDbl(PDV.TrocoVendaTextBox.Text) + Troco

        ' Com mais de uma forma, a venda fica como DIVERSOS (HabilitaDiversos).
        Dim Formas As New List(Of String)
        ' The distinct forms include earlier payments of the order, not only the ones made in this
        ' session.
        For Each Linha As _OBSATODataSet.TAB_VENDA_PAGAMENTOSRow In Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS
            If Linha.RowState <> DataRowState.Deleted AndAlso Not Formas.Contains(CStr(Linha("DescricaoPag"))) Then Formas.Add(CStr(Linha("DescricaoPag")))
        Next
        If Formas.Count > 1 And My.Settings.HabilitaDiversos = True Then
            PDV.FormasPagVendaTextBox.Text = "DIVERSOS"
        Else
            ' Formas(0) is the first distinct form in table order. The row just added guarantees
            ' that the list is never empty.
            PDV.FormasPagVendaTextBox.Text = Formas(0)
        End If
        PDV.GravarVEnda()
    End Sub

    Private Sub ButtonLancar_Click(sender As Object, e As EventArgs) Handles ButtonLancar.Click
        ' The amount must be numeric and positive before anything is saved.
        If Not IsNumeric(TextBoxValorPago.Text) OrElse CDbl(TextBoxValorPago.Text) <= 0 Then
            MessageBox.Show("Informe o valor pago!")
            TextBoxValorPago.Focus()
            Exit Sub
        End If
        If ComboBoxFormaPag.Text = "" Then
            MessageBox.Show("Informe a forma de pagamento!")
            ComboBoxFormaPag.Focus()
            Exit Sub
        End If

        Dim GeraConta As Boolean = False
        For Each Forma As _OBSATODataSet.TAB_FORMA_PAG_RECRow In Me._OBSATODataSet.TAB_FORMA_PAG_REC
            ' If a form's description appears more than once, the last match wins. A null
            ' GerarConta keeps the value found before it, and an unmatched form stays non-credit.
            If CStr(Forma("DescricaoFormaPag")) = ComboBoxFormaPag.Text And Not IsDBNull(Forma("GerarConta")) Then GeraConta = CBool(Forma("GerarConta"))
        Next

        ' Unlike AtualizaValores, this amount left is not clamped at 0.
        Dim Restante As Double = CDbl(PDV.TotalComDescVendaTextBox.Text) - TotalPago()
        Dim ValorPago As Double = CDbl(TextBoxValorPago.Text)
        Dim Troco As Double = 0
        ' For example, with 80 left, 100 in cash gives 20 change. With 100 on a credit form, 80 is
        ' recorded and there is no change.
        If ValorPago > Restante Then
            ' Só o dinheiro dá troco; a conta a prazo fica no valor que falta.
            If GeraConta = True Then
                ValorPago = Restante
            Else
                Troco = ValorPago - Restante
            End If
        End If

        LancarPagamento(ComboBoxFormaPag.Text, ValorPago, Troco, GeraConta)
        AtualizaValores()
        LabelTrocoNumero.Text = FormatNumber(Troco)

        ' When nothing is left, the sale is concluded before the form closes. Otherwise the box is
        ' prefilled with the new amount left for the next payment.
        If CDbl(LabelRestanteNumero.Text) <= 0 Then
            PDV.ConcluirVenda()
            Me.Close()
        Else
            TextBoxValorPago.Text = LabelRestanteNumero.Text
            TextBoxValorPago.Focus()
            TextBoxValorPago.SelectAll()
        End If
    End Sub

    Private Sub ButtonSair_Click(sender As Object, e As EventArgs) Handles ButtonSair.Click
        Me.Close()
    End Sub

    Private Sub TextBoxValorPago_GotFocus(sender As Object, e As EventArgs) Handles TextBoxValorPago.GotFocus
        ' The paid box is highlighted while it has focus, and the highlight is cleared when focus
        ' leaves.
        TextBoxValorPago.BackColor = Color.Gold
    End Sub

    Private Sub TextBoxValorPago_LostFocus(sender As Object, e As EventArgs) Handles TextBoxValorPago.LostFocus
        TextBoxValorPago.BackColor = Color.White
    End Sub
End Class
