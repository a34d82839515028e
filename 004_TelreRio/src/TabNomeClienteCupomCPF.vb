''' <summary>
''' Edits the customer's CPF/CNPJ and name on PDV's sale. Load copies them in, Ok copies them back
''' and calls PDV.GravarVEnda, and Cancel leaves PDV unchanged.
''' </summary>
Public Class TabNomeClienteCupomCPF

    Private Sub TabNomeClienteCupomCPF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxCPF.Text = PDV.CPFCNPJVendaTextBox.Text
        TextBoxNome.Text = PDV.NomeCliVendaTextBox.Text
        TextBoxCPF.Focus()
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        PDV.CPFCNPJVendaTextBox.Text = TextBoxCPF.Text
        PDV.NomeCliVendaTextBox.Text = TextBoxNome.Text
        PDV.GravarVEnda()
        Me.Close()
    End Sub

    Private Sub ButtonCancelar_Click(sender As Object, e As EventArgs) Handles ButtonCancelar.Click
        Me.Close()
    End Sub
End Class
