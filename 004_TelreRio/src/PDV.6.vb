' Event handlers for the point-of-sale form: they connect its menu items, buttons and sale grid to
' other dialogs, to persisted user settings and to two printed slips. Many handlers either open
' another form with ShowDialog and then Close it, or copy or flip a value in My.Settings and then
' call Save and Reload so the choice survives a restart. The grid handlers either send focus back
' to ProdutoTextBox or unlock cell editing. Two PrintPage handlers draw an order slip and a Pix
' receipt at fixed coordinates from the form's text boxes and from TabFinalizaVendaPDV.
Imports System.Net.Mail
Imports Microsoft.Reporting.WinForms
Imports TelreRio.TabFinalizaVendaPDV
Imports TelreRio.TabDescItem
Imports MetroFramework
Imports Microsoft.VisualBasic.FileIO

Partial Public Class PDV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When TipoLeitora is "AVANÇADA" the grid never keeps focus: focus goes straight to
    ''' ProdutoTextBox with its text selected, so the next scan replaces the old code instead of
    ''' being appended to it. Any other value leaves focus on the grid.
    ''' </summary>
    Private Sub TAB_VENDA_PRODUTOSDataGridView_GotFocus(sender As Object, e As EventArgs) Handles TAB_VENDA_PRODUTOSDataGridView.GotFocus
        If My.Settings.TipoLeitora = "AVANÇADA" Then
            ProdutoTextBox.Focus()
            ProdutoTextBox.SelectAll()
        End If

    End Sub

#Region "Botões Automatizados PDV"

    Private Sub EncerraCaixaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncerraCaixaToolStripMenuItem.Click
        ' PerformClick runs BTNVendedor's own Click handler, so this menu item and the button
        ' share one code path.
        BTNVendedor.PerformClick()
    End Sub

    Private Sub SonsDoSistemaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SonsDoSistemaToolStripMenuItem.Click
        ReproduzSom()
    End Sub

    Private Sub CAIXAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CAIXAToolStripMenuItem.Click
        ' ShowDialog blocks until the user dismisses CaixaPDV, and Close then runs on the same
        ' default instance; later handlers follow this same pattern.
        CaixaPDV.ShowDialog()
        CaixaPDV.Close()

    End Sub

    Private Sub VisualizarImpressaoToolStripMenuItem_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles VisualizarImpressaoToolStripMenuItem.Click
        PrintPreviewDialogImpMod.ShowDialog()
    End Sub

    Private Sub TAB_VENDA_PRODUTOSDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TAB_VENDA_PRODUTOSDataGridView.MouseDoubleClick
        ' Double-clicking unlocks the grid for editing; nothing in this class sets ReadOnly back
        ' to True.
        TAB_VENDA_PRODUTOSDataGridView.ReadOnly = False
    End Sub

    Private Sub TAB_VENDA_PRODUTOSDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles TAB_VENDA_PRODUTOSDataGridView.KeyUp
        ' The Home key unlocks editing the same way. It is checked on KeyUp, so it acts once the
        ' key is released.
        If e.KeyCode = Keys.Home Then
            TAB_VENDA_PRODUTOSDataGridView.ReadOnly = False
        End If
    End Sub

    Private Sub VisualizaImpressao80A4ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VisualizaImpressao80A4ToolStripMenuItem.Click
        NotaVendaA4.ShowDialog()
        NotaVendaA4.Close()
    End Sub

    Private Sub OBSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OBSToolStripMenuItem.Click
        ObsPdv.ShowDialog()
        ObsPdv.Close()
    End Sub

    Private Sub MetroComboBoxFolhaImpressao_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MetroComboBoxFolhaImpressao.SelectedIndexChanged

        ' Save writes the user settings to disk and Reload reads them back, so later reads see the
        ' stored sheet choice.
        My.Settings.FolhaImpressaoPrazo = MetroComboBoxFolhaImpressao.Text

        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub ButtonDescItem_Click(sender As Object, e As EventArgs) Handles ButtonDescItem.Click

        ' Item discounts are allowed only while the status text is exactly "EM ANDAMENTO"; any
        ' other text, including empty, shows the completed-sale message.
        If StatusVendaOrcPreVendaTextBox.Text <> "EM ANDAMENTO" Then
            MessageBox.Show("Venda ja Concluida!")
        Else
            ' Button1 stays disabled while the discount dialog or VerificarItemSalvo runs. There
            ' is no Finally, so an exception in either leaves it disabled.
            Button1.Enabled = False
            ' The discount dialog opens only when LabeliTEMCorr reads "OK"; otherwise
            ' VerificarItemSalvo is called instead.
            If LabeliTEMCorr.Text = "OK" Then
                TabDescItem.ShowDialog()
                TabDescItem.Close()
            Else
                VerificarItemSalvo()
            End If
            Button1.Enabled = True
        End If
        ProdutoTextBox.Focus()
    End Sub
    Private Sub IMPRIMIRVENDAATUALToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IMPRIMIRVENDAATUALToolStripMenuItem.Click
        ' The receipt is printed first. The status is then set to CONCLUIDA before the sale, its
        ' items and its receivables are saved, so those three calls see the completed status. The
        ' success message appears only if all four calls return without throwing.
        Imprime40ImpMod()
        StatusVendaOrcPreVendaTextBox.Text = "CONCLUIDA"
        GravarVEnda()
        SalvarItens()
        SalvarReceber()
        MessageBox.Show("Sucesso na impressão da venda atual")
    End Sub
    Private Sub ButtonFromaPag_Click(sender As Object, e As EventArgs) Handles ButtonFromaPag.Click

        MudarFormaDePagamamentoToolStripMenuItem.PerformClick()

    End Sub

    Private Sub MudarFormaDePagamamentoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MudarFormaDePagamamentoToolStripMenuItem.Click

        ' A method other than DINHEIRO first offers a switch back to cash, and answering No opens
        ' TabCriaFormas instead. When the method is already DINHEIRO, the dialog opens directly.
        If ButtonFromaPag.Text <> "DINHEIRO" Then
            Dim x As Integer
            ' MessageBox.Show returns a DialogResult that is stored as its Integer value, so the
            ' comparison with DialogResult.Yes below works on that number.
            x = MessageBox.Show("Mudar forma de pagamento pra dinheiro?", "Mensagem!", MessageBoxButtons.YesNo,
                            MessageBoxIcon.Exclamation)
            If x = DialogResult.Yes Then
                ButtonFromaPag.Text = "DINHEIRO"
            Else
                TabCriaFormas.ShowDialog()
                TabCriaFormas.Close()
            End If
        Else
            TabCriaFormas.ShowDialog()
            TabCriaFormas.Close()
        End If
        ProdutoTextBox.Focus()
    End Sub

    Private Sub BaixaDeEstoqueSQLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BaixaDeEstoqueSQLToolStripMenuItem.Click

        ' The nested check simply inverts the Boolean: True becomes False and False becomes True.
        ' The same toggle is used for NaoPerguntarAcumulaItemVenda, ModoMercado and
        ' BloquearAtacado.
        If My.Settings.BaixaEstoquePeloSqlServer = True Then
            My.Settings.BaixaEstoquePeloSqlServer = False
        Else
            If My.Settings.BaixaEstoquePeloSqlServer = False Then
                My.Settings.BaixaEstoquePeloSqlServer = True
            End If
        End If
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        ' Label14 and Label13 both open the same user screen.
        TelaUsuario.ShowDialog()
        TelaUsuario.Close()
    End Sub

    Private Sub CheckBoxGravarFim_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGravarFim.CheckedChanged

        ' CheckedChanged also fires when Checked is set from code, so any such assignment saves
        ' the setting too.
        My.Settings.GravarVendasFim = CheckBoxGravarFim.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub AcumulaQuantidadeToolStripMenuItem_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles AcumulaQuantidadeToolStripMenuItem.Click
        If My.Settings.NaoPerguntarAcumulaItemVenda = True Then
            My.Settings.NaoPerguntarAcumulaItemVenda = False
        Else
            If My.Settings.NaoPerguntarAcumulaItemVenda = False Then
                My.Settings.NaoPerguntarAcumulaItemVenda = True
            End If
        End If
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub CheckBoxEstoque_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxEstoque.CheckedChanged

        ' The checkbox state is copied straight into BloqueiaiTemSemEstoque and saved at once.
        My.Settings.BloqueiaiTemSemEstoque = CheckBoxEstoque.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        TelaUsuario.ShowDialog()
        TelaUsuario.Close()
    End Sub

    Private Sub CriaçãoEFormasDePagamentoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CriaçãoEFormasDePagamentoToolStripMenuItem.Click
        ' The dialog opens modal here, as from the payment-method button, and is closed
        ' afterwards.
        TabCriaFormas.ShowDialog()
        TabCriaFormas.Close()
    End Sub

    Private Sub QuantidadeTextBox_TextChanged(sender As Object, e As EventArgs) Handles QuantidadeTextBox.TextChanged

    End Sub

    Private Sub PrintPedido_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintPedido.PrintPage

        Dim VendaTexto7 As New Font("Arial", 7, FontStyle.Regular)
        Dim VendaTextoGB As New Font("Arial", 8, FontStyle.Bold)

        ' The header font comes from the settings, so it is not disposed here; only the two fonts
        ' created in this handler are disposed at the end.
        Dim tamanhoLogotipo1 As Font = My.Settings.FonteEmitenteImpressao

        Dim valorAltura As Integer = 235

        If My.Settings.Impressaodetalhada = False Then
            valorAltura = 160
            If NomeCliVendaTextBox.Text <> "" Then
                valorAltura = 235
            End If
        End If

        Dim DISTLOGO As Integer = My.Settings.DistanciaTextoY
        ' Every line on the slip is drawn at an offset from LocalTextoCabecalho, so this one
        ' setting moves the whole slip. For example, a value of 20 puts the trade name at y 10,
        ' the address at 40, the customer at 95, the sale value at 130 and the signature line at
        ' 220.
        Dim LOGOTIPO1 As Integer = My.Settings.LocalTextoCabecalho

        e.Graphics.DrawString(FantasiaEmitenteTextBox.Text, tamanhoLogotipo1, System.Drawing.Brushes.Black, 5, LOGOTIPO1 - 10)
        e.Graphics.DrawString(LogradouroEmitenteTextBox.Text, VendaTexto7, System.Drawing.Brushes.Black, 5, LOGOTIPO1 + 20)
        e.Graphics.DrawString("BAIRRO: " + BairroEmitenteTextBox.Text + "Nº.: " + NumeroEmitenteTextBox.Text, VendaTexto7, System.Drawing.Brushes.Black, 5, LOGOTIPO1 + 30)
        e.Graphics.DrawString(MunicipioEmitenteTextBox.Text + " FONE: " + Fone1EmitenteTextBox.Text, VendaTexto7, System.Drawing.Brushes.Black, 5, LOGOTIPO1 + 40)

        ' The date and time printed after the rule line are those at print time, not the sale
        ' time.
        e.Graphics.DrawString("__________________________________________________" + (DateTime.Now).ToString, VendaTexto7, Brushes.Black, 5, LOGOTIPO1 + 55)

        e.Graphics.DrawString("CLIENTE: " + NomeCliVendaTextBox.Text, VendaTextoGB, System.Drawing.Brushes.Black, 5, LOGOTIPO1 + 75)

        ' FormatNumber converts the subtotal text using the current culture's number format; text
        ' that is not numeric raises an exception out of this handler.
        e.Graphics.DrawString("VALOR VENDA " + FormatNumber(SubTotalVendaTextBox.Text), tamanhoLogotipo1, System.Drawing.Brushes.Black, 5, LOGOTIPO1 + 110)

        e.Graphics.DrawString("PED: " + PedidoVendaTextBox.Text, tamanhoLogotipo1, Brushes.Black, 5, LOGOTIPO1 + 150)
        e.Graphics.DrawString("ASS:__________________________________________________" + (DateTime.Now).ToString, VendaTexto7, Brushes.Black, 5, LOGOTIPO1 + 200)

        VendaTexto7.Dispose()
        VendaTextoGB.Dispose()

    End Sub

    Private Sub PrecoUnitarioTextbox_TextChanged(sender As Object, e As EventArgs) Handles PrecoUnitarioTextbox.TextChanged

    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Try
            ' Any exception raised while opening or closing the NF-e update dialog is shown as a
            ' message and is not rethrown.
            AtualizarNFe.ShowDialog()
            AtualizarNFe.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ModoMercadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ModoMercadoToolStripMenuItem.Click

        If My.Settings.ModoMercado = True Then
            My.Settings.ModoMercado = False
        Else
            If My.Settings.ModoMercado = False Then
                My.Settings.ModoMercado = True
            End If
        End If
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub SomarImpostoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SomarImpostoToolStripMenuItem.Click

        ' The tax total is only displayed as text; nothing is added here.
        MessageBox.Show(ImpostosVendaTextBox.Text)

    End Sub

    Private Sub BloquearAtacadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BloquearAtacadoToolStripMenuItem.Click

        If My.Settings.BloquearAtacado = True Then
            My.Settings.BloquearAtacado = False
        Else
            If My.Settings.BloquearAtacado = False Then
                My.Settings.BloquearAtacado = True
            End If
        End If
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub TesteQtdToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TesteQtdToolStripMenuItem.Click
        ' The quantity field is cleared before LancarItens runs, so the item is entered with an
        ' empty quantity.
        QuantidadeTextBox.Text = ""
        LancarItens()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' se a tecla enter for pressionada
        If e.KeyCode = Keys.Enter Then

            Try

                ' Enter loads a past order by the number typed here. CInt rejects empty or
                ' non-numeric text, and the Catch shows that error as a message, so nothing
                ' loads. If the header fill fails, the items fill below is skipped.
                Me.TAB_VENDATableAdapter.FillPEDIDOVENDAPRODUTO(Me._OBSATODataSet.TAB_VENDA, CInt(TextBox1.Text))

                ' The items are loaded with the same order number, after the header load above.
                Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, CInt(TextBox1.Text))

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

    Private Sub EncerrarCaixaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EncerrarCaixaToolStripMenuItem.Click
        ' NivelTextBox.Text is compared with 2 by converting the text to a number, and text that
        ' is not numeric throws. A level of "1" needs authorization through LoginAutorizavb, while
        ' "3" goes straight to entering the closing amount.
        If NivelTextBox.Text < 2 Then
            ' BTNVendedor is disabled only while the authorization dialog is open.
            BTNVendedor.Enabled = False
            LoginAutorizavb.ShowDialog()
            LoginAutorizavb.Close()
            BTNVendedor.Enabled = True
        Else
            InformaValorFechamento.ShowDialog()
            InformaValorFechamento.Close()
        End If
    End Sub


#End Region

    ''' <summary>
    ''' The Pix receipt takes the paid amount and the transaction id from the TabFinalizaVendaPDV
    ''' default instance, so it prints whatever that form currently holds. The same id is printed as
    ''' both the transaction id and the authentication code.
    ''' </summary>
    Private Sub PrintDocumentPix_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocumentPix.PrintPage

        Dim PixTexto13B As New Font("Arial", 13, FontStyle.Bold)
        Dim PixTexto18B As New Font("Arial", 18, FontStyle.Bold)
        Dim PixTexto7B As New Font("Arial", 7, FontStyle.Bold)
        Dim PixTexto8B As New Font("Arial", 8, FontStyle.Bold)
        e.Graphics.DrawString("Comprovante de Pix ", PixTexto13B, Brushes.Black, 5, 30)
        e.Graphics.DrawString("Valor: " + TabFinalizaVendaPDV.TextBoxValorPago.Text, PixTexto18B, Brushes.Black, 5, 70)
        ' CStr(TimeOfDay) gives only the time, so the line reads as the date, a hyphen, then the
        ' current time.
        e.Graphics.DrawString("Realizado em: " + (Date.Now).ToString("dd/MM/yyyy-") + CStr(TimeOfDay), PixTexto7B, Brushes.Black, 5, 100)
        e.Graphics.DrawString("Nome do Solicitante: " + NomeEmitenteTextBox.Text, PixTexto8B, Brushes.Black, 5, 130)
        e.Graphics.DrawString("Id da transação: " & TabFinalizaVendaPDV.txtidrecf, PixTexto8B, Brushes.Black, 5, 160)
        e.Graphics.DrawString("Autenticação Eletrônica: " & TabFinalizaVendaPDV.txtidrecf, PixTexto8B, Brushes.Black, 5, 250)
        e.Graphics.DrawString("Número Controle: " + LabelPedidodaVenda.Text, PixTexto8B, Brushes.Black, 5, 280)
        e.Graphics.DrawString("Emitido em: " + (Date.Now).ToString("dd/MM/yyyy-") + CStr(TimeOfDay), PixTexto8B, Brushes.Black, 5, 310)
        ' The fixed footer text is broken with vbCrLf, so DrawString puts each part on its own
        ' line from y 360 down.
        e.Graphics.DrawString("* O comprovante acima foi identificado no " & vbCrLf &
"nosso Aplicativo Sicredi pelo sistema " & vbCrLf &
"de integração Nexo Integrações conforme " & vbCrLf &
"as condições especificadas neste comprovante." & vbCrLf &
"* Os dados digitados são de " & vbCrLf &
"responsabilidade do usuário." & vbCrLf &
"Serviços por telefone 3003 4770 " & vbCrLf &
"(Capitais e Regiões Metropolitanas) " & vbCrLf &
"/ 0800 724 4770 (Demais Regiões)" & vbCrLf &
"SAC 800 724 7220 / " & vbCrLf &
"Ouvidoria 0800 646 25 19",
PixTexto8B, Brushes.Black, 5, 360)

        PixTexto13B.Dispose()
        PixTexto18B.Dispose()
        PixTexto7B.Dispose()
        PixTexto8B.Dispose()


    End Sub

    Private Sub PixToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PixToolStripMenuItem.Click

        ' Print sends the page straight to the document's printer with no preview. The handler
        ' above never sets HasMorePages, so exactly one page is printed.
        PrintDocumentPix.Print()

    End Sub

    Private Sub RemotoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemotoToolStripMenuItem.Click


        ' TopMost is turned off so the remote window can appear above this form; it is not turned
        ' back on here.
        Me.TopMost = False
        ' Each click creates a new, non-modal instance, so repeated clicks open more than one
        ' window.
        Dim abrir As New FrmClienteRemoto
        abrir.Show()

    End Sub

    Private Sub BancoDoBrasilToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BancoDoBrasilToolStripMenuItem.Click

        ' Each bank menu item opens its own configuration form modally and closes it afterwards.
        FrmConfigPixBB.ShowDialog()
        FrmConfigPixBB.Close()

    End Sub

    Private Sub SicrediToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SicrediToolStripMenuItem.Click

        Config.ShowDialog()
        Config.Close()

    End Sub


End Class
