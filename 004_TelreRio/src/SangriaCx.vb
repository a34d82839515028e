''' <summary>
''' A form that records a cash withdrawal from the till. Every change to the amount box is copied
''' into Sangria's TextBox1. Sangria is shown and then hidden on load so that its form exists before
''' anything reads it. Confirming calls Sangria.lancarsangria and then adds a payment row on
''' CaixaPDV. That row has a zero incoming value, the amount as the outgoing value and the entered
''' history. The form then saves twice, with a blank row added and removed in between, and closes.
''' </summary>
Public Class SangriaCx
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Validate pushes pending control edits into the binding. EndEdit then commits the current row
    ''' to the dataset, and Update writes the changes to the database, so the order of these three
    ''' steps matters.
    ''' </summary>
    Public Sub SALVARPAG()

        CaixaPDV.Validate()
        CaixaPDV.TAB_VENDA_PAGAMENTOSBindingSource.EndEdit()
        CaixaPDV.TAB_VENDA_PAGAMENTOSTableAdapter.Update(CaixaPDV._OBSATODataSet.TAB_VENDA_PAGAMENTOS)

    End Sub
    Public Sub LANCASANGRIA()

        ' AddNew makes the new row current, so each bound text box set below writes into that row.
        CaixaPDV.TAB_VENDA_PAGAMENTOSBindingSource.AddNew()
        CaixaPDV.DescricaoPagTextBox.Text = "DINHEIRO"
        CaixaPDV.HistoricoTextBox.Text = TextBox2.Text
        CaixaPDV.ValorEntraPagTextBox.Text = "0"
        CaixaPDV.TipoOperacaoPagTextBox.Text = "LANCAMENTO"
        CaixaPDV.ValorSaiPagTextBox.Text = TextBox1.Text
        CaixaPDV.ValorSaldoPagTextBox.Text = "0"
        CaixaPDV.DescontosPagTextBox.Text = "0"
        ' Stored as day/month/year text, not as a date value.
        CaixaPDV.DataPagMaskedTextBox.Text = Date.Now.ToString("dd/MM/yyyy")
        CaixaPDV.StatusVendaPagTextBox.Text = "CONCLUIDA"
        CaixaPDV.PedidoVendaPagTextBox.Text = PDV.PedidoVendaTextBox.Text
        CaixaPDV.MaquinaPagTextBox.Text = My.Computer.Name
        CaixaPDV.SituacaoPagTextBox.Text = "ABERTO"
        CaixaPDV.GeraContaPagCheckBox.Checked = False
        CaixaPDV.SALVARPAG()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Sangria.lancarsangria()
        LANCASANGRIA()
        ' AddNew first ends the edit on the current row, which commits the withdrawal row, and
        ' then creates a blank row. RemoveCurrent discards that blank row before the save.
        CaixaPDV.TAB_VENDA_PAGAMENTOSBindingSource.AddNew()
        CaixaPDV.TAB_VENDA_PAGAMENTOSBindingSource.RemoveCurrent()
        SALVARPAG()
        Close()

    End Sub

    Private Sub SangriaCx_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Showing and then hiding the form forces it to load, so its controls are ready for the
        ' copy in TextBox1_TextChanged and for lancarsangria.
        Sangria.Show()
        Sangria.Hide()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        Sangria.TextBox1.Text = TextBox1.Text
    End Sub
End Class
