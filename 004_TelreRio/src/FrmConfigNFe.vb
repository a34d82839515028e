' Form for editing the NFC-e, printing, sales, certificate and Pix options of the point of sale,
' which are kept in My.Settings. On load, each setting is copied into a matching control. The
' Salvar button and the save menu item both lead to SalvarConfiguração, which copies the controls
' back, persists them, confirms and closes the form. Closing through Escape or Sair skips that
' step, so edits are dropped. Clicking the font combo is the exception: it persists the chosen
' font at once and asks the PDV form to show a print preview with it.
Partial Public Class FrmConfigNFe
    Inherits System.Windows.Forms.Form

    Private Sub FrmConfigNFe_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        CheckBox1Diversos.Checked = My.Settings.HabilitaDiversos

        ComboBoxAmbiente.Text = My.Settings.AmbienteNFCe
        ComboBoxUF.Text = My.Settings.UF_FG_NFe

        ComboBoxModelo.Text = My.Settings.ModNFCe
        ComboBoxAutorizador.Text = My.Settings.AutorizacaoNFCe
        ComboBoxRetAutorizador.Text = My.Settings.RetAutorizacaoNFCe


        ' Unlike its neighbours, this normalises the combo's current text (uppercased, trimmed,
        ' cleaned by LimparCaracteres) rather than reading a setting, so it keeps whatever value
        ' the designer put in the control.
        ComboBoxCasasDec.Text = ComboBoxCasasDec.Text.ToUpper.Trim.LimparCaracteres

        TextBoxNumNFceEmitido.Text = My.Settings.NumNFCe

        ComboBoxConsultaURL.Text = My.Settings.URLConsultaConfigNFce
        ComboBoxCSC.Text = My.Settings.CSCEmpresaConfNFCe
        TextBoxSenhaCert.Text = My.Settings.SenhaCertificado
        TextBoxSerialNumber.Text = My.Settings.SerialNumberCertificado
        ComboBoxTeclaFinalizar.Text = My.Settings.TeclaFinalizar
        CheckBoxAbilitaAlterPreco.Checked = My.Settings.AbilitaAlteracaoQtdPreco
        CheckBoxFiltrarItensConsulta.Checked = My.Settings.FiltrarItensConsulta



        CheckBoxImprressaoMod.Checked = My.Settings.ImpressaoMode
        CheckBoxPedirVendedorFinalizarVenda.Checked = My.Settings.PedirVendedorNaFinalizacao
        ComboBoxTipoPedido.Text = My.Settings.TipodePedido
        ComboBoxLeitora.Text = My.Settings.TipoLeitora
        ComboBoxSerie.Text = My.Settings.SerieNFCe
        ComboBoxSerieContigencia.Text = My.Settings.SerieContigencia
        TextBox1Linhas.Text = My.Settings.EspacoLinas

        CheckBoxImpressaoGenerica.Checked = My.Settings.ImpressaoGenerica
        CheckBoxImpressaoPersonalizada.Checked = My.Settings.ImpressaoPersonalizada
        CheckBoxGaveta.Checked = My.Settings.AbilitaGaveta

        ' The combo's Font is the only place the printing font lives on this form, and it shows a
        ' sample of the font as well; SalvarConfiguração reads it back from the same property.
        ComboBox1.Font = My.Settings.FonteEmitenteImpressao

        CheckBox1Detalhado.Checked = My.Settings.Impressaodetalhada
        TextBoxFimDoc.Text = My.Settings.FimDoc

        CheckBox1AcusarVendaSemLancarSup.Checked = My.Settings.AcusarVendaSemAbertura

        TextBox1Cartao.Text = My.Settings.TaxaCartao
        TextBoxCrediario.Text = My.Settings.TaxaCrediario
        TextBox1TaxaOutros.Text = My.Settings.TaxaOutros
        CheckBox1AtualizaControlePeloNome.Checked = My.Settings.AtualizaControleReceber
        CheckBoxRepararDadosIncializar.Checked = My.Settings.RepararDadosNoIncializar

        ' Banco 
        TxtDevAplicationKey.Text = My.Settings.PixDevAplicationKey
        TxtClienteIdCredencOAuth.Text = My.Settings.PixClienteIdCredencOAuth
        TxtClienteSecret.Text = My.Settings.PixClienteSecret
        ' If these radios share a container, checking one clears the others, so when more than one
        ' of these settings is True, the last assignment decides which stays checked.
        RadioPixBtstatico.Checked = My.Settings.PixStatico
        RadioBtDinamico.Checked = My.Settings.PixDinamico
        CheckBox1PermiteCancel.Checked = My.Settings.PermitirRemoto
        RadioButtonBrasil.Checked = My.Settings.BancoBrasilPix

        RadioButton1Sicredi.Checked = My.Settings.BancoSicrediPix

        TextBox1Tempo.Text = My.Settings.SegundosPix

        ' GroupBox8 is enabled only while RadioButtonCalcularDaTabelaNCM is checked; at load that
        ' radio still holds its designer state, because no setting is applied to it.
        If RadioButtonCalcularDaTabelaNCM.Checked = False Then
            GroupBox8.Enabled = False
        Else
            GroupBox8.Enabled = True
        End If

        Try
            ' An error from listing the certificates, or a saved index outside the list (for
            ' example 3 when only two certificates exist), lands in the Catch. The rest of the
            ' form stays usable after the message.
            ComboBoxCertificado.DataSource = CertificadoDigital.ListaCertificado()
            ComboBoxCertificado.SelectedIndex = My.Settings.CertificadoInstalado
        Catch ex As Exception
            MessageBox.Show(ex.Message & "   Certificado digital não encontrado")
        End Try

    End Sub

    Private Sub SalvarConfiguração()

        ' The certificate is stored by its position in the list, so restoring it depends on
        ' ListaCertificado returning the certificates in the same order next time.
        My.Settings.CertificadoInstalado = ComboBoxCertificado.SelectedIndex
        My.Settings.AmbienteNFCe = ComboBoxAmbiente.Text
        My.Settings.UF_FG_NFe = ComboBoxUF.Text

        My.Settings.ModNFCe = ComboBoxModelo.Text
        My.Settings.AutorizacaoNFCe = ComboBoxAutorizador.Text
        My.Settings.RetAutorizacaoNFCe = ComboBoxRetAutorizador.Text

        My.Settings.URLConsultaConfigNFce = ComboBoxConsultaURL.Text
        My.Settings.CSCEmpresaConfNFCe = ComboBoxCSC.Text
        My.Settings.SenhaCertificado = TextBoxSenhaCert.Text
        My.Settings.SerialNumberCertificado = TextBoxSerialNumber.Text
        My.Settings.TeclaFinalizar = ComboBoxTeclaFinalizar.Text
        My.Settings.AbilitaAlteracaoQtdPreco = CheckBoxAbilitaAlterPreco.Checked
        My.Settings.FiltrarItensConsulta = CheckBoxFiltrarItensConsulta.Checked


        My.Settings.ImpressaoMode = CheckBoxImprressaoMod.Checked
        My.Settings.PedirVendedorNaFinalizacao = CheckBoxPedirVendedorFinalizarVenda.Checked
        My.Settings.TipodePedido = ComboBoxTipoPedido.Text
        My.Settings.TipoLeitora = ComboBoxLeitora.Text

        My.Settings.SerieNFCe = ComboBoxSerie.Text
        My.Settings.SerieContigencia = ComboBoxSerieContigencia.Text

        My.Settings.EspacoLinas = TextBox1Linhas.Text

        My.Settings.ImpressaoGenerica = CheckBoxImpressaoGenerica.Checked
        My.Settings.ImpressaoPersonalizada = CheckBoxImpressaoPersonalizada.Checked
        My.Settings.AbilitaGaveta = CheckBoxGaveta.Checked

        My.Settings.FonteEmitenteImpressao = ComboBox1.Font

        My.Settings.Impressaodetalhada = CheckBox1Detalhado.Checked

        My.Settings.FimDoc = TextBoxFimDoc.Text

        My.Settings.HabilitaDiversos = CheckBox1Diversos.Checked
        My.Settings.AcusarVendaSemAbertura = CheckBox1AcusarVendaSemLancarSup.Checked

        My.Settings.TaxaCartao = TextBox1Cartao.Text
        My.Settings.TaxaCrediario = TextBoxCrediario.Text
        My.Settings.TaxaOutros = TextBox1TaxaOutros.Text
        My.Settings.AtualizaControleReceber = CheckBox1AtualizaControlePeloNome.Checked
        My.Settings.RepararDadosNoIncializar = CheckBoxRepararDadosIncializar.Checked


        ' DADOS Do PIX


        My.Settings.PixDevAplicationKey = TxtDevAplicationKey.Text
        My.Settings.PixClienteIdCredencOAuth = TxtClienteIdCredencOAuth.Text
        My.Settings.PixClienteSecret = TxtClienteSecret.Text
        My.Settings.PixStatico = RadioPixBtstatico.Checked
        My.Settings.PixDinamico = RadioBtDinamico.Checked

        My.Settings.PermitirRemoto = CheckBox1PermiteCancel.Checked

        My.Settings.BancoSicrediPix = RadioButton1Sicredi.Checked
        My.Settings.BancoBrasilPix = RadioButtonBrasil.Checked

        My.Settings.SegundosPix = TextBox1Tempo.Text


        ' Save writes the values to the user settings store; Reload then re-reads them from there,
        ' so other forms that read My.Settings see the stored values.
        My.Settings.Save()
        My.Settings.Reload()


        MessageBox.Show("Configuração Salva!", "Mensagem", MessageBoxButtons.OK, MessageBoxIcon.Question)
        ' Closing right after confirming means a save always ends the dialog, and nothing else can
        ' be edited after it.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written here; controls only reach My.Settings through SalvarConfiguração.
    ''' </summary>
    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub SalvarConfiguraçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvarConfiguraçãoToolStripMenuItem1.Click

        SalvarConfiguração()

    End Sub


    Private Sub FrmConfigNFe_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' Escape discards edits just like Sair. The form receives key presses made while a child
        ' control has focus only if KeyPreview is on.
        If e.KeyCode = Keys.Escape Then

            Me.Close()

        End If
    End Sub

    Private Sub ButtonSalvar_Click(sender As Object, e As EventArgs) Handles ButtonSalvar.Click

        ' Routing through the menu item's PerformClick keeps a single save path,
        ' SalvarConfiguração, for both the button and the menu.
        SalvarConfiguraçãoToolStripMenuItem1.PerformClick()

    End Sub

    ''' <summary>
    ''' Selection changes here have no immediate effect; the value is only read when saving.
    ''' </summary>
    Private Sub ComboBoxAmbiente_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAmbiente.SelectedIndexChanged

    End Sub


    Private Sub CheckBoxAbilitaAlterPreco_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxAbilitaAlterPreco.CheckedChanged



    End Sub

    ''' <summary>
    ''' A new data-access object is created on every click, and there is no Try here, so any error
    ''' from AlterarTabela reaches the click event unhandled.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Alterar o banco de dados
        Dim dao As New SqlServer2014
        dao.AlterarTabela()

    End Sub

    ''' <summary>
    ''' This handler persists the combo's current font right away, separate from the full save.
    ''' </summary>
    Private Sub FonteToolStripMenuItem_Click(sender As Object, e As EventArgs)

        My.Settings.FonteEmitenteImpressao = ComboBox1.Font
        My.Settings.Save()
        My.Settings.Reload()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The chosen font is saved before the user confirms it, because the PDV preview reads it from
    ''' My.Settings. Cancelling the first dialog changes nothing.
    ''' </summary>
    Private Sub ComboBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBox1.MouseClick

        Dim FontDialog1 As New FontDialog

        If FontDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        My.Settings.FonteEmitenteImpressao = FontDialog1.Font
        My.Settings.Save()
        My.Settings.Reload()
        ComboBox1.Font = FontDialog1.Font

        MessageBox.Show(" Abrindo Exemplo!")
        ' The preview is started by clicking the PDV form's menu item, so it uses the font that
        ' was just persisted.
        PDV.VisualizarImpressaoToolStripMenuItem.PerformClick()

        ' MessageBox.Show returns a DialogResult, which is kept here as an Integer and compared
        ' against DialogResult.Yes.
        Dim result As Integer = MessageBox.Show("Gravar?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If result = DialogResult.Yes Then

            My.Settings.FonteEmitenteImpressao = FontDialog1.Font
            My.Settings.Save()
            My.Settings.Reload()

            ' Yes closes the whole configuration form, and any other unsaved edits on it are lost.
            Me.Close()

        Else
            ' Answering No opens the dialog again. Cancelling it leaves the first font saved,
            ' while OK saves and previews the new one without asking again.
            If FontDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

            My.Settings.FonteEmitenteImpressao = FontDialog1.Font
            My.Settings.Save()
            My.Settings.Reload()
            ComboBox1.Font = FontDialog1.Font

            MessageBox.Show(" Abrindo Exemplo!")
            PDV.VisualizarImpressaoToolStripMenuItem.PerformClick()
        End If


    End Sub

    Private Sub CheckBox1Diversos_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1Diversos.CheckedChanged

    End Sub

    Private Sub RadioBtDinamico_CheckedChanged(sender As Object, e As EventArgs) Handles RadioBtDinamico.CheckedChanged

    End Sub

    Private Sub CheckBox1PermiteCancel_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1PermiteCancel.CheckedChanged



    End Sub
End Class
