' Handles the sales-record screen: editing or cancelling a stored sale, filtering the sales grid
' by sent, unsent or marked receipts, reprinting, and sending or cancelling NFC-e receipts through
' the tax authority's event web service. Most actions follow one path. They reload the order in
' PedidoVendaTextBox into the PDV form's dataset (header, products, receivables), change PDV's
' status boxes, save through PDV's save methods, and then recompute with VerificaSituacaoVenda and
' Somar. This form's own TAB_VENDA and TAB_VENDA_PRODUTOS tables are written by SalvarVenda and
' Salvaitem. The sale acted on is whatever row the bound text boxes currently show, so the grid
' selection decides the target, and grid refills are followed by PINTARGRID.
Imports NFe.Components
Imports NFe.Service
Imports NFe.Service.NFeRecepcaoEvento
Imports System.Xml
Imports NFe.Classes.Servicos.RecepcaoEvento
Imports System.Security.Cryptography.X509Certificates

Partial Public Class Registros
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reopens a stored sale for editing. The level text is converted to a number for the
    ''' comparison, so levels below 3 are refused before anything changes.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        'ALTERAR VENDA ENVIADA

        If PDV.NivelTextBox.Text < 3 Then
            MessageBox.Show("Nível não permitido procure a gerência!")
            Exit Sub
        End If

        Dim item As Integer
        ' MessageBox.Show returns a DialogResult, and Yes is 6 there just as vbYes is 6, so the
        ' Select Case below matches the button pressed.
        item = MessageBox.Show("Tem certeza que deseja alterar esse pedido?", "Mensagem", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        Select Case item

            Case vbYes

                ' Quotes ("ORCAMENTO") moved no stock, so only real sales get the stock reversal
                ' from AlteraVendaBaixaEstoque.
                If TipoVendaTextBox.Text = "ORCAMENTO" Then
                Else
                    Dim venda As New SqlServer2014

                    'Tabela Produto
                    venda.AlteraVendaBaixaEstoque(PedidoVendaTextBox.Text)
                End If

                ' The order is reloaded into PDV first so that the status changes and saves below
                ' apply to this order's rows rather than to whatever PDV had loaded.
                PDV.TAB_VENDATableAdapter.FillPedido(PDV._OBSATODataSet.TAB_VENDA, Me.PedidoVendaTextBox.Text)
                PDV.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_VENDA_PRODUTOS, Me.PedidoVendaTextBox.Text)
                PDV.TAB_RECEBERTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_RECEBER, Me.PedidoVendaTextBox.Text)
                'STATUS DA VENDA
                PDV.StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO"
                ' The sale header is saved as "EM ANDAMENTO" before the receivables are marked
                ' "ALTERADA" and saved, and only then are the situation and totals recomputed from
                ' the reloaded rows.
                PDV.GravarVEnda()
                PDV.StatusReceberTextBox.Text = "ALTERADA"
                PDV.SalvarReceber()

                'Situação da Venda
                PDV.VerificaSituacaoVenda()

                'ATUALIZAR OS TOTAIS
                PDV.Somar()

                'Gravar Pagamentos
                AlterarPagamentos()

                Me.Close()
                PDV.ProdutoTextBox.Focus()
                Me.Close()

            Case vbNo

        End Select

    End Sub

    ''' <summary>
    ''' Sends the current receipt automatically. Authorized receipts are refused, and an unmarked
    ''' row closes the sending and progress forms instead. Otherwise the order is reloaded into PDV,
    ''' and EnviaCupomNFCe is opened and its send button clicked from code.
    ''' </summary>
    Sub EnvioAutomaticoCupons()
        If TipoVendaTextBox.Text = "VENDA ELETRÔNICA" Then
            MessageBox.Show("Esse cupom ja está autorizado pela sefaz!", "MEnsagem!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If SelecVendaTextBox.Text <> "SIM" Then
            EnviaCupomNFCe.Close()
            frmProcess.Close()
            Exit Sub
        End If
        ' The button stays disabled until Button6 re-enables it after listing marked sales, so
        ' each automatic send needs the marked list refreshed first.
        ButtonNFceAutomatico.Enabled = False

        ' The fills run on the UI thread, so the repeated Refresh calls are what repaint the
        ' progress window between steps.
        Dim Proces As New TabProcessamento
        Proces.Show()
        Proces.Refresh()
        Proces.Refresh()
        'ATUALIZAR VENDAS
        PDV.TAB_VENDATableAdapter.FillPedido(PDV._OBSATODataSet.TAB_VENDA, Me.PedidoVendaTextBox.Text)
        Proces.Refresh()
        PDV.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_VENDA_PRODUTOS, Me.PedidoVendaTextBox.Text)
        Proces.Refresh()
        PDV.TAB_RECEBERTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_RECEBER, Me.PedidoVendaTextBox.Text)
        Proces.Refresh()
        PDV.VerificaSituacaoVenda()
        PDV.Somar()
        Proces.Refresh()
        Proces.Close()
        EnviaCupomNFCe.Show()
        EnviaCupomNFCe.Button1.PerformClick()
    End Sub
    Private Sub ButtonNFceAutomatico_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNFceAutomatico.Click
        EnvioAutomaticoCupons()
    End Sub
    ''' <summary>
    ''' Validate commits the focused control's value to its binding, and EndEdit pushes the pending
    ''' row edit into the dataset. Only then does Update write the changed rows; without the first
    ''' two steps the last edit would not be saved.
    ''' </summary>
    Sub SalvarVenda()
        ' SALVAR TAB_VENDA
        Me.Validate()
        Me.TAB_VENDABindingSource.EndEdit()
        Me.TAB_VENDATableAdapter.Update(Me._OBSATODataSet.TAB_VENDA)
    End Sub


    ''' <summary>
    ''' Marks the current row by writing "SIM" into its bound box. EndEdit commits the mark only to
    ''' the dataset; it reaches the database when SalvarVenda runs, as Button6 does before
    ''' filtering.
    ''' </summary>
    Private Sub TAB_VENDADataGridView_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TAB_VENDADataGridView.MouseDoubleClick

        ' SELECIONAR CUPOM 'SIM' -----------
        ' aqui esta mudando o valor neste data grid que liga no combobox e avisa se o cupom esta marcado ou nao 
        Me.SelecVendaTextBox.Text = "SIM"
        Me.TAB_VENDABindingSource.EndEdit()
    End Sub

    Private Sub ButtonDesmarcaTodas_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDesmarcaTodas.Click

        ' Botao DESMARCAR TODOS -----------
        ' aqui esta mudando o valor neste data grid que liga no combobox e avisa se o cupom esta marcado ou nao 

        DesmarcarTodas()

    End Sub

    ''' <summary>
    ''' Pending marks are saved first because FillVendasMarcadas reloads from the database and would
    ''' otherwise not see them. The automatic-send button is then enabled again.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click


        ' MOSTRAR CUPONS MARCADOS COM SIM  -----------

        TabProcessamento.Show()
        TabProcessamento.Label1.Text = "Aguarde filtrando Selecionadas..."
        SalvarVenda()
        TabProcessamento.Refresh()
        Me.TAB_VENDATableAdapter.FillVendasMarcadas(Me._OBSATODataSet.TAB_VENDA)
        ButtonNFceAutomatico.Enabled = True
        PINTARGRID()
        TabProcessamento.Close()

    End Sub

    ''' <summary>
    ''' The two date pickers bound the period, and their display text is passed as the query
    ''' parameters.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click


        ' MOSTRAR ENVIADOS 'SIM'  -----------

        Me.TAB_VENDATableAdapter.FillEnviadasMarcadas(Me._OBSATODataSet.TAB_VENDA, DateTimePicker1.Text, DateTimePicker3.Text)
        PINTARGRID()

    End Sub


    ''' <summary>
    ''' Sends the marked receipts. The ECF numbering is redone first through the menu item, and only
    ''' sales of the current month and year are let through.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click

        ' ENVIAR TODOS OS CUPONS MARCADOS COM SIM  -----------

        'ATUALIZAR TUDO 
        RenumerarToolStripMenuItem.PerformClick()

        Try
            'VERIFICAR SE EXISTE VENDA ENVIADA
            Dim DataListaCupom As String
            ' An empty or invalid date throws here, and the outer catch shows the message. The
            ' month and year are compared together, as "MM-yyyy".
            DataListaCupom = Convert.ToDateTime(DataVendaMaskedTextBox.Text).ToString("MM-yyyy")

            Dim hoje As String = DateTime.Now.ToString("MM-yyyy")

            ' For example, a sale dated in January while today is in February gives "01-yyyy"
            ' against "02-yyyy" and is refused; January of another year also differs because the
            ' year is part of the string.
            If hoje <> DataListaCupom Then

                MessageBox.Show("Não é possivel emitir Notas Fiscais de Venda de meses anteriores!")

            Else

                If TipoVendaTextBox.Text = "VENDA ELETRÔNICA" Then
                    MessageBox.Show("Esse pedido ja está autorizado pela sefaz!", "MEnsagem!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                ElseIf My.Settings.CupomSemRetorno = True Then

                    MessageBox.Show("Existe uma tentativa anterior conclua primeiro para continuar o próximo!", "MEnsagem!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Else
                    Try
                        ' The certificate list is reloaded into PDV before filtering so that the
                        ' configured certificate is selected there. Any exception from these two
                        ' calls is reported as "no sale selected" along with its message.
                        AtualizaCertificado()
                        FiltrarVendanOTA()
                    Catch ex As Exception
                        TabProcessamento.Close()
                        MessageBox.Show("Sem venda Selecionada! " + ex.Message)

                    End Try

                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Cancels a sale locally, without any tax-authority event. It reverses stock unless the sale
    ''' is a quote, reloads the order into PDV, marks both sale and receivables "CANCELADA",
    ''' recomputes, then records the payment cancellation. It ends by closing PDV and showing the
    ''' login.
    ''' </summary>
    Sub CancelarVenda()
        Dim venda As New SqlServer2014
        'Tabela Produto
        If TipoVendaTextBox.Text = "ORCAMENTO" Then
        Else
            venda.cANCELAVendaBaixaEstoque(PedidoVendaTextBox.Text)
        End If

        PDV.TAB_VENDATableAdapter.FillPedido(PDV._OBSATODataSet.TAB_VENDA, Me.PedidoVendaTextBox.Text)
        PDV.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_VENDA_PRODUTOS, Me.PedidoVendaTextBox.Text)
        PDV.TAB_RECEBERTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_RECEBER, Me.PedidoVendaTextBox.Text)
        'STATUS DA VENDA
        PDV.StatusVendaOrcPreVendaTextBox.Text = "CANCELADA"
        PDV.GravarVEnda()
        PDV.StatusReceberTextBox.Text = "CANCELADA"
        PDV.SalvarReceber()
        'Situação da Venda
        PDV.VerificaSituacaoVenda()

        'ATUALIZAR OS TOTAIS
        PDV.Somar()

        Me.Close()
        'Gravar Pagamentos
        cANCELAPagamentos()
        MessageBox.Show("Venda Cancelada com sucesso!")
        PDV.Close()
        Login.Show()

    End Sub

    ''' <summary>
    ''' Below level 3 the authorization dialog opens modally instead of a cancellation. The button
    ''' is disabled while the dialog is up so that it cannot be clicked again.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        If PDV.NivelTextBox.Text < 3 Then
            Button9.Enabled = False
            LoginAutorizavb.ShowDialog()
            LoginAutorizavb.Close()
            Button9.Enabled = True

        Else

            Dim item As Integer
            item = MessageBox.Show("Tem certeza que deseja cancelar esse pedido?", "Mensagem", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            Select Case item

                Case vbYes

                    ' For level 3 or more, cancellation runs only after a Yes.
                    CancelarVenda()

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Sends an NFC-e cancellation event for the key, issuer CNPJ and authorization protocol held
    ''' in PDV, signed with the certificate selected in PDV's combo. The outcome is listed in the
    ''' frmProcess window opened at the start. On an accepted cancellation the sale type is reset to
    ''' "VENDA" and saved, and the authorized XML file is renamed as cancelled.
    ''' </summary>
    Private Sub CancelarCuponNFce()

        Try

            Dim proc As New frmProcess
            proc.Show()

            ' Yes picks environment 1 (production); any other answer picks 2 (homologation). Model
            ' 65 is NFC-e.
            Dim ambienteProducao As Integer = 1
            Dim ambienteHomologacao As Integer = 2

            Dim item As Integer
            item = MessageBox.Show("Cancelar NFCe em Produção?", "Mensagem", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            Dim chaveNfe As String = PDV.ID_ChaveNFeVendaTextBox.Text
            Dim cnpjemitente As String = PDV.CnpjEmitenteTextBox.Text
            Dim protocolo As String = PDV.NProtNFeVendaTextBox.Text
            Dim justificativa As String = "NFCE EMITIDA INDEVIDAMENTE"
            ' TryCast gives Nothing when the selected item is not an X509Certificate2, rather than
            ' throwing.
            Dim certificado As X509Certificate2 = TryCast(PDV.ComboBoxTituloCertificado.SelectedItem, X509Certificate2)

            Select Case item

                Case vbYes
                    configServico = ConfigServWeb.ConfigServico(PDV.UFEmitenteTextBox.Text, ambienteProducao, "65", TipoServico.RecepcaoEvento)

                Case Else
                    configServico = ConfigServWeb.ConfigServico(PDV.UFEmitenteTextBox.Text, ambienteHomologacao, "65", TipoServico.RecepcaoEvento)

            End Select

            ' The event object takes the certificate and the service settings for the chosen UF,
            ' environment and model before the cancellation is built and sent.
            Dim recepcao As New NFeRecepcaoEvento

            recepcao.CertDigital = certificado

            recepcao.ConfigServico = configServico
            recepcao.CancelamentoNFe("1", chaveNfe, cnpjemitente, protocolo, justificativa)
            recepcao.EnviarSefaz()

            Dim rec As retEnvEvento = recepcao.RetornoSefaz
            ' There are three outcomes. With no reply at all, the library's error text is listed.
            ' With a reply but no event, the batch-level reason and status are listed. With an
            ' event, status 135, which in the NF-e standard means the event was registered and
            ' linked to the note, counts as success.
            If rec IsNot Nothing Then
                If rec.retEvento.Count > 0 Then
                    If rec.retEvento(0).infEvento.cStat = "135" Then

                        proc.listBoxMsg.Items.Add("Chave NFe..:" & rec.retEvento(0).infEvento.chNFe)
                        proc.listBoxMsg.Items.Add("Protocolo..:" & rec.retEvento(0).infEvento.nProt)
                        proc.listBoxMsg.Items.Add("Seq Evento.:" & rec.retEvento(0).infEvento.nSeqEvento)
                        proc.listBoxMsg.Items.Add("Tipo Evento:" & rec.retEvento(0).infEvento.tpEvento)
                        proc.listBoxMsg.Items.Add("Motivo.....:" & rec.retEvento(0).infEvento.xMotivo)
                        proc.listBoxMsg.Items.Add("Evento.....:" & rec.retEvento(0).infEvento.xEvento)
                        proc.listBoxMsg.Items.Add("Status.....:" & rec.cStat)

                        ' The folder comes from the current month, not the sale date. Cancelling
                        ' in March looks in "<CNPJ>\Xml\5 - Autorizadas\Mês 03-yyyy", so the
                        ' renamed file must be in the current month's folder.
                        Dim MesENfeCancelada = DateTime.Now.ToString("MM")
                        Dim AnoENfeCancelada = DateTime.Now.ToString("yyyy")
                        Dim MesAno = MesENfeCancelada & "-" & AnoENfeCancelada

                        ' Both paths start with the CNPJ text and have no drive, so they resolve
                        ' against the process's current directory.
                        Dim xmlenviado = PDV.CnpjEmitenteTextBox.Text & "\Xml\4 - Enviados\Mês " + MesAno
                        Dim xmlautorizado = PDV.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\Mês " + MesAno

                        PDV.TipoVendaTextBox.Text = "VENDA"
                        PDV.GravarVEnda()

                        ' The sale-type reset comes before the rename, so if the rename throws,
                        ' the catch runs and the type is already reset.
                        My.Computer.FileSystem.RenameFile(xmlautorizado & "\RM_PDV_NFC-e_N°" & Me.NumNFeVendaTextBox.Text & "__" & Me.ID_ChaveNFeVendaTextBox.Text & ".Xml", "RM_PDV_NFC-e_Cancelada_N°" & Me.NumNFeVendaTextBox.Text & "__" & Me.ID_ChaveNFeVendaTextBox.Text & ".Xml")

                        PINTARGRID()

                    Else

                        ' A rejected event lists only its reason and the batch status, and the
                        ' sale and its files stay unchanged.
                        proc.listBoxMsg.Items.Add("Motivo.....:" & rec.retEvento(0).infEvento.xMotivo)
                        proc.listBoxMsg.Items.Add("Status.....:" & rec.cStat)

                    End If

                Else

                    proc.listBoxMsg.Items.Add("Motivo.....:" & rec.xMotivo)
                    proc.listBoxMsg.Items.Add("Status.....:" & rec.cStat)

                End If

            Else

                proc.listBoxMsg.Items.Add(recepcao.GetErros)

            End If

        Catch ex As Exception

            ' Any exception, including a failed rename after the sale was already saved, is shown
            ' in a new frmProcess window. The one opened at the start stays open.
            Dim Proce As New frmProcess
            Proce.listBoxMsg.Items.Add("Erro:" & ex.Message)
            Proce.Show()

        End Try

    End Sub

    ''' <summary>
    ''' Reloads the installed certificates into PDV's combo and reselects the index saved in
    ''' settings. An index outside the new list makes the SelectedIndex assignment throw.
    ''' </summary>
    Private Sub AtualizaCertificado()

        PDV.ComboBoxTituloCertificado.DataSource = CertificadoDigital.ListaCertificado
        PDV.ComboBoxTituloCertificado.SelectedIndex = My.Settings.CertificadoInstalado

    End Sub


    ''' <summary>
    ''' Only "VENDA ELETRÔNICA" sales can be cancelled with the tax authority. The header is
    ''' reloaded into PDV first because CancelarCuponNFce reads the key, protocol and CNPJ from PDV.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        ' CANCELAR CUPOM   -----------

        If TipoVendaTextBox.Text <> "VENDA ELETRÔNICA" Then

            MessageBox.Show("Venda não autorizada para cancelamento")

        Else

            PDV.TAB_VENDATableAdapter.FillPedido(PDV._OBSATODataSet.TAB_VENDA, Me.PedidoVendaTextBox.Text)
            AtualizaCertificado()

            'CANCELAR
            CancelarCuponNFce()

        End If

    End Sub


    ''' <summary>
    ''' Reprints an authorized receipt. It is blocked while PDV holds an in-progress sale with a
    ''' product code typed in, since the reload below replaces PDV's loaded order.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' SEGUNDA VIA   -----------

        If PDV.CodigoBarrasProdTextBox.Text <> "" And PDV.StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO" Then

            MessageBox.Show("Finaliza a antiga venda ou exclua para esta impressão!")

        Else
            If TipoVendaTextBox.Text = "VENDA ELETRÔNICA" Then
                PDV.TAB_VENDATableAdapter.FillPedido(PDV._OBSATODataSet.TAB_VENDA, Me.PedidoVendaTextBox.Text) 'Ok
                PDV.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_VENDA_PRODUTOS, Me.PedidoVendaTextBox.Text) 'ok
                PDV.TAB_RECEBERTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_RECEBER, Me.PedidoVendaTextBox.Text)
                PDV.VerificaSituacaoVenda()
                PDV.Somar()
                ' The accounts menu item is clicked from code before the 40-column view is shown
                ' for printing.
                PDV.ContasToolStripMenuItem.PerformClick()
                MessageBox.Show("Segunda Via Ok")
                PDV.Visualiza40colunas()

            Else

                MessageBox.Show("Não é possivel emitir Segunda Via de uma nota não autorizado Ok")

            End If

        End If

    End Sub


    ''' <summary>
    ''' Only shows a message; nothing is changed.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        'ALTERAR PROTOCOLO CANCELAMENTO NFCE '-----------

        MessageBox.Show("Processo em andamento!")


    End Sub
    ''' <summary>
    ''' Unlocks the sales grid for direct editing; edits are kept only when GravarToolStripMenuItem
    ''' saves them.
    ''' </summary>
    Private Sub PanelEmpresa_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PanelEmpresa.MouseDoubleClick


        'Clique duplo habilitar alterar'-----------
        Me.TAB_VENDADataGridView.ReadOnly = False
    End Sub


    Private Sub AltItensToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AltItensToolStripMenuItem.Click

        Me.TAB_VENDA_PRODUTOSDataGridView.ReadOnly = False

    End Sub
    Private Sub AltVendaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AltVendaToolStripMenuItem.Click

        Me.TAB_VENDADataGridView.ReadOnly = False

    End Sub
    Sub Salvaitem()
        ' SALVAR TAB_VENDA_PRODUTOS
        Me.Validate()
        Me.TAB_VENDA_PRODUTOSBindingSource.EndEdit()
        Me.TAB_VENDA_PRODUTOSTableAdapter.Update(Me._OBSATODataSet.TAB_VENDA_PRODUTOS)
    End Sub
    ''' <summary>
    ''' The header is saved before the items, and each save commits pending grid edits before
    ''' writing.
    ''' </summary>
    Private Sub GravarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GravarToolStripMenuItem.Click
        'SALVAR CABEÇALHO
        SalvarVenda()

        'SALVAR ITEMS
        Salvaitem()
    End Sub

    Private Sub TextBoxPesquiza_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxPesquiza.TextChanged

    End Sub

    ''' <summary>
    ''' Enter searches by order number. Any exception from the fill is ignored, so a failed search
    ''' shows no message.
    ''' </summary>
    Private Sub TextBoxPesquiza_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBoxPesquiza.KeyDown
        If e.KeyCode = Keys.Enter Then

            Try
                Me.TAB_VENDATableAdapter.FillPedido(Me._OBSATODataSet.TAB_VENDA, Me.TextBoxPesquiza.Text)
            Catch ex As Exception

            End Try
        End If

    End Sub





    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        'Tab ENVIADAS

        'ESCOLHER NOME DO PDV PARA EXIBIR MANIFESTOS
        Try
            Me.TAB_VENDATableAdapter.FillDataMaisPCMaisUsuario(Me._OBSATODataSet.TAB_VENDA, DateTimePicker1.Text, DateTimePicker3.Text _
                                                                , My.Computer.Name, PDV.UsuarioVendaTextBox.Text)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets cell 23 of every item row to "0", saves the items, then zeroes the sale's tax total and
    ''' saves the header. The cell is found by position, so reordering the grid's columns changes
    ''' which value is cleared.
    ''' </summary>
    Sub ZerarTributos()
        Try

            frmProcess.Show()
            frmProcess.Refresh()
            frmProcess.Label1.Text = "Corrigindo Tributos"

            For Each row As DataGridViewRow In TAB_VENDA_PRODUTOSDataGridView.Rows
                row.Cells(23).Value = "0"
                frmProcess.Refresh()
                frmProcess.Label1.Text = "Corrigindo Tributos " & row.Cells(0).Value
            Next

            Salvaitem()

            Me.ImpostosVendaTextBox.Text = "0"
            SalvarVenda()
            frmProcess.Close()

        Catch ex As Exception
            frmProcess.Close()
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Clicking a sale always reloads its payments. Its items are reloaded only when the
    ''' FiltrarItensConsulta setting is on, otherwise the item grid keeps whatever it already holds.
    ''' </summary>
    Private Sub TAB_VENDADataGridView_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TAB_VENDADataGridView.MouseClick


        'Aqui esta filtrando os items apentas da venda selecionada
        If My.Settings.FiltrarItensConsulta = True Then

            Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, Me.PedidoVendaTextBox.Text)

        End If

        Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillTop20(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, Me.PedidoVendaTextBox.Text)

    End Sub

    ''' <summary>
    ''' Opens the current month's authorized-XML folder in the shell, using the same relative path
    ''' as the cancellation rename.
    ''' </summary>
    Private Sub AbrirDiretorioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AbrirDiretorioToolStripMenuItem.Click

        Dim MesENfeCancelada = DateTime.Now.ToString("MM")
        Dim AnoENfeCancelada = DateTime.Now.ToString("yyyy")
        Dim MesAno = MesENfeCancelada & "-" & AnoENfeCancelada
        Dim xmlenviado = PDV.CnpjEmitenteTextBox.Text & "\Xml\4 - Enviados\Mês " + MesAno
        Dim xmlautorizado = PDV.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\Mês " + MesAno
        Process.Start(xmlautorizado)
    End Sub

    Private Sub CuponsEnviadosToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CuponsEnviadosToolStripMenuItem.Click

        'Mostrar Cupons Enviados
        Me.TAB_VENDATableAdapter.FillDataCupom(Me._OBSATODataSet.TAB_VENDA, DateTimePicker1.Text, DateTimePicker3.Text)
        PINTARGRID()

    End Sub

    Private Sub CuponsNãoEnviadosToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CuponsNãoEnviadosToolStripMenuItem.Click
        'Mostrar Cupons NÃO Enviados
        Me.TAB_VENDATableAdapter.FillDataNaoEnviadas(Me._OBSATODataSet.TAB_VENDA, DateTimePicker1.Text, DateTimePicker3.Text)
        PINTARGRID()
    End Sub

    ''' <summary>
    ''' This PC's and user's sales for the period are loaded first. For "TODAS" the grid is refilled
    ''' with the completed sales of all users.
    ''' </summary>
    Private Sub ComboBoxStatusVenda_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles ComboBoxStatusVenda.SelectedIndexChanged

        'Mostrar Todas Vendas de Todos os usuarios do mesmo PDV'
        Me.TAB_VENDATableAdapter.FillDataMaisPCMaisUsuario(Me._OBSATODataSet.TAB_VENDA, DateTimePicker1.Text, DateTimePicker3.Text, My.Computer.Name, PDV.UsuarioVendaTextBox.Text)
        If ComboBoxStatusVenda.Text = "TODAS" Then
            Me.TAB_VENDATableAdapter.FillDataTodasVendasConcluidas(Me._OBSATODataSet.TAB_VENDA, DateTimePicker1.Text, DateTimePicker3.Text)


        End If
        PINTARGRID()
    End Sub

    ''' <summary>
    ''' The query always uses this machine's name, whatever the combo shows. An empty combo is given
    ''' the machine name after the fill.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        'Tab ENVIADAS

        'ESCOLHER NOME DO PDV PARA EXIBIR MANIFESTOS
        Me.TAB_VENDATableAdapter.FillDataMaisPC(Me._OBSATODataSet.TAB_VENDA, DateTimePicker1.Text, DateTimePicker3.Text, My.Computer.Name)
        PINTARGRID()

        If ComboBox1.Text = "" Then

            ComboBox1.Text = My.Computer.Name

        End If

    End Sub

    ''' <summary>
    ''' Renumbering is done by EnviaCupomNFCe; Button8 also runs it through PerformClick before
    ''' sending.
    ''' </summary>
    Private Sub RenumerarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RenumerarToolStripMenuItem.Click

        'REFAZ A NUMERAÇÃO DO ECF
        EnviaCupomNFCe.RefazcalNumeracao()

    End Sub
    Private Sub AtualizaValoresCuponsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AtualizaValoresCuponsToolStripMenuItem.Click

        ' Runs the receipt value update on the database, then closes the form so that the grids
        ' are not left showing old values.
        Dim sqlserver As New SqlServer2014
        sqlserver.AtualizaCupons()
        Me.Close()

    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click

        Dim sqlserver As New SqlServer2014
        sqlserver.AtualizaCupons2()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes the form. When PDV has no sale in progress, the session is restarted by closing PDV
    ''' and clicking the login button from code.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click

        Me.Close()

        If PDV.StatusVendaOrcPreVendaTextBox.Text <> "EM ANDAMENTO" Then

            PDV.Close()
            Login.Show()
            Login.Button1.PerformClick()
            PDV.ProdutoTextBox.Focus()

        End If

    End Sub

    ' Mono: closing validates every bound box (.NET only the active one), and an empty box of a number
    ' column (ImpostosVenda, NumNFeVenda) fails and cancels the close.
    Private Sub Registros_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Cancel = False
    End Sub

    Private Sub DownloadXmlNFCeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DownloadXmlNFCeToolStripMenuItem.Click

        FiltrarVenda()

    End Sub


    Private Sub MetroComboBox1USUARIO_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles MetroComboBox1USUARIO.SelectedIndexChanged

    End Sub
End Class
