''' <summary>
''' Refreshes the report viewer when the form loads.
''' </summary>
Public Class RelCupons
    Private Sub RelCupons_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
