' Reloads the sales grid when the user combo box is clicked, filtering by the date range in the
' two pickers and the chosen user, then loads that order's payments, and its items if the setting
' is on, before repainting both grids.
Partial Class Registros
    Inherits System.Windows.Forms.Form

    Private Sub MetroComboBox1USUARIO_MouseClick(sender As Object, e As MouseEventArgs) Handles MetroComboBox1USUARIO.MouseClick
        Try
            ' A bad date or order number aborts everything after it, and the outer Catch hides the
            ' error.
            TAB_VENDATableAdapter.FillDataMaisUsuario1000(Me._OBSATODataSet.TAB_VENDA, CDate(DateTimePicker1.Text), CDate(DateTimePicker3.Text), MetroComboBox1USUARIO.Text)
            TAB_VENDA_PAGAMENTOSTableAdapter.FillTop20(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, CInt(PedidoVendaTextBox.Text))
            If My.Settings.FiltrarItensConsulta Then
                ' The inner Try lets the grids still be repainted when the items fill fails.
                Try
                    TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, CInt(PedidoVendaTextBox.Text))
                Catch ex As Exception
                End Try
            End If
            PINTARGRID()
            PINTARGRIDPAG()
            ComboBox1.Text = My.Computer.Name
        Catch ex As Exception
        End Try
    End Sub
End Class
