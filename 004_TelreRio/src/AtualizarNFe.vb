''' <summary>
''' Atualização do sistema: baixa o pacote pelo FTP de ModuleFTP.
''' </summary>
Public Class AtualizarNFe

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            GetSizeFile()
            Label1.Text = "Baixando " & MaxValue & " bytes em " & download_dir
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
