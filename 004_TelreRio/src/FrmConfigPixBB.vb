''' <summary>
''' Configurações do Pix pelo Banco do Brasil (menu Pix Banco do Brasil): a escolha do banco
''' (BancoBrasilPix, a mesma de FrmConfigNFe) e as credenciais da API Pix do banco.
''' </summary>
Public Class FrmConfigPixBB

    Private Sub FrmConfigPixBB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckBoxBancoBrasil.Checked = My.Settings.BancoBrasilPix
        TxtDevAplicationKey.Text = My.Settings.PixDevAplicationKey
        TxtClienteIdCredencOAuth.Text = My.Settings.PixClienteIdCredencOAuth
        TxtClienteSecret.Text = My.Settings.PixClienteSecret
    End Sub

    Private Sub ButtonSalvar_Click(sender As Object, e As EventArgs) Handles ButtonSalvar.Click
        My.Settings.BancoBrasilPix = CheckBoxBancoBrasil.Checked
        ' Um banco só, como os botões de opção de FrmConfigNFe.
        If CheckBoxBancoBrasil.Checked Then My.Settings.BancoSicrediPix = False
        My.Settings.PixDevAplicationKey = TxtDevAplicationKey.Text
        My.Settings.PixClienteIdCredencOAuth = TxtClienteIdCredencOAuth.Text
        My.Settings.PixClienteSecret = TxtClienteSecret.Text
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button1Sair_Click(sender As Object, e As EventArgs) Handles Button1Sair.Click
        Me.Close()
    End Sub
End Class
