''' <summary>
''' Etiquetas de produtos: cada código de barras informado junta o produto do estoque ao relatório.
''' </summary>
Public Class EtiquetasReport

    Private Sub EtiquetasReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
        TextBox1.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' ClearBeforeFill is off, so each code adds its product to the ones already listed.
        Me.TAB_ESTOQUETableAdapter.FillCodigo(Me._OBSATODataSet.TAB_ESTOQUE, TextBox1.Text)
        Me.ReportViewer1.RefreshReport()
        TextBox1.Clear()
        TextBox1.Focus()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()
        End If
    End Sub
End Class
