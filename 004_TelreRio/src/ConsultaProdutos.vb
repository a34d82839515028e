''' <summary>
''' Product search opened from the till. It starts with the text of PDV's product box selected, and
''' Enter fills the stock grid by name or barcode. Enter or a double-click on a row writes that
''' row's barcode back into PDV.ProdutoTextBox and closes the form. Escape closes it without a
''' choice.
''' </summary>
Public Class ConsultaProdutos

    Private Sub ConsultaProdutos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxPesquisa.Text = PDV.ProdutoTextBox.Text
        TextBoxPesquisa.Focus()
        TextBoxPesquisa.SelectAll()
    End Sub

    Private Sub TextBoxPesquisa_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxPesquisa.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press keeps the Enter from reaching the text box after the
            ' search runs.
            e.SuppressKeyPress = True
            Me.TAB_ESTOQUETableAdapter.FillNomeLikeCodBarras(Me._OBSATODataSet.TAB_ESTOQUE, TextBoxPesquisa.Text)
            TAB_ESTOQUEDataGridView.Focus()
        ElseIf e.KeyCode = Keys.Down Then
            TAB_ESTOQUEDataGridView.Focus()
        End If
    End Sub

    ''' <summary>
    ''' O código escolhido volta para a caixa de produto do PDV, que o procura ao fechar.
    ''' </summary>
    Private Sub SelecionarProduto()
        ' An empty grid has no current row, so nothing is returned and the form stays open.
        If TAB_ESTOQUEBindingSource.Current Is Nothing Then Exit Sub
        PDV.ProdutoTextBox.Text = CStr(CType(TAB_ESTOQUEBindingSource.Current, DataRowView)("CodigoBarrasEstoque"))
        Me.Close()
    End Sub

    Private Sub TAB_ESTOQUEDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles TAB_ESTOQUEDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            SelecionarProduto()
        End If
    End Sub

    Private Sub TAB_ESTOQUEDataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles TAB_ESTOQUEDataGridView.CellDoubleClick
        SelecionarProduto()
    End Sub

    Private Sub ConsultaProdutos_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
