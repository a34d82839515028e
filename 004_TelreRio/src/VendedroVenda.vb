''' <summary>
''' Lets the user pick a seller from a combo box filled from the seller table. Pressing Enter or
''' clicking OK copies the chosen text into the PDV form's seller field. The combo box is gold while
''' it has focus.
''' </summary>
Public Class VendedroVenda
    Private Sub VendedroVenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling the table first gives the combo box its items before it takes focus.
        Me.TAB_VENDEDORTableAdapter.Fill(Me._OBSATODataSet.TAB_VENDEDOR)
        MetroComboBoxVendedor.Focus()

    End Sub

    Private Sub MetroComboBoxVendedor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroComboBoxVendedor.SelectedIndexChanged

    End Sub


    Private Sub MetroComboBoxVendedor_KeyDown(sender As Object, e As KeyEventArgs) Handles MetroComboBoxVendedor.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.Close()

            ' PDV is used by its form name, so the text goes to that form's default instance.
            PDV.VendedorVendaTextBox.Text = MetroComboBoxVendedor.Text
        End If
    End Sub

    Private Sub MetroComboBoxVendedor_GotFocus(sender As Object, e As EventArgs) Handles MetroComboBoxVendedor.GotFocus
        MetroComboBoxVendedor.BackColor = Color.Gold
    End Sub

    Private Sub MetroComboBoxVendedor_LostFocus(sender As Object, e As EventArgs) Handles MetroComboBoxVendedor.LostFocus
        MetroComboBoxVendedor.BackColor = Color.White
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        Me.Close()

        PDV.VendedorVendaTextBox.Text = MetroComboBoxVendedor.Text
    End Sub
End Class
