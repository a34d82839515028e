''' <summary>
''' Loads company data and the cash payments for a date range, then renders the report.
''' </summary>
Public Class RelatorioCaixaReportvb

    Private Sub RelatorioCaixaReportvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.TAB_EMPRESATableAdapter.Fill(Me._OBSATODataSet.TAB_EMPRESA)
        ' The range is taken from the two pickers on the CaixaPDV form.
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillCaixaDta(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, CDate(CaixaPDV.DateTimePicker1.Text), CDate(CaixaPDV.DateTimePicker2.Text))


        ' Runs after both fills so the report shows the loaded data.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
