Imports System.Drawing.Imaging
Imports System.Net.Sockets

''' <summary>
''' Cliente do servidor remoto das configurações ServidorIP e Porta: enquanto aberto transmite
''' imagens da tela (Remoto.Util.ToStream), e btnEnviarMensagem manda o texto (Cliente.EnviarMensagem).
''' </summary>
Public Class FrmClienteRemoto

    Private Sub FrmClienteRemoto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelServidor.Text = My.Settings.ServidorIP & ":" & My.Settings.Porta
        TimerTransmissao.Start()
    End Sub

    Private Async Sub btnEnviarMensagem_Click(sender As Object, e As EventArgs) Handles btnEnviarMensagem.Click
        Try
            Await New Cliente().EnviarMensagem(My.Settings.ServidorIP, CInt(My.Settings.Porta), TextBoxMensagem.Text)
            btnEnviarMensagem.Text = "Mensagem Enviada"
        Catch ex As Exception
            LabelServidor.Text = ex.Message
        End Try
    End Sub

    Private Async Sub TimerTransmissao_Tick(sender As Object, e As EventArgs) Handles TimerTransmissao.Tick
        TimerTransmissao.Stop()
        Try
            Using tela As New Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
                Using g As Graphics = Graphics.FromImage(tela)
                    g.CopyFromScreen(Screen.PrimaryScreen.Bounds.Location, Point.Empty, tela.Size)
                End Using
                Using imagem = Remoto.Util.ToStream(tela, ImageFormat.Jpeg, 50), client As New TcpClient()
                    Await client.ConnectAsync(My.Settings.ServidorIP, CInt(My.Settings.Porta))
                    Await imagem.CopyToAsync(client.GetStream())
                End Using
            End Using
        Catch ex As Exception
            LabelServidor.Text = ex.Message
        End Try
        If Not IsDisposed Then TimerTransmissao.Start()
    End Sub
End Class
