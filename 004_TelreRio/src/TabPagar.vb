''' <summary>
''' Contas a pagar (TAB_PAGAR): lista, pesquisa por fornecedor, lançamento e gravação.
''' </summary>
Public Class TabPagar

    Private Sub TabPagar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On load, all payable rows are listed.
        Me.TAB_PAGARTableAdapter.Fill(Me._OBSATODataSet.TAB_PAGAR)
        TextBox1.Focus()
    End Sub

    Private Sub ButtonPesquisar_Click(sender As Object, e As EventArgs) Handles ButtonPesquisar.Click
        ' The search refills the same table that the grid shows, using the text in TextBox1.
        Me.TAB_PAGARTableAdapter.FillLikFor(Me._OBSATODataSet.TAB_PAGAR, TextBox1.Text)
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ButtonPesquisar.PerformClick()
        End If
    End Sub

    Private Sub ButtonNovo_Click(sender As Object, e As EventArgs) Handles ButtonNovo.Click
        ' The new row exists only in the binding until Salvar is pressed.
        Me.TAB_PAGARBindingSource.AddNew()
        TAB_PAGARDataGridView.Focus()
    End Sub

    Private Sub ButtonSalvar_Click(sender As Object, e As EventArgs) Handles ButtonSalvar.Click
        ' Validate and EndEdit first commit the grid's pending edit into the dataset. Without
        ' them, UpdateAll would miss the row still being typed.
        Me.Validate()
        Me.TAB_PAGARBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
    End Sub

    Private Sub ButtonSair_Click(sender As Object, e As EventArgs) Handles ButtonSair.Click
        Me.Close()
    End Sub
End Class
