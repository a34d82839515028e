''' <summary>
''' When the form loads, it fills TAB_VENDA for the order shown in PDV.PedidoVendaTextBox. Button1
''' copies TextBox1 into PDV's note box and then calls PDV.GravarVEnda. Button2 closes the form
''' without copying the note.
''' </summary>
Public Class ObsPdv

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PDV.ObsVendaTextBox.Text = TextBox1.Text
        PDV.GravarVEnda()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ObsPdv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TAB_VENDATableAdapter.FillPedido(Me._OBSATODataSet.TAB_VENDA, PDV.PedidoVendaTextBox.Text)

    End Sub
End Class
