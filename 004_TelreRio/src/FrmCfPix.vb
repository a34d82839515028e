Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.Security.AccessControl
Imports System.Security.Cryptography.X509Certificates
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports NFeLib.NFe
Imports RM.Api.Pix.Sicredi.ApiPixSicredi
Imports System.Data.SqlClient


Public Class FrmCfPix
    Dim cert1 As New X509Certificate2
    ''' <summary>
    ''' Field initializers run once when the form is built; the credentials are read again after
    ''' Config closes.
    ''' </summary>
    Dim client_id1 = My.Settings.PixClienteIdCredencOAuth
    Dim client_secret1 = My.Settings.PixClienteSecret
    Dim ChavePix1 As String = PDV.ResponsEmitenteTextBox.Text

    Private Async Sub ButtonToken_Click(sender As Object, e As EventArgs) Handles ButtonToken.Click
        ' The certificate is reloaded from settings on every click, so a changed path or password
        ' takes effect immediately.
        cert1 = New X509Certificate2(My.Settings.PixCaminhoCerficadoPfx, My.Settings.PixSenhaCertificadoPfx)
        ' A refused request gives Nothing, so the old token is not kept.
        TokenRec = Await AcessarToken(client_id1, client_secret1, cert1)
        If TokenRec = "" Then
            MessageBox.Show("Erro ao acessar token!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Timer1.Enabled = True
        Timer1.Start()
    End Sub

    Private Sub ButtonCriarCobranca_Click(sender As Object, e As EventArgs) Handles ButtonCriarCobranca.Click
        cert1 = New X509Certificate2(My.Settings.PixCaminhoCerficadoPfx, My.Settings.PixSenhaCertificadoPfx)

    End Sub

    Private Async Sub ButtonBuscarCobranca_Click(sender As Object, e As EventArgs) Handles ButtonBuscarCobranca.Click
        cert1 = New X509Certificate2(My.Settings.PixCaminhoCerficadoPfx, My.Settings.PixSenhaCertificadoPfx)
        Await ConsultaCobrancaPix(TxtIdRec, cert1)
        ' An empty status counts as a failed query.
        If StatusRec = "" Then
            MessageBox.Show("Erro ao consultar cobrança!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("Sucesso na consulta de cobrança " & StatusRec, "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Button1GerarQrDinamico_Click(sender As Object, e As EventArgs) Handles Button1GerarQrDinamico.Click
        'Codigo para gerar QrCode do Pix
        '-bloco 1
        QrCode = QrEncoder.Encode(TextBox3PixCopiaECola.Text)
        '-bloco2
        PictureBox1.Image = QrCode

    End Sub

    Private Async Sub ButtonListarCobrancasPix_Click(sender As Object, e As EventArgs) Handles ButtonListarCobrancasPix.Click
        cert1 = New X509Certificate2(My.Settings.PixCaminhoCerficadoPfx, My.Settings.PixSenhaCertificadoPfx)
        Await ListarCobrancasPix(DateTimePicker1.Text, DateTimePicker2.Text, cert1, ComboBox1.Text)
        DataGridView1.DataSource = dt1

        ' Inicializa a variável total
        Dim total As Double = 0

        ' Percorre cada linha do DataGridView
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Verifica se a linha é válida e não é a última linha (linha de nova entrada)
            If Not row.IsNewRow Then
                ' Converte o valor da coluna "Valor" para um número e soma ao total
                total += Double.Parse(row.Cells("Valor").Value.ToString(), CultureInfo.InvariantCulture)
            End If
        Next

        ' Exibe o total no label
        LabelvtotalPix.Text = FormatNumber(total)
        ' With no columns, Count - 1 is -1 and throws; the exception is ignored.
        Try
            'Esta é a última posição do seu DataGridView independentemente do conteudo:
            DataGridView1.Columns(DataGridView1.Columns.Count - 1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        Catch ex As Exception

        End Try 'Preenche toda a célula.

    End Sub

    ''' <summary>
    ''' Every tick (2000 ms per the designer) copies the shared values left by the last API call
    ''' into the boxes and saves them to settings. The timer only runs after a token is requested.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        TextBoxToken.Text = TokenRec 'Preenche cada textBox com o valor armazenado em cada variável publica
        TextBox1Status.Text = StatusRec
        TextBoxTxtId.Text = TxtIdRec
        TextBox3PixCopiaECola.Text = TxtCopiaEColaRec

        My.Settings.TokenPix = TextBoxToken.Text 'salva os valores preenchido em cada textbox no respectivo name do conteudo da textbox() 
        My.Settings.StatusPix = TextBox1Status.Text
        My.Settings.TxIdPix = TextBoxTxtId.Text
        My.Settings.CopiaColaPix = TextBox3PixCopiaECola.Text

        My.Settings.Save() 'salva as informações 
        My.Settings.Reload() 'atualiza o formulario com as ultimas informações 
    End Sub

    Private Sub FrmCfPix_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UrlBaseSicredi = My.Settings.PixUrlBaseSicredi
        TextBoxToken.Text = My.Settings.TokenPix
        TextBox1Status.Text = My.Settings.StatusPix
        TextBoxTxtId.Text = My.Settings.TxIdPix
        TextBox3PixCopiaECola.Text = My.Settings.CopiaColaPix

        ' Seeds the shared variables from saved settings, so a charge can be queried with the last
        ' TxId without requesting a token again.
        TokenRec = TextBoxToken.Text
        StatusRec = TextBox1Status.Text
        TxtIdRec = TextBoxTxtId.Text
        TxtCopiaEColaRec = TextBox3PixCopiaECola.Text

    End Sub

    Private Sub Button1Config_Click(sender As Object, e As EventArgs) Handles Button1Config.Click
        Config.ShowDialog()
        Config.Close()
        client_id1 = My.Settings.PixClienteIdCredencOAuth
        client_secret1 = My.Settings.PixClienteSecret
    End Sub

    Private Sub Button1Sair_Click(sender As Object, e As EventArgs) Handles Button1Sair.Click
        Me.Close()
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        cert1 = New X509Certificate2(My.Settings.PixCaminhoCerficadoPfx, My.Settings.PixSenhaCertificadoPfx)
        Await ObterInformacoesWebhookPix(cert1)
        MessageBox.Show(DadosRec)
    End Sub
End Class
