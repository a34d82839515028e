' Prints a sale receipt and handles several menu and setting actions on the PDV sale form,
' including recalculating item totals and percentage discounts in the item grid. The receipt is
' drawn in one PrintPage call from the form's text boxes, the item grid, the payment grid of
' TabFinalizaVendaPDV and the receivables grid. Header lines sit at fixed offsets from a settings
' value, and everything from the item list down is stacked on a running Y position. Menu handlers
' write user choices to My.Settings, always calling Save and then Reload. The recalculation path
' writes grid cells first and then persists through SalvarItens and GravarVEnda, so that order has
' to be kept.
Imports System.Data.SqlClient
Imports System.Drawing.Printing


Imports FormOrdem = TelreRio.PDV




Partial Public Class PDV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the whole receipt in this single call; nothing here sets HasMorePages, so everything
    ''' is placed on one page. Two settings shape the layout: Impressaodetalhada picks detailed or
    ''' compact mode, and an empty customer name drops the customer, "A PRAZO" and account-statement
    ''' blocks.
    ''' </summary>
    Private Sub PrintDocumentImpMod_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocumentImpMod.PrintPage
        Dim Font7 As New Font("Arial", 7, FontStyle.Regular)
        Dim Font7b As New Font("Arial", 7, FontStyle.Bold)
        Dim Font8b As New Font("Arial", 8, FontStyle.Bold)
        Dim Font6b As New Font("Arial", 6, FontStyle.Bold)
        ' This font comes from the settings object rather than being created here, which is why it
        ' is left out of the Dispose calls at the end.
        Dim FontEmitente As System.Drawing.Font = My.Settings.FonteEmitenteImpressao


        ' LocalTexto is the running Y for the item list and everything after it. It starts from
        ' fixed values and does not move with the header offset. Detailed mode starts at 235.
        ' Compact mode starts at 160 with no customer and 235 with one.
        Dim LocalTexto As Integer = 235

        'COMPACTADO
        If My.Settings.Impressaodetalhada = False Then
            LocalTexto = 160
            ' A customer block fills offsets +70 to +140, so compact mode must start the items at
            ' 235 to stay clear of it.
            If NomeCliVendaTextBox.Text = "" Then Else LocalTexto = 235
        End If
        Dim DistanciaTextoY As Integer
        DistanciaTextoY = My.Settings.DistanciaTextoY
        'Prima definixão com distancia do topo do papel

        Dim DefinicaoMargensCabecalho As Integer

        ' Every header and customer line below is placed at a constant offset from this settings
        ' value.
        DefinicaoMargensCabecalho = My.Settings.LocalTextoCabecalho

        ''''CABEÇALHO

        e.Graphics.DrawString(FantasiaEmitenteTextBox.Text, FontEmitente, Brushes.Black, 5, DefinicaoMargensCabecalho - 10)
        ' "+ +20" is a unary plus and adds 20.
        e.Graphics.DrawString(LogradouroEmitenteTextBox.Text, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + +20)
        e.Graphics.DrawString("BAIRRO: " & BairroEmitenteTextBox.Text & "Nº.: " & NumeroEmitenteTextBox.Text, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 30)
        e.Graphics.DrawString(MunicipioEmitenteTextBox.Text & " FONE: " & Fone1EmitenteTextBox.Text, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 40)
        ' The separator is followed by the current date and time in the machine's culture format.
        e.Graphics.DrawString("---------------------------------------------" & DateTime.Now.ToString, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 55)


        ' The customer block is drawn only when a name is present; the Then branch is deliberately
        ' empty.
        If NomeCliVendaTextBox.Text = "" Then
        Else
            e.Graphics.DrawString("CLIENTE: " & NomeCliVendaTextBox.Text, Font8b, Brushes.Black, 5, DefinicaoMargensCabecalho + 70)
            e.Graphics.DrawString("CPF/CNPJ: " & CPFCNPJVendaTextBox.Text, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 90)
            e.Graphics.DrawString("END: " & EnderecoVendaTextBox.Text, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 100)
            e.Graphics.DrawString("BAIRRO.: " & BairroVendaTextBox.Text, Font7b, Brushes.Black, 5, DefinicaoMargensCabecalho + 110)
            e.Graphics.DrawString("COMP.: " & ComplVendaTextBox.Text, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 120)
            e.Graphics.DrawString("FONE: " & TelefoneVendaTextBox.Text, Font7b, Brushes.Black, 5, DefinicaoMargensCabecalho + 130)
            e.Graphics.DrawString("---------------------------------------------------------------", Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 140)
        End If
        'CORPO ITENS DA VENDA
        If My.Settings.Impressaodetalhada Then
            ' In detailed mode the seller and order lines stay at +150/+170 even without a
            ' customer. That leaves the customer area blank.
            e.Graphics.DrawString("VENDEDOR ....." & VendedorVendaTextBox.Text, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 150)
            e.Graphics.DrawString(TipoVendaTextBox.Text & "   PEDIDO:" & PedidoVendaTextBox.Text & "  ***", Font8b, Brushes.Black, 5, DefinicaoMargensCabecalho + 170)
            e.Graphics.DrawString("---------------------------------------------------------------", Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 180)
            e.Graphics.DrawString("COD DESC QTD PR UNIT PR TOTAL ", Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 190)

        Else
            ' In compact mode with no customer, the seller line moves up to +70 into the unused
            ' customer space. The column heading then ends at +120, before the item list starts at
            ' 160.
            If NomeCliVendaTextBox.Text = "" Then
                e.Graphics.DrawString("VENDEDOR ......." & VendedorVendaTextBox.Text, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 70)
                e.Graphics.DrawString(TipoVendaTextBox.Text & "   PEDIDO:" & PedidoVendaTextBox.Text & "  ***", Font8b, Brushes.Black, 5, DefinicaoMargensCabecalho + 100)
                e.Graphics.DrawString("---------------------------------------------------------------", Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 110)
                e.Graphics.DrawString("COD DESC QTD PR UNIT PR TOTAL ", Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 120)
            Else
                e.Graphics.DrawString("VENDEDOR ..." & VendedorVendaTextBox.Text, Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 150)
                e.Graphics.DrawString(TipoVendaTextBox.Text & "   PEDIDO:" & PedidoVendaTextBox.Text & "  ***", Font8b, Brushes.Black, 5, DefinicaoMargensCabecalho + 170)
                e.Graphics.DrawString("---------------------------------------------------------------", Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 180)
                e.Graphics.DrawString("COD DESC QTD PR UNIT PR TOTAL ", Font7, Brushes.Black, 5, DefinicaoMargensCabecalho + 190)
            End If
        End If

        ' Qtd_Itens starts at the row count and drops by one per drawn row. The Exit For branch is
        ' reached only if rows remain after it hits zero.
        Dim Qtd_Itens As Integer = TAB_VENDA_PRODUTOSDataGridView.RowCount
        For Each r As DataGridViewRow In TAB_VENDA_PRODUTOSDataGridView.Rows
            If Qtd_Itens > 0 Then
                ' Each item uses three 10-unit lines: cell 1, cell 2, then the numeric line. Three
                ' items starting at 235 draw down to 315 and leave LocalTexto at 325.
                e.Graphics.DrawString(r.Cells(1).Value, Font7, Brushes.Black, 5, LocalTexto)

                LocalTexto = LocalTexto + 10

                e.Graphics.DrawString(r.Cells(2).Value, Font7, Brushes.Black, 5, LocalTexto)
                LocalTexto = LocalTexto + 10

                ' FormatNumber with -1 digits uses the regional default number of decimals. A
                ' non-numeric cell makes it throw. Example: cells 4=2, 5=3.5, 7=7, 6=0.7 and
                ' 11=6.3 give "2 ... x 3.5 = 7 Desc: 0.7 Liq: 6.3", which is what
                ' CACLULAVALORPERCENTUAL leaves after a 10% discount.
                e.Graphics.DrawString(FormatNumber(r.Cells(4).Value, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & "   " & r.Cells(3).Value & "  x  " & FormatNumber(r.Cells(5).Value, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & " = " & FormatNumber(r.Cells(7).Value, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & " Desc: " & FormatNumber(r.Cells(6).Value, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & " Liq: " & FormatNumber(r.Cells(11).Value, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7, Brushes.Black, 5, LocalTexto)
                LocalTexto = LocalTexto + 10
                Qtd_Itens = Qtd_Itens - 1
            Else
                If Qtd_Itens = 0 Then Exit For
            End If
        Next
        ' For credit or term sales with a positive rate, CALCULACARTAO runs here during printing.
        ' It runs before any total is read from the text boxes, so the totals below are read after
        ' that call.
        If FormasPagVendaTextBox.Text = "CREDIÁRIO" Or FormasPagVendaTextBox.Text = "A PRAZO" Then
            If My.Settings.TaxaCrediario > 0 Then
                CALCULACARTAO()
            End If
        End If


        LocalTexto = LocalTexto + 10

        e.Graphics.DrawString("----------------------------------------------------------------------------------------", Font7, Brushes.Black, 5, LocalTexto)
        LocalTexto = LocalTexto + 10

        ' Detailed mode prints only the subtotal here and its discount/total/paid/change lines
        ' come in the next block. Compact mode prints total, discount and paid right away.
        If My.Settings.Impressaodetalhada Then
            e.Graphics.DrawString("SUB TOTAL:  " & FormatNumber(SubTotalVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10
        Else
            e.Graphics.DrawString("TOTAL:  " & FormatNumber(TotalComDescVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font8b, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10
            e.Graphics.DrawString("DESCONTO:  " & FormatNumber(DescontoVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10
            e.Graphics.DrawString("VAL PAGO:  " & FormatNumber(ValorPagoVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7b, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10

        End If


        If My.Settings.Impressaodetalhada Then
            ' The extra 10 units leave a blank line between the subtotal and the detailed totals.
            LocalTexto = LocalTexto + 10
            e.Graphics.DrawString("DESCONTO:  " & FormatNumber(DescontoVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10
            e.Graphics.DrawString("TOTAL:  " & FormatNumber(TotalComDescVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10
            e.Graphics.DrawString("VAL PAGO:  " & FormatNumber(ValorPagoVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7b, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10
            e.Graphics.DrawString("TROCO: " & FormatNumber(TrocoVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font8b, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10
        End If

        If NomeCliVendaTextBox.Text = "" Then

        Else
            ' With a customer, the amount on term is followed by a signature rule, with 20-unit
            ' gaps around it.
            e.Graphics.DrawString("A PRAZO: " & FormatNumber(APrazoVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 20
            e.Graphics.DrawString("________________________________________", Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 20
        End If

        'CORPO PAGAMENTO
        For Each r As DataGridViewRow In TabFinalizaVendaPDV.TAB_VENDA_PAGAMENTOSDataGridView.Rows
            ' Payments are read from the grid on TabFinalizaVendaPDV, another form, so that form
            ' must already hold this sale's payments when printing. Each payment row prints cell 1
            ' and the formatted cell 2 on one 10-unit line.
            e.Graphics.DrawString(r.Cells(1).Value & " Valor " & FormatNumber(r.Cells(2).Value, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10
            Qtd_Itens = Qtd_Itens - 1
        Next

        ' This change line prints in both modes. In detailed mode the change therefore appears
        ' twice on the receipt.
        e.Graphics.DrawString("TROCO: " & FormatNumber(TrocoVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7, Brushes.Black, 5, LocalTexto)
        LocalTexto = LocalTexto + 10

        e.Graphics.DrawString("________________________________________", Font7, Brushes.Black, 5, LocalTexto)
        LocalTexto = LocalTexto + 20

        ' The account statement needs both a customer name and UsuPDV set to True; the other two
        ' branches print nothing.
        If NomeCliVendaTextBox.Text = "" Then

        ElseIf My.Settings.UsuPDV = False Then
        Else
            e.Graphics.DrawString("EXTRATO DA CONTA " & FormatNumber(TotalComDescVendaTextBox.Text, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault), Font7b, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10

            ' Installments follow the same counter pattern as the items, with three 10-unit lines
            ' per grid row: cells 0 and 1, then the formatted cell 3 with cells 2, 4 and 6 as they
            ' are.
            Dim Qtd_Parcelas As Integer = TAB_RECEBERDataGridView.RowCount
            For Each r As DataGridViewRow In TAB_RECEBERDataGridView.Rows 'FINANCEIRO
                If Qtd_Parcelas > 0 Then

                    e.Graphics.DrawString("Emissão " & r.Cells(0).Value, Font7, Brushes.Black, 5, LocalTexto)
                    LocalTexto = LocalTexto + 10

                    e.Graphics.DrawString("Pagamento " & r.Cells(1).Value, Font7, Brushes.Black, 5, LocalTexto)
                    LocalTexto = LocalTexto + 10

                    e.Graphics.DrawString("Valor " & FormatNumber(r.Cells(3).Value, -1, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & " Parc. " & r.Cells(2).Value & " Venc." & r.Cells(4).Value & "    NºDoc " & r.Cells(6).Value, Font7b, Brushes.Black, 5, LocalTexto)

                    LocalTexto = LocalTexto + 10
                    Qtd_Parcelas = Qtd_Parcelas - 1
                Else
                    If Qtd_Parcelas = 0 Then Exit For
                End If
            Next
        End If

        LocalTexto = LocalTexto + 10

        ' Observations use the smallest font, 6pt bold, and print on one line however long the
        ' text is.
        e.Graphics.DrawString("Obs..:" & ObsVendaTextBox.Text, Font6b, Brushes.Black, 5, LocalTexto)
        LocalTexto = LocalTexto + 10

        e.Graphics.DrawString("---------------------------------------------------------------", Font7, Brushes.Black, 5, LocalTexto)
        LocalTexto = LocalTexto + 10

        ' The closing text comes from the FimDoc setting, so it can be changed without editing
        ' code.
        e.Graphics.DrawString(My.Settings.FimDoc, Font7, Brushes.Black, 5, LocalTexto)
        LocalTexto = LocalTexto + 10

        e.Graphics.DrawString("---------------------------------------------------------------", Font7, Brushes.Black, 5, LocalTexto)
        LocalTexto = LocalTexto + 10

        If My.Settings.Impressaodetalhada Then


            ' Only detailed mode adds the signature area. It ends with 75 units of blank space
            ' before the last separator.
            LocalTexto = LocalTexto + 20

            e.Graphics.DrawString("ASS: ", Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 20
            e.Graphics.DrawString("_________________________________________________________", Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10


            LocalTexto = LocalTexto + 75

            e.Graphics.DrawString("---------------------------------------------------------------", Font7, Brushes.Black, 5, LocalTexto)
            LocalTexto = LocalTexto + 10
        End If

        ' Only the four fonts created in this method are disposed.
        Font7.Dispose()
        Font7b.Dispose()
        Font8b.Dispose()
        Font6b.Dispose()
    End Sub

    Private Sub EtiquetasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EtiquetasToolStripMenuItem.Click
        ' Code after ShowDialog runs only once the modal dialog is dismissed, and the form's
        ' default instance is then closed.
        EtiquetasReport.ShowDialog()
        EtiquetasReport.Close()
    End Sub

    Private Sub AlteraçãoRápidaEstoqueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlteraçãoRápidaEstoqueToolStripMenuItem.Click
        ' A topmost PDV form could cover the dialog, so TopMost is cleared first. It is not set
        ' back here.
        TopMost = False
        AlteracaoEstoqueSimples.ShowDialog()
        AlteracaoEstoqueSimples.Close()
    End Sub

    Private Sub TributaçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TributaçãoToolStripMenuItem.Click
        TabTributacao.ShowDialog()
        TabTributacao.Close()
    End Sub

    Private Sub CheckBox1Controle_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1Controle.CheckedChanged
        ' Save writes the user setting and Reload reads the stored values back into My.Settings;
        ' the other handlers use the same pattern.
        My.Settings.VenderControleEstPDV = CheckBox1Controle.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub RecalculaAlteracaoItens()
        ' Loops over indexes 0 to RowCount-1, so an empty grid gives -1 and no pass. Each row gets
        ' cell 7 = cell 4 × cell 5, e.g. 2 × 3.5 = 7. Cells 6 and 11 are left unchanged. CDbl
        ' throws on text it cannot convert, and there is no handler here.
        Dim rcont As Integer = TAB_VENDA_PRODUTOSDataGridView.RowCount - 1
        For i As Integer = 0 To rcont Step +1
            TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(7).Value = CDbl(TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(4).Value) * CDbl(TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(5).Value)
        Next
    End Sub

    Private Sub AtualizaçãoCálculoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AtualizaçãoCálculoToolStripMenuItem.Click
        ' Order matters: cell values are recomputed before SalvarItens saves the items, and
        ' GravarVEnda runs after that.
        RecalculaAlteracaoItens()
        SalvarItens()
        GravarVEnda()
        ProdutoTextBox.Focus()
    End Sub

    Private Sub MelhorarPesquisaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MelhorarPesquisaToolStripMenuItem.Click
        ' Flips the flag; the inner check is just the False case of the toggle.
        If My.Settings.MelhoraPesquisaPDV = True Then
            My.Settings.MelhoraPesquisaPDV = False
        Else
            If My.Settings.MelhoraPesquisaPDV = False Then
                My.Settings.MelhoraPesquisaPDV = True
            End If
        End If

        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Public Sub RECALCULATOTAISPDV()
        ' AddNew moves the binding source to a new blank row and RemoveCurrent removes it, so the
        ' item list ends unchanged. The same pair comes before saving in the order-type handlers
        ' below.
        TAB_VENDA_PRODUTOSBindingSource.AddNew()
        TAB_VENDA_PRODUTOSBindingSource.RemoveCurrent()
        GravarVEnda()
        ' The two text values are multiplied with late binding and the Double result is written
        ' back as text, e.g. "2" and "3.5" give "7". Non-numeric text throws, and there is no
        ' handler here.
        PrecoTotalProdTextBox.Text = QuantidadeProdTextBox.Text * PrecoUntProdTextBox.Text
        ' This runs after the first GravarVEnda, so the sale is written again after the grid
        ' totals and items are refreshed.
        RecalculaAlteracaoItens()
        SalvarItens()
        GravarVEnda()
        Somar()
        ProdutoTextBox.Focus()
        ProdutoTextBox.SelectAll()
    End Sub


    Private Sub OrçamentoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrçamentoToolStripMenuItem.Click

        ' The order type is kept in settings and copied to the label and to TipoVendaTextBox,
        ' which the receipt prints next to the order number. The panel colour marks the mode:
        ' LimeGreen for ORCAMENTO and DimGray for VENDA.
        My.Settings.TipodePedido = "ORCAMENTO"
        My.Settings.Save()
        My.Settings.Reload()

        PanelEmpresa.BackColor = System.Drawing.Color.LimeGreen
        LabeltYPEvENDA.Text = "ORCAMENTO"
        TipoVendaTextBox.Text = "ORCAMENTO"
        TAB_VENDA_PRODUTOSBindingSource.AddNew()
        TAB_VENDA_PRODUTOSBindingSource.RemoveCurrent()
        SalvarItens()
        GravarVEnda()

    End Sub

    Private Sub VendaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VendaToolStripMenuItem.Click

        My.Settings.TipodePedido = "VENDA"
        My.Settings.Save()
        My.Settings.Reload()

        PanelEmpresa.BackColor = System.Drawing.Color.DimGray
        LabeltYPEvENDA.Text = "VENDA"
        TipoVendaTextBox.Text = "VENDA"
        TAB_VENDA_PRODUTOSBindingSource.AddNew()
        TAB_VENDA_PRODUTOSBindingSource.RemoveCurrent()
        SalvarItens()
        GravarVEnda()

    End Sub

    Private Sub AparênciaPadrãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AparênciaPadrãoToolStripMenuItem.Click
        PanelAparenciaPadrao.BringToFront()
        ' Two item grids exist, and ModoMercado chooses which one is sent behind the default-look
        ' panel.
        If My.Settings.ModoMercado = True Then
            TAB_VENDA_PRODUTOSDataGridView1.SendToBack()
        Else
            TAB_VENDA_PRODUTOSDataGridView.SendToBack()
        End If
        My.Settings.TemaPDV = "PADRÃO"
        My.Settings.TemaPadrao = "SIM"
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub ItensMaisVendidosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItensMaisVendidosToolStripMenuItem.Click
        TabItensVendidos.ShowDialog()
        TabItensVendidos.Close()
    End Sub

    Private Sub ProdutosDeSubstituçãoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProdutosDeSubstituçãoToolStripMenuItem.Click
        TabProdutosTributacao.ShowDialog()
        TabProdutosTributacao.Close()
    End Sub

    Private Sub TITULOSCONTASToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TITULOSCONTASToolStripMenuItem.Click
        ' The text is compared with the number 3 through late-bound conversion, so "2" is refused
        ' and "3" is allowed. Non-numeric text throws here.
        If NivelTextBox.Text < 3 Then
            MessageBox.Show("Não permitido")
        Else
            TabReceber.ShowDialog()
            TabReceber.Close()
        End If
    End Sub


    ''' <summary>
    ''' Applies the sale-wide percentage to every row. Cell 11 starts at cell 7, cell 18 stores the
    ''' percentage, cell 6 = cell 7 × percent / 100, and cell 11 drops by cell 6. Example: cell 7 =
    ''' 7 at 10% gives 0.7 and 6.3. Because cell 7 is the base, RecalculaAlteracaoItens has to run
    ''' first when quantities or prices change.
    ''' </summary>
    Public Sub CACLULAVALORPERCENTUAL()
        Try
            For Each rc As DataGridViewRow In TAB_VENDA_PRODUTOSDataGridView.Rows
                rc.Cells(11).Value = rc.Cells(7).Value
                rc.Cells(18).Value = DescPercentualVendaTextBox.Text
                rc.Cells(6).Value = rc.Cells(7).Value * rc.Cells(18).Value / 100
                rc.Cells(11).Value = rc.Cells(11).Value - rc.Cells(6).Value

                ' SalvarItens runs once per row. If a row throws, the earlier rows are already
                ' changed and saved, and the loop stops at the message box.
                SalvarItens()

            Next

            ProdutoTextBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Calcula Valor Pelo %")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same percentage calculation to the item being entered, using its text boxes
    ''' instead of the grid. Example: total 50 at 10% gives a discount of 5 and a net of 45.
    ''' </summary>
    Public Sub CACLULAVALORPERCENTUALitem()
        Try
            ValorLiquidoProdTextBox.Text = PrecoTotalProdTextBox.Text
            DescPercentualItemProdTextBox.Text = DescPercentualVendaTextBox.Text
            ' The text values are converted with late binding for the arithmetic. Empty or
            ' non-numeric text throws, and the catch below shows the error.
            DescontoProdTextBox.Text = ValorLiquidoProdTextBox.Text * DescPercentualItemProdTextBox.Text / 100
            ValorLiquidoProdTextBox.Text = ValorLiquidoProdTextBox.Text - DescontoProdTextBox.Text

            ProdutoTextBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Calcula Valor Pelo %")
        End Try
    End Sub
End Class
