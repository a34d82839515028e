''' <summary>
''' Período (DateTimePicker1 a DateTimePicker2) das vendas que Registros.LOADpdvData lista.
''' </summary>
Public Class FrmRegistroData

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Registros.LOADpdvData()
        Me.Close()
    End Sub

End Class
