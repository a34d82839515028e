''' <summary>
''' Ends the whole application, not just this window, when the form closes or Button1 is clicked.
''' </summary>
Public Class TabSobre
    Private Sub TabSobre_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Application.Exit()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Application.Exit()
        Me.Close()
    End Sub
End Class
