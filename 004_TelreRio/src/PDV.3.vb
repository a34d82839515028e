' Prints a 40-column sale receipt on a narrow page, deletes the current sale, and wires the
' point-of-sale item-entry, customer and authorization controls. The receipt handler reads
' emitter, customer and totals straight from the form's text boxes and the items from the sale
' products grid, stacking text at fixed vertical steps. Before printing, the print routines call
' TamanhoPapelNaoFiscal1, unless personalized printing is on, so the paper height grows with the
' item count. Item entry runs from a product lookup on Enter in the quantity field, to price and
' quantity defaults and LancarItens on Enter in the price field, then back to the product field.
Imports System.Drawing.Printing
Imports RM.Funcoes.Fiscais


Partial Public Class PDV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the whole receipt in one pass and never sets HasMorePages, so the output is a single
    ''' page whose height comes from TamanhoPapelNaoFiscal1. Each item takes three 10-unit lines (30
    ''' units), which matches the 30 units per row that the paper-size routine adds.
    ''' </summary>
    Private Sub PrintDocument40ColDet_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument40ColDet.PrintPage
        ' The fonts are created on each page and released in the Finally block, even when drawing
        ' throws.
        Dim Fonte7N As New Font("Arial", 7, FontStyle.Bold)
        Dim Fonte7R As New Font("Arial", 7, FontStyle.Regular)
        Dim Fonte8N As New Font("Arial", 8, FontStyle.Bold)
        Dim Fonte6N As New Font("Arial", 6, FontStyle.Bold)
        Try
        ' Item rows start at a fixed 190, not relative to Apresenta. The header's last line sits
        ' at Apresenta + 140, so it stays above the items only while Apresenta is small enough.
        Dim Linha As Integer = 190
        Dim coluna1 As Integer = 5
        ' CInt throws on a non-numeric setting. This method has no Catch, so the exception leaves
        ' the PrintPage handler.
        Dim Apresenta As Integer = CInt(My.Settings.LocalTextoCabecalho)
        Dim Alinhamento As Integer = CInt(My.Settings.DistanciaTextoY)

        'NOME DA EMPRESA EM FAORMA DE TITULO


        e.Graphics.DrawString("" & NomeEmitenteTextBox.Text, Fonte7N, Brushes.Black, coluna1, CInt(Apresenta))
        ' Header lines are 10 units apart. The dash separators use a 5-unit step at +35 and a
        ' 10-unit step after that.
        e.Graphics.DrawString("" & LogradouroEmitenteTextBox.Text, Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 10))
        e.Graphics.DrawString("BAIRRO: " & BairroEmitenteTextBox.Text & "Nº.: " & NumeroEmitenteTextBox.Text, Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 20))
        e.Graphics.DrawString("" & MunicipioEmitenteTextBox.Text & " FONE: " & Fone1EmitenteTextBox.Text, Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 30))
        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 35))
        e.Graphics.DrawString("CLIENTE: " & NomeCliVendaTextBox.Text, Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 40))
        e.Graphics.DrawString("CPF/CNPJ: " & CPFCNPJVendaTextBox.Text, Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 50))
        e.Graphics.DrawString("END: " & EnderecoVendaTextBox.Text, Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 60))
        e.Graphics.DrawString("COMP.: " & ComplVendaTextBox.Text, Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 70))
        e.Graphics.DrawString("FONE: " & TelefoneVendaTextBox.Text, Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 80))
        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 90))
        e.Graphics.DrawString("VENDEDOR ......... DATA/HORA", Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 100))
        ' The printed date and time are read when the page is drawn, not taken from the sale
        ' record.
        e.Graphics.DrawString("" & VendedorVendaTextBox.Text & "     " & Date.Now.ToString(), Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 110))
        e.Graphics.DrawString("" & TipoVendaTextBox.Text & "   PEDIDO:" & PedidoVendaTextBox.Text & "  ***", Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 120))

        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 130))
        e.Graphics.DrawString("COD DESC QTD PR UNIT PR TOTAL ", Fonte7N, Brushes.Black, coluna1, CInt(Apresenta + 140))

        ' Registros counts down once per printed row, and the loop stops at zero, so at most
        ' RowCount rows are printed.
        Dim Registros As Integer = TAB_VENDA_PRODUTOSDataGridView.RowCount

        For Each dgr As DataGridViewRow In TAB_VENDA_PRODUTOSDataGridView.Rows
            If Registros > 0 Then

                ' Cells are read by column index. Reordering or inserting grid columns changes
                ' what lands on each receipt line.
                e.Graphics.DrawString(dgr.Cells(1).Value, Fonte7R, Brushes.Black, coluna1, CInt(Linha))
                Linha = Linha + 10
                e.Graphics.DrawString(dgr.Cells(2).Value, Fonte7R, Brushes.Black, coluna1, CInt(Linha))
                Linha = Linha + 10
                ' The third line is built from cells 4, 3 x 5 = 7, then discount cell 6 and net
                ' cell 11. FormatNumber with every optional argument omitted uses the regional
                ' default for decimal digits and grouping.
                e.Graphics.DrawString("" & FormatNumber(dgr.Cells(4).Value, , , , ) & "  " & dgr.Cells(3).Value & " x " & FormatNumber(dgr.Cells(5).Value, , , , ) & " = " & FormatNumber(dgr.Cells(7).Value, , , , ) & " Desc: " & FormatNumber(dgr.Cells(6).Value, , , , ) & "Liq: " & FormatNumber(dgr.Cells(11).Value, , , , ), Fonte7R, Brushes.Black, coluna1, CInt(Linha))
                Linha = Linha + 10
                Registros = Registros - 1
            ElseIf Registros = 0 Then
                Exit For

            End If

        Next
        ' Leaves a 20-unit gap between the last item and the rule before the payments.
        Linha = Linha + 20

        e.Graphics.DrawString("________________________________________", Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 20
        ' Payments come from the grid on the TabFinalizaVendaPDV form, not this form. That form's
        ' grid must already hold the sale's payments, and each payment adds one 10-unit line.
        For Each dgr3 As DataGridViewRow In TabFinalizaVendaPDV.TAB_VENDA_PAGAMENTOSDataGridView.Rows

            e.Graphics.DrawString(dgr3.Cells(1).Value & " Valor " & FormatNumber(dgr3.Cells(2).Value, , , , ), Fonte8N, Brushes.Black, coluna1, CInt(Linha))
            Linha = Linha + 10
            Registros = Registros - 1
        Next

        e.Graphics.DrawString("________________________________", Fonte8N, Brushes.Black, coluna1, CInt(Linha))

        ' Together with the next step, this opens a 30-unit gap before the totals block.
        Linha = Linha + 20

        Linha = Linha + 10

        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10
        ' FormatNumber converts the text to a number first, so an empty or non-numeric total box
        ' throws here.
        e.Graphics.DrawString("SUB TOTAL:  " & FormatNumber(SubTotalVendaTextBox.Text, , , , ), Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10
        e.Graphics.DrawString("DESCONTO:  " & FormatNumber(DescontoVendaTextBox.Text, , , , ), Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10
        e.Graphics.DrawString("TOTAL:  " & FormatNumber(TotalComDescVendaTextBox.Text, , , , ), Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10
        e.Graphics.DrawString("VAL PAGO:  " & FormatNumber(ValorPagoVendaTextBox.Text, , , , ), Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10
        e.Graphics.DrawString("TROCO: " & FormatNumber(TrocoVendaTextBox.Text, , , , ), Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10
        e.Graphics.DrawString("A PRAZO: " & FormatNumber(APrazoVendaTextBox.Text, , , , ), Fonte7N, Brushes.Black, coluna1, CInt(Linha))

        Linha = Linha + 10
        e.Graphics.DrawString("ASS: ", Fonte7N, Brushes.Black, coluna1, CInt(Linha))

        Linha = Linha + 10
        e.Graphics.DrawString("____________________________________________", Fonte7N, Brushes.Black, coluna1, CInt(Linha))


        Linha = Linha + 10


        ' The observation uses the smaller 6-point font to fit more text on the narrow paper.
        e.Graphics.DrawString("Obs..:" & ObsVendaTextBox.Text, Fonte6N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10

        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10

        ' The closing text comes from the FimDoc setting.
        e.Graphics.DrawString(My.Settings.FimDoc, Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10

        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, coluna1, CInt(Linha))
        Linha = Linha + 10


        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, coluna1, CInt(Linha))

        Linha = Linha + 10

        Finally
            ' Disposal runs whether or not drawing succeeded.
            Fonte7N.Dispose()
            Fonte7R.Dispose()
            Fonte8N.Dispose()
            Fonte6N.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Deletion needs a current item, detected by ProdutoProdTextBox having text. Otherwise the
    ''' user is told there is nothing to delete and focus returns to product entry.
    ''' </summary>
    Public Sub ExcluirVenda()
        Try
            If ProdutoProdTextBox.Text = "" Then
                MessageBox.Show("Não a itens para excluir a venda")
                ProdutoTextBox.Focus()
                Exit Sub
            Else
            End If

            Dim Excluir_venda As Integer
            ' MessageBox.Show returns a DialogResult, and DialogResult.Yes has the same value as
            ' vbYes, so the integer comparison works.
            Excluir_venda = MessageBox.Show("Deseja mesmo excluir a Venda?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Excluir_venda = vbYes Then
                ' Both status boxes must be set before GravarVEnda so that the saved sale carries
                ' the EXCLUIDA status. Adicionar_NovaVenda then starts the next sale.
                Me.StatusVendaOrcPreVendaTextBox.Text = "EXCLUIDA"
                Me.StatusProdTextBox.Text = "EXCLUIDA"
                Me.GravarVEnda()
                Me.Adicionar_NovaVenda()

                PanelAparenciaPadrao.BringToFront()
                ' ModoMercado decides which of the two product grids is sent behind the default
                ' panel.
                If My.Settings.ModoMercado = True Then
                    TAB_VENDA_PRODUTOSDataGridView1.SendToBack()

                Else
                    TAB_VENDA_PRODUTOSDataGridView.SendToBack()
                End If

                ' The text is converted to a number for the comparison, so a non-numeric level
                ' raises an exception that the Catch below shows as a message.
                If NivelTextBox.Text < 3 Then
                    ' For levels below 3, the click is triggered on the remote client form, its
                    ' caption is reset to "Mandar Mensagem", and the transmission is stopped.
                    FrmClienteRemoto.btnEnviarMensagem.PerformClick()
                    FrmClienteRemoto.btnEnviarMensagem.Text = "Mandar Mensagem"
                    PararTransmissao()
                End If
            Else
                Exit Sub
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' StandardPrintController sends the job without a progress dialog, and Print goes straight to
    ''' the printer with no preview. With personalized printing on, the document keeps its current
    ''' paper size.
    ''' </summary>
    Public Sub Imprime40colunas()

        If My.Settings.ImpressaoPersonalizada = False Then
            TamanhoPapelNaoFiscal1()
        Else

        End If

        PrintDocument40ColDet.PrintController = New System.Drawing.Printing.StandardPrintController
        PrintDocument40ColDet.Print()

    End Sub

    ''' <summary>
    ''' Unlike the other routines, this one always resizes the paper, whatever the personalized
    ''' printing setting says.
    ''' </summary>
    Public Sub Imprime40colunasGenerica()

        TamanhoPapelNaoFiscal1()

        PrintDocumentGererico.PrintController = New System.Drawing.Printing.StandardPrintController
        PrintDocumentGererico.Print()

    End Sub
    ''' <summary>
    ''' Prints PrintDocumentNFCe directly, then refills TAB_RECEBER with the order-number query for
    ''' 0.
    ''' </summary>
    Public Sub Visualiza40colunas()
        If My.Settings.ImpressaoPersonalizada = False Then
            TamanhoPapelNaoFiscal1()
        Else

        End If


        PrintDocumentNFCe.PrintController = New System.Drawing.Printing.StandardPrintController
        PrintDocumentNFCe.Print()

        TAB_RECEBERTableAdapter.FillPedidoVenda(_OBSATODataSet.TAB_RECEBER, 0)

    End Sub
    ''' <summary>
    ''' After the main document, the order copy is printed only when a customer name is filled in
    ''' and the UF_FG_NFe setting is not "15". Any failure is shown as a message instead of
    ''' propagating.
    ''' </summary>
    Public Sub Imprime40ImpMod()
        Try

            If My.Settings.ImpressaoPersonalizada = False Then
                TamanhoPapelNaoFiscal1()
            Else

            End If


            PrintDocumentImpMod.PrintController = New System.Drawing.Printing.StandardPrintController
            PrintDocumentImpMod.Print()

            If NomeCliVendaTextBox.Text <> "" Then
                If My.Settings.UF_FG_NFe = "15" Then
                Else
                    PrintPedido.PrintController = New System.Drawing.Printing.StandardPrintController

                    PrintPedido.Print()
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Opens a modal preview at 150% zoom with its window maximized. When the preview closes,
    ''' TAB_RECEBER is refilled for order 0.
    ''' </summary>
    Public Sub Visualiza40ImpMod()

        If My.Settings.ImpressaoPersonalizada = False Then
            TamanhoPapelNaoFiscal1()
        Else

        End If


        PrintPreviewDialogImpMod.PrintPreviewControl.Zoom = 1.5
        PrintPreviewDialogImpMod.FindForm.WindowState = FormWindowState.Maximized

        PrintPreviewDialogImpMod.ShowDialog()

        TAB_RECEBERTableAdapter.FillPedidoVenda(_OBSATODataSet.TAB_RECEBER, 0)

    End Sub
    ''' <summary>
    ''' Sets one paper size on the 40-column, NFCe, ImpMod and order documents. The width is fixed
    ''' at 300 and the height is 760 plus 30 per grid row, in PaperSize's hundredths of an inch.
    ''' </summary>
    Public Sub TamanhoPapelNaoFiscal1()

        Try
            Dim PAPER_NOME As String = "Impressão 40 Colunas"
            Dim PAPER_LARGURA As Integer = 300
            Dim PAPER_ALTURA As Integer = 760

            Dim ALTURA_CM As Integer

            ' Starts the extra height from the grid's row count.
            ALTURA_CM = TAB_VENDA_PRODUTOSDataGridView.RowCount

            ' Multiplies the row count by 3, for example 4 rows become 12.
            ALTURA_CM = (3 * Val(ALTURA_CM))

            ' Appending "0" to the text multiplies by ten, so 12 becomes "120" and then 120. With
            ' 0 rows, "00" converts to 0.
            ALTURA_CM = CInt(CStr(ALTURA_CM) + "0")
            ' With 4 rows, the height is 760 + 120 = 880, which is 30 per row, the same height
            ' PrintPage uses for each item.
            PAPER_ALTURA = PAPER_ALTURA + Val(ALTURA_CM)

            ' Both the document's default page settings and its printer settings' defaults are
            ' set, so either one the print path reads gets the same size.
            Me.PrintDocument40ColDet.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PAPER_NOME, PAPER_LARGURA, PAPER_ALTURA)
            Me.PrintDocument40ColDet.PrinterSettings.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PAPER_NOME, PAPER_LARGURA, PAPER_ALTURA)
            Me.PrintDocumentNFCe.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PAPER_NOME, PAPER_LARGURA, PAPER_ALTURA)
            Me.PrintDocumentNFCe.PrinterSettings.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PAPER_NOME, PAPER_LARGURA, PAPER_ALTURA)
            Me.PrintDocumentImpMod.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PAPER_NOME, PAPER_LARGURA, PAPER_ALTURA)
            Me.PrintDocumentImpMod.PrinterSettings.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PAPER_NOME, PAPER_LARGURA, PAPER_ALTURA)

            Me.PrintPedido.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PAPER_NOME, PAPER_LARGURA, PAPER_ALTURA)
            Me.PrintPedido.PrinterSettings.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(PAPER_NOME, PAPER_LARGURA, PAPER_ALTURA)

        Catch ex As Exception
            MessageBox.Show("Erro: " + ex.Message, "Tamanho papel não fiscal 40 colunas")

        End Try

    End Sub
    ''' <summary>
    ''' The label is rebuilt from the bound item text boxes, which show the row selected in the
    ''' grid.
    ''' </summary>
    Private Sub TAB_VENDA_PRODUTOSDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TAB_VENDA_PRODUTOSDataGridView.SelectionChanged
        LabelNomeItem.Text = CodigoBarrasProdTextBox.Text + "  " + ProdutoProdTextBox.Text + "  " + PrecoUntProdTextBox.Text
    End Sub
    ''' <summary>
    ''' ShowDialog blocks until the lookup form closes. Close is then called on it, and focus
    ''' returns to product entry so scanning can continue.
    ''' </summary>
    Private Sub BtnClientes_Click(sender As Object, e As EventArgs) Handles BtnClientes.Click
        TabConsultaClientes.ShowDialog()
        TabConsultaClientes.Close()
        Me.ProdutoTextBox.Focus()
    End Sub
    ''' <summary>
    ''' Clicking the selected-customer label opens the same lookup as the customer button.
    ''' </summary>
    Private Sub LabelClienteSelecionado_Click(sender As Object, e As EventArgs) Handles LabelClienteSelecionado.Click
        TabConsultaClientes.ShowDialog()
        TabConsultaClientes.Close()
        Me.ProdutoTextBox.Focus()
    End Sub
    ''' <summary>
    ''' Opens the customer registration form modally, then returns focus to product entry.
    ''' </summary>
    Private Sub ButtoncadCliente_Click(sender As Object, e As EventArgs) Handles ButtoncadCliente.Click
        TabClientes.ShowDialog()
        TabClientes.Close()
        Me.ProdutoTextBox.Focus()
    End Sub
    Private Sub QuantidadeTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles QuantidadeTextBox.KeyDown
        ' The product is looked up by code first and by name only when the
        ' code lookup leaves ProdutoEstoqueTextBox empty.
        If e.KeyCode = Keys.Enter Then
            TAB_ESTOQUETableAdapter.FillCodigo(_OBSATODataSet.TAB_ESTOQUE, ProdutoTextBox.Text)
            If ProdutoEstoqueTextBox.Text = "" Then
                TAB_ESTOQUETableAdapter.FillnOME(_OBSATODataSet.TAB_ESTOQUE, ProdutoTextBox.Text)
            End If
            ' The typed text is replaced by the product found. It ends up empty when neither the
            ' code lookup nor the name lookup fills ProdutoEstoqueTextBox.
            ProdutoTextBox.Text = ProdutoEstoqueTextBox.Text
            ' The proposed price is the product's first retail price, selected so that typing
            ' overwrites it.
            Me.PrecoUnitarioTextbox.Text = PrVendaVarejo1EstoqueTextBox.Text
            Me.PrecoUnitarioTextbox.Focus()

            Me.PrecoUnitarioTextbox.SelectAll()

        End If
    End Sub
    ''' <summary>
    ''' Blank price and quantity default to 1 before LancarItens adds the item. Focus then returns
    ''' to the product field, ready for the next item.
    ''' </summary>
    Private Sub PrecoUnitarioTextbox_KeyDown(sender As Object, e As KeyEventArgs) Handles PrecoUnitarioTextbox.KeyDown
        If e.KeyCode = Keys.Enter Then
            If PrecoUnitarioTextbox.Text = "" Then
                PrecoUnitarioTextbox.Text = 1
            End If
            If QuantidadeTextBox.Text = "" Then
                QuantidadeTextBox.Text = 1
            End If
            LancarItens()
            ProdutoTextBox.Focus()

            ProdutoTextBox.SelectAll()
        End If

    End Sub
    ''' <summary>
    ''' Keeps the quantity from being left blank when the user tabs away.
    ''' </summary>
    Private Sub QuantidadeTextBox_LostFocus(sender As Object, e As EventArgs) Handles QuantidadeTextBox.LostFocus
        If QuantidadeTextBox.Text = "" Then
            QuantidadeTextBox.Text = 1
        End If
    End Sub

    ''' <summary>
    ''' With the TipoLeitora setting "ESTRANHEIRO", reaching the quantity field with a product typed
    ''' posts the item through EnterNoitemLeitorEstranho and sends focus back to the product field,
    ''' so the quantity step is skipped.
    ''' </summary>
    Private Sub QuantidadeTextBox_GotFocus(sender As Object, e As EventArgs) Handles QuantidadeTextBox.GotFocus
        If My.Settings.TipoLeitora = "ESTRANHEIRO" Then
            If ProdutoTextBox.Text <> "" Then
                EnterNoitemLeitorEstranho()
                ProdutoTextBox.Focus()
            Else

            End If

        End If
    End Sub
    ''' <summary>
    ''' Keeps the price from being left blank when the user tabs away.
    ''' </summary>
    Private Sub PrecoUnitarioTextbox_LostFocus(sender As Object, e As EventArgs) Handles PrecoUnitarioTextbox.LostFocus
        If PrecoUnitarioTextbox.Text = "" Then
            PrecoUnitarioTextbox.Text = "1"
        End If
    End Sub

    Private Sub ClientesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientesToolStripMenuItem.Click
        BtnClientes.PerformClick()
    End Sub

    ''' <summary>
    ''' CInt throws when the order number box is empty or non-numeric.
    ''' </summary>
    Private Sub ContasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ContasToolStripMenuItem.Click
        TAB_RECEBERTableAdapter.FillPedidoVenda(_OBSATODataSet.TAB_RECEBER, CInt(Me.PedidoVendaTextBox.Text))
    End Sub

    Private Sub BtnCancelarVenda_Click(sender As Object, e As EventArgs) Handles BtnCancelarVenda.Click
        CancelarVendaToolStripMenuItem.PerformClick()
    End Sub
    ''' <summary>
    ''' FINALIZARVENDA runs only when the TeclaFinalizar setting is "F2". The drawer document is
    ''' printed whenever AbilitaGaveta is on, whether or not the sale was finalized.
    ''' </summary>
    Private Sub CancelarVendaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CancelarVendaToolStripMenuItem.Click
        If My.Settings.TeclaFinalizar = "F2" Then
            FINALIZARVENDA()

        Else

        End If
        If My.Settings.AbilitaGaveta = True Then
            PrintDocumentGaveta.PrintController = New System.Drawing.Printing.StandardPrintController
            PrintDocumentGaveta.Print()
        End If

    End Sub
    ''' <summary>
    ''' TopMost is turned off so that the modal dialog can appear above this form.
    ''' </summary>
    Private Sub CPFNaNotaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CPFNaNotaToolStripMenuItem.Click
        TopMost = False
        TabNomeClienteCupomCPF.ShowDialog()
        TabNomeClienteCupomCPF.Close()


    End Sub
    ''' <summary>
    ''' Users with a level below 3 may first request remote deletion, if allowed, and then go
    ''' through the authorization login. The menu item stays disabled while that dialog is open.
    ''' Level 3 and above delete directly through ExcluirVenda.
    ''' </summary>
    Private Sub BtnAlterarVenda_Click(sender As Object, e As EventArgs) Handles BtnAlterarVenda.Click
        If NivelTextBox.Text < 3 Then

            If My.Settings.PermitirRemoto = True Then
                Dim Excluir_venda As Integer
                Excluir_venda = MessageBox.Show("Solicitar Exclusão Venda Remotamente?", "ITEM", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                If Excluir_venda = vbYes Then
                    Me.AbrirClienteRemoto()
                Else

                End If
            End If

            AlterarVendaToolStripMenuItem.Enabled = False
            LoginAutorizavb.ShowDialog()
            LoginAutorizavb.Close()
            AlterarVendaToolStripMenuItem.Enabled = True


        Else
            ExcluirVenda()
        End If
        ProdutoTextBox.Focus()
    End Sub
    ''' <summary>
    ''' The choice is saved as soon as it changes, and Reload then re-reads the stored settings.
    ''' </summary>
    Private Sub CheckBoxNaoImprimirVenda_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxNaoImprimirVenda.CheckedChanged
        My.Settings.NaoImprimirVenda = CheckBoxNaoImprimirVenda.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub
End Class
