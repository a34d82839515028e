''' <summary>
''' Form that loads the Pix OAuth client ID and secret and the PFX certificate path and password
''' from application settings into text boxes on open, and writes edits back on save.
''' </summary>
Public Class Config

    Private Sub ButtonSalvar_Click(sender As Object, e As EventArgs) Handles ButtonSalvar.Click
        My.Settings.PixClienteIdCredencOAuth = TextBox2.Text
        My.Settings.PixClienteSecret = TextBox3.Text
        My.Settings.PixCaminhoCerficadoPfx = TextBox4.Text
        My.Settings.PixSenhaCertificadoPfx = TextBox5.Text
        My.Settings.Save()
        ' Reload re-reads the stored settings right after Save.
        My.Settings.Reload()
    End Sub

    Private Sub Config_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TextBox1 only shows the text from PDV's text box; saving does not write it anywhere.
        TextBox1.Text = PDV.ResponsEmitenteTextBox.Text
        TextBox2.Text = My.Settings.PixClienteIdCredencOAuth
        TextBox3.Text = My.Settings.PixClienteSecret
        TextBox4.Text = My.Settings.PixCaminhoCerficadoPfx
        TextBox5.Text = My.Settings.PixSenhaCertificadoPfx
    End Sub

    Private Sub Button1Sair_Click(sender As Object, e As EventArgs) Handles Button1Sair.Click
        Me.Close()
    End Sub
End Class
