' Offers two buttons that each close this dialog and then open a different modal form; Left and
' Right arrow keys move focus between them.
Partial Public Class JConcluirVenda


    Private Sub BtnAPrazo_Click(sender As Object, e As EventArgs) Handles BtnAPrazo.Click
        Me.Close()
        ' Reads the combo box before JValorEntrada is shown, so PDV gets whatever text it held
        ' from its last use.
        PDV.FormasPagVendaTextBox.Text = JValorEntrada.MetroComboBoxFormaPag.Text
        JValorEntrada.ShowDialog()
        JValorEntrada.Close()

    End Sub

    Private Sub JConcluirVenda_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BtnAPrazo.Focus()
    End Sub

    Private Sub BtnAvista_Click(sender As Object, e As EventArgs) Handles BtnAvista.Click

        Me.Close()
        TabFinalizaVendaPDV.ShowDialog()
        TabFinalizaVendaPDV.Close()
    End Sub

    Private Sub BtnAPrazo_KeyUp(sender As Object, e As KeyEventArgs) Handles BtnAPrazo.KeyUp
        If e.KeyCode = Keys.Right Then
            Me.BtnAvista.Focus()
        End If
    End Sub

    Private Sub BtnAvista_KeyUp(sender As Object, e As KeyEventArgs) Handles BtnAvista.KeyUp
        If e.KeyCode = Keys.Left Then
            Me.BtnAPrazo.Focus()
        End If
    End Sub
End Class
