Public Class Login
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Finds the user by the typed password (as LoginAutorizavb does) and opens PDV with that user's
        ' row; PDV.Close() followed by Button1.PerformClick() logs the same user in again.
        Try
            TAB_USUARIOSTableAdapter.FillSenha(_OBSATODataSet.TAB_USUARIOS, MaskedTextBox1.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try

        If MaskedTextBox1.Text <> "" And SenhaMaskedTextBox.Text = MaskedTextBox1.Text Then
            PDV.TAB_USUARIOSTableAdapter.FillSenha(PDV._OBSATODataSet.TAB_USUARIOS, MaskedTextBox1.Text)
            PDV.Show()
        Else
            MessageBox.Show("Não existe usuário cadastrado com essa senha!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            MaskedTextBox1.Focus()
            MaskedTextBox1.SelectAll()
        End If
    End Sub
End Class
