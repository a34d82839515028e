' Handles the point-of-sale form's sale-entry events and its receipt printing. The items grid
' TAB_VENDA_PRODUTOSDataGridView and the sale text boxes are the shared state that the totals,
' duplicate-item, reprint and receipt routines all read and write. Preferences such as wholesale
' pricing, record blocking and panel colours live in My.Settings, and each change is followed by
' Save and Reload so it persists. Before SalvarItens is called, the code adds a blank row to the
' binding source and removes it again. Several menu actions compare NivelTextBox with a threshold
' before opening a modal dialog. Focus is always sent back to the product field so scanning can
' continue.
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Data.Odbc
Imports WindowsInput
Imports WindowsInput.Native
Imports System.Net.Sockets
Imports System.IO.Ports
Imports MessagingToolkit.QRCode.Codec
Imports RM.Api.Pix.BancoBrasil
Imports Newtonsoft.Json
Imports QRCoder
Imports Microsoft.Reporting.WinForms

Partial Public Class PDV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates the sale-level discount as the sum of the per-item discounts. It does this only
    ''' when the items carry the discount; otherwise the three totals fields are left untouched.
    ''' </summary>
    Public Sub SomarDescontoItem()

        ' Tenta executar as linhas de código a seguir 
        Try
            Dim TotalDescontoItem As Double

            ' With the setting off, or with an empty grid, nothing is written.
            If My.Settings.CalcularPercVendaNosItens = True Then

                For Each linha As DataGridViewRow In TAB_VENDA_PRODUTOSDataGridView.Rows

                    ' Column 6 holds each item's discount. For example, with a subtotal of 100 and
                    ' item discounts of 2 and 3, the running total ends at 5.
                    TotalDescontoItem = TotalDescontoItem + linha.Cells(6).Value

                    ' The fields are rewritten on every pass, so after the last row they show the
                    ' full sum: discount 5, total with discount 95, amount to pay 95.
                    ' SubTotalVendaTextBox.Text is converted to a number implicitly for the
                    ' subtraction.
                    DescontoVendaTextBox.Text = FormatNumber(TotalDescontoItem)
                    TotalComDescVendaTextBox.Text = FormatNumber(SubTotalVendaTextBox.Text - TotalDescontoItem)
                    LabelTotalPagarNumero.Text = FormatNumber(TotalComDescVendaTextBox.Text)

                Next

            End If

            ' Se ocorrer algum erro 
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Desconto Item")
        End Try

    End Sub
    ''' <summary>
    ''' Opens the sale-discount dialog, but only for a sale whose status is EM ANDAMENTO. The items
    ''' are saved first so the dialog works with stored data.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        If StatusVendaOrcPreVendaTextBox.Text <> "EM ANDAMENTO" Then
            MessageBox.Show("Venda ja Concluida!")
            ProdutoTextBox.Focus()
            Exit Sub
        End If

        ' The button stays disabled while the modal dialog is open and is re-enabled only after it
        ' closes.
        Me.Button1.Enabled = False

        ' Adding a blank row and removing it at once leaves the list unchanged, but it ends
        ' editing of the current row. Values typed into the grid therefore reach the data source
        ' before SalvarItens writes them.
        TAB_VENDA_PRODUTOSBindingSource.AddNew()
        TAB_VENDA_PRODUTOSBindingSource.RemoveCurrent()

        Call SalvarItens()

        TabDescVenda.ShowDialog()
        TabDescVenda.Close()

        Me.Button1.Enabled = True

        ProdutoTextBox.Focus()

    End Sub
    ''' <summary>
    ''' This handler and CadClienteToolStripMenuItem_Click both open the customer dialog modally and
    ''' then return focus to product entry.
    ''' </summary>
    Private Sub BtnCaixa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCaixa.Click

        TabClientes.ShowDialog()

        TabClientes.Close()


        ProdutoTextBox.Focus()
    End Sub

    Private Sub CadClienteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadClienteToolStripMenuItem.Click

        TabClientes.ShowDialog()
        TabClientes.Close()

        ProdutoTextBox.Focus()
    End Sub
    Private Sub PAGARToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PAGARToolStripMenuItem.Click

        ' NivelTextBox.Text is converted to a number for this comparison, so any level below 3 is
        ' refused. Text that is not a number raises a conversion error here.
        If NivelTextBox.Text < 3 Then
            MessageBox.Show("Não permitido")
            Exit Sub
        End If

        TabPagar.ShowDialog()

        TabPagar.Close()

    End Sub
    ''' <summary>
    ''' Draws the non-fiscal receipt in three blocks: header, one entry per item, then footer. The
    ''' header and footer are each drawn once for every row in DataGridViewRowQuebra, so with zero
    ''' rows there only the item lines print. HasMorePages is never set, so everything is drawn on a
    ''' single page.
    ''' </summary>
    Private Sub PrintDocumentGererico_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentGererico.PrintPage

        Dim fontComprovanteMenor As New Font("Arial", 7, FontStyle.Bold)
        Dim fontItem As New Font("Verdana", 7)
        Dim fontObs As New Font("Verdana", 6, FontStyle.Bold)
        'definir a posição de inicio do cupom, na vertical
        Dim pos_y As Integer = 10  'posição na vertical
        'definir uma variável numérica para controlar o incremento na vertical para cada linha do cupom
        Dim incremento As Integer
        incremento = My.Settings.DistanciaTextoY
        'Cabeçalho, que traz informações coletadas no ABA - Opções / Cupom Fiscal
        Dim espaçamentocabecalho As Integer
        espaçamentocabecalho = My.Settings.LocalTextoCabecalho


        'CABECALHO
        'ESCREVENDO NO INICIO DA PÁGINA (HORIZONTAL, VERTICAL)

        Dim rows As Integer
        Dim rowscab As Integer

        Dim quantidades As Integer
        ' The counter starts at the row count and drops by one per pass, so the header block
        ' repeats once per row.
        rowscab = DataGridViewRowQuebra.RowCount
        For Each linhacab As DataGridViewRow In DataGridViewRowQuebra.Rows
            If rowscab > 0 Then

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("      " & NomeEmitenteTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" END.: " & LogradouroEmitenteTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" BAIRRO: " & BairroEmitenteTextBox.Text & "   Nº.: " & NumeroEmitenteTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)


                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(MunicipioEmitenteTextBox.Text & " FONE: " & Fone1EmitenteTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" ----------------------------------------------", fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" CLIENTE: " & NomeCliVendaTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" CPF: " & CPFCNPJVendaTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" END: " & EnderecoVendaTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" FONE: " & TelefoneVendaTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)


                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" COMP.: " & ComplVendaTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" Bairro.: " & BairroVendaTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("    VENDEDOR        DATA     HORA ", fontComprovanteMenor, Brushes.Black, 5, pos_y)


                pos_y += incremento
                pos_y += 5

                ' The print time comes from the clock at the moment of printing, not from a time
                ' stored with the sale.
                e.Graphics.DrawString("   " & VendedorVendaTextBox.Text & "  " & Date.Now.ToString & "         ", fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("            " & TipoVendaTextBox.Text & "   PEDIDO:" & PedidoVendaTextBox.Text, fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" ---------------------------------------------", fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString(" COD   DESC   QTD   PR   UNIT   PR TOTAL ", fontComprovanteMenor, Brushes.Black, 5, pos_y)


                pos_y += incremento
                pos_y += 5
                rowscab = rowscab - 1

            ElseIf rowscab = 0 Then
                Exit For
            End If
        Next

        ' Each item takes two printed lines: first the code and description, then the
        ' quantity/price breakdown.
        quantidades = TAB_VENDA_PRODUTOSDataGridView.RowCount
        For Each linha As DataGridViewRow In TAB_VENDA_PRODUTOSDataGridView.Rows
            If quantidades > 0 Then

                pos_y += incremento
                pos_y += 5


                ' Column 1 is the product code that VerificaItemLancado also compares; column 2 is
                ' printed beside it.
                e.Graphics.DrawString(linha.Cells(1).Value & " " & linha.Cells(2).Value, fontItem, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5

                ' Layout is column 4, then column 3, then "x" column 5, then "=" column 7. Column
                ' 4 is the value VerificaItemLancado adds up as quantity, and column 5 is the one
                ' it copies as unit price.
                e.Graphics.DrawString("   " & FormatNumber(linha.Cells(4).Value) & "   " & linha.Cells(3).Value & "  x  " & FormatNumber(linha.Cells(5).Value) & "  =  " & FormatNumber(linha.Cells(7).Value), fontItem, Brushes.Black, 5, pos_y)


                pos_y += incremento
                pos_y += 5
                quantidades = quantidades - 1

            ElseIf quantidades = 0 Then
                Exit For
            End If
        Next


        ' The footer takes all its amounts from the sale text boxes, not from the grid. It prints
        ' the values as they stand when the page is drawn.
        rows = DataGridViewRowQuebra.RowCount
        For Each linharodape As DataGridViewRow In DataGridViewRowQuebra.Rows
            If rows > 0 Then

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("------------------------------------------------", fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("  SUB TOTAL:  " & FormatNumber(SubTotalVendaTextBox.Text) & "  DESCONTO:  " & FormatNumber(DescontoVendaTextBox.Text), fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("  TOTAL:  " & FormatNumber(TotalComDescVendaTextBox.Text) & "  VAL PAGO:  " & FormatNumber(ValorPagoVendaTextBox.Text), fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("  TROCO: " & FormatNumber(TrocoVendaTextBox.Text) & "  A PRAZO: " & FormatNumber(APrazoVendaTextBox.Text), fontComprovanteMenor, Brushes.Black, 5, pos_y)

                pos_y += incremento
                pos_y += 5

                e.Graphics.DrawString(" ", fontComprovanteMenor, Brushes.Black, 5, pos_y)


                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("  Obs..:   " & ObsVendaTextBox.Text, fontObs, Brushes.Black, 5, pos_y)


                pos_y += incremento
                pos_y += 5

                e.Graphics.DrawString("           Nao e Documento Fiscal PDV             ", fontComprovanteMenor, Brushes.Black, 5, pos_y)


                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("-------------------------------------------", fontComprovanteMenor, Brushes.Black, 5, pos_y)

                ' These advances with no text leave a blank gap of four line heights above the
                ' signature line.
                pos_y += incremento
                pos_y += 5

                pos_y += incremento
                pos_y += 5

                pos_y += incremento
                pos_y += 5

                pos_y += incremento
                pos_y += 5
                e.Graphics.DrawString("  ASS:------------------------------------ ", fontComprovanteMenor, Brushes.Black, 5, pos_y)
                pos_y += incremento
                pos_y += 5
                rows = rows - 1


            ElseIf rows = 0 Then
                Exit For
            End If

        Next

        ' The fonts were created for this page only, so they are released before the handler
        ' returns.
        fontComprovanteMenor.Dispose()
        fontItem.Dispose()
        fontObs.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the wholesale/retail button's caption and colour from the saved PrecoAtacado flag:
    ''' white VAREJO or dark red ATACADO.
    ''' </summary>
    Private Sub Verificabotaoatacado()

        If My.Settings.PrecoAtacado = False Then


            ButtonVarejAtac.Text = "VAREJO"

            ButtonVarejAtac.BackColor = Color.White
        End If


        If My.Settings.PrecoAtacado = True Then


            ButtonVarejAtac.Text = "ATACADO"

            ButtonVarejAtac.BackColor = Color.DarkRed
        End If

    End Sub

    Private Sub AtacadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtacadoToolStripMenuItem.Click


        ' When BloquearAtacado is on, the mode cannot be switched from here and the flag is left
        ' unchanged.
        If My.Settings.BloquearAtacado = False Then

            If My.Settings.PrecoAtacado = True Then
                MessageBox.Show("Mudança de atacado para varejo")
                My.Settings.PrecoAtacado = False
                ButtonVarejAtac.Text = "VAREJO"
                ButtonVarejAtac.BackColor = Color.White
            Else
                If My.Settings.PrecoAtacado = False Then
                    MessageBox.Show("Mudança de varejo para atacado")
                    My.Settings.PrecoAtacado = True
                    ButtonVarejAtac.Text = "ATACADO"
                    ButtonVarejAtac.BackColor = Color.DarkRed
                End If
            End If

            ' Save writes the flipped flag to user settings, and Reload re-reads the stored values
            ' into My.Settings.
            My.Settings.Save()
            My.Settings.Reload()
        Else
            MessageBox.Show("Atacado Bloqueado!")
        End If

        ProdutoTextBox.Focus()
        ProdutoTextBox.SelectAll()

    End Sub
    ''' <summary>
    ''' Compares each row's code in column 1 with every later row. Without Acumula Quantidade (which
    ''' LancarItens does) a duplicate pair is either merged or dropped, depending on the answer.
    ''' </summary>
    Private Sub VerificaItemLancado()

        Dim row As Integer
        Dim t As Integer

        ' The outer index stops one row before the last, because each row m is only compared with
        ' rows after it.
        row = TAB_VENDA_PRODUTOSDataGridView.Rows.Count - 2
        For m = 0 To row
            ' The inner index walks from the last row down towards m. Each matching pair is
            ' handled in turn.
            For t = (TAB_VENDA_PRODUTOSDataGridView.Rows.Count) - 1 To m + 1 Step -1 'from count - 1 down to row + 1

                If TAB_VENDA_PRODUTOSDataGridView.Item(1, m).Value = TAB_VENDA_PRODUTOSDataGridView.Item(1, t).Value Then

                    If My.Settings.NaoPerguntarAcumulaItemVenda = False Then

                        Dim result As Integer = MessageBox.Show("Item ja lançado, acumular quantidades?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

                        If result = DialogResult.Yes Then


                            ' Merging adds the quantities in column 4 of both rows. For example, 2
                            ' and 3 give 5 in QuantidadeTextBox, while the unit price comes from
                            ' column 5 of the earlier row.
                            QuantidadeTextBox.Text = CDec(TAB_VENDA_PRODUTOSDataGridView.Item(4, m).Value) + CDec(TAB_VENDA_PRODUTOSDataGridView.Item(4, t).Value)

                            ProdutoTextBox.Text = ProdutoEstoqueTextBox.Text

                            QuantidadeTextBox.Focus()

                            PrecoUnitarioTextbox.Text = CDec(TAB_VENDA_PRODUTOSDataGridView.Item(5, m).Value)
                            ' t is always greater than m, so removing t first keeps index m
                            ' pointing at the same row for the second removal.
                            RemoverItem(t)
                            RemoverItem(m)
                        Else

                            ' Answering No keeps the earlier row and drops only the later one.
                            RemoverItem(t)

                            ProdutoTextBox.Focus()
                        End If

                    End If


                End If
            Next t
        Next m


    End Sub

    ''' <summary>
    ''' Mono: Rows.RemoveAt on a bound grid removes only the grid's row, and the item stays in the table
    ''' and the database; .NET deletes it from the source (and SalvarItens from the database). The grid
    ''' follows a row removed from the source.
    ''' </summary>
    Private Sub RemoverItem(Linha As Integer)
        ' Type.GetType returns Nothing unless the Mono runtime type can be found, which is how
        ' .NET and Mono are told apart at run time.
        If Type.GetType("Mono.Runtime") Is Nothing Then TAB_VENDA_PRODUTOSDataGridView.Rows.RemoveAt(Linha) Else TAB_VENDA_PRODUTOSBindingSource.RemoveAt(Linha)
    End Sub
    ''' <summary>
    ''' Turns a quantity prefix typed into the product field into a quantity. A text of up to five
    ''' characters followed by "*" is moved into QuantidadeTextBox, and the product field is
    ''' cleared. Each Mid call returns a single "*" only when the asterisk is the last character at
    ''' exactly that length.
    ''' </summary>
    Private Sub ProdutoTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProdutoTextBox.TextChanged


        Dim First_Digits As String = Mid(ProdutoTextBox.Text, 2, 2)

        Dim SecondPart As String = Mid(ProdutoTextBox.Text, 3, 3)
        Dim Thirdpart As String = Mid(ProdutoTextBox.Text, 4, 4)
        Dim FourthPart As String = Mid(ProdutoTextBox.Text, 5, 5)
        Dim FifthPart As String = Mid(ProdutoTextBox.Text, 6, 6)


        ' For example, "3*" sets the quantity to 3 and "12*" to 12. A lone "*" matches no branch,
        ' so nothing changes.
        If First_Digits = "*" Then
            QuantidadeTextBox.Text = Mid(ProdutoTextBox.Text, 1, 1)
            ProdutoTextBox.SelectAll()
            ' Clearing raises TextChanged again with empty text. Every Mid call then returns an
            ' empty string, so no branch runs a second time.
            ProdutoTextBox.Clear()
            ProdutoTextBox.Focus()

        End If

        If SecondPart = "*" Then
            QuantidadeTextBox.Text = Mid(ProdutoTextBox.Text, 1, 2)
            ProdutoTextBox.SelectAll()
            ProdutoTextBox.Clear()
            ProdutoTextBox.Focus()

        End If

        If Thirdpart = "*" Then
            QuantidadeTextBox.Text = Mid(ProdutoTextBox.Text, 1, 3)
            ProdutoTextBox.SelectAll()
            ProdutoTextBox.Clear()
            ProdutoTextBox.Focus()

        End If

        If FourthPart = "*" Then

            QuantidadeTextBox.Text = Mid(ProdutoTextBox.Text, 1, 4)
            ProdutoTextBox.SelectAll()
            ProdutoTextBox.Clear()
            ProdutoTextBox.Focus()

        End If

        If FifthPart = "*" Then
            QuantidadeTextBox.Text = Mid(ProdutoTextBox.Text, 1, 5)
            ProdutoTextBox.SelectAll()
            ProdutoTextBox.Clear()
            ProdutoTextBox.Focus()
        End If


    End Sub


    Private Sub NovaVendaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NovaVendaToolStripMenuItem.Click

        ' A new sale can be started only when the current one is no longer EM ANDAMENTO.
        If StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO" Then
            MessageBox.Show("JA EXISTE MA VENDA EM ANDAMENTO, FINALIZE PRIMEIRO!")
            ProdutoTextBox.Focus()
            ProdutoTextBox.SelectAll()
            Exit Sub
        End If

        Call Adicionar_NovaVenda()

    End Sub

    Private Sub AlterarVendaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlterarVendaToolStripMenuItem.Click

        BtnAlterarVenda.PerformClick()

    End Sub

    ''' <summary>
    ''' Flips the Bloqueiaregistros preference and persists it immediately.
    ''' </summary>
    Private Sub BloqueiaRegistrosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BloqueiaRegistrosToolStripMenuItem.Click

        If My.Settings.Bloqueiaregistros = True Then
            My.Settings.Bloqueiaregistros = False
        Else
            If My.Settings.Bloqueiaregistros = False Then
                My.Settings.Bloqueiaregistros = True
            End If
        End If

        My.Settings.Save()
        My.Settings.Reload()
    End Sub
    ''' <summary>
    ''' Recalculates the margin and profit figures on the items, commits any pending grid edit with
    ''' the same AddNew/RemoveCurrent pair, and then saves the items.
    ''' </summary>
    Private Sub CuponsAutoHabilitadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CuponsAutoHabilitadoToolStripMenuItem.Click

        Call CalculaMargemVendaItens()
        Call CalculaVendaLucroRealItens()

        TAB_VENDA_PRODUTOSBindingSource.AddNew()
        TAB_VENDA_PRODUTOSBindingSource.RemoveCurrent()

        Call SalvarItens()
    End Sub
    ''' <summary>
    ''' Reprints a second copy of the last completed sale and then starts a new sale. Any exception
    ''' ends the handler with no message shown and without returning focus to the product field.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Try
            ' The reprint is refused only when a product is loaded and the sale status is EM
            ' ANDAMENTO.
            If ProdutoProdTextBox.Text <> "" And StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO" Then
                MessageBox.Show("Existe uma venda em andamento!")
                ProdutoTextBox.Focus()
                Exit Sub
            End If

            Dim result As Integer = MessageBox.Show("Imprimir segunda via da Última Venda?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If result = DialogResult.Yes Then

                ' Loads the latest completed sale for today, limited to this machine's computer
                ' name.
                Me.TAB_VENDATableAdapter.FillUltimaVendaConcluida(Me._OBSATODataSet.TAB_VENDA, Date.Today, Date.Today, My.Computer.Name)

                ' PedidoVendaTextBox is read after the previous fill, so the item query uses
                ' whatever order number the form shows at that point. CInt fails on empty text,
                ' and that failure is swallowed by the Catch.
                Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, CInt(PedidoVendaTextBox.Text))

                Call Somar()

                Call VerificaSituacaoVenda()

                Call Imprime40ImpMod()

                ' Once printed, the loaded sale is replaced by a fresh one, so the form does not
                ' stay on the reprinted order.
                Call Adicionar_NovaVenda()


            End If

            ProdutoTextBox.Focus()

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' One chosen colour is used for both panel backgrounds (sale in progress and sale completed)
    ''' and for the company label. Cancelling the dialog leaves everything unchanged.
    ''' </summary>
    Private Sub TEMAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TEMAToolStripMenuItem.Click

        ' Create an instance of the ColorDialog
        Dim ncolordialog As New ColorDialog
        Dim result As DialogResult
        ' Show the color dialog.
        result = ncolordialog.ShowDialog()
        ' See if we get the OK response.
        If (result = DialogResult.OK) Then
            My.Settings.CorFundoPanelVendaAndamento = ncolordialog.Color
            My.Settings.CorFundoPanelVendaConcluida = ncolordialog.Color
            ' The completed-panel font is forced to white whatever background colour is picked.
            My.Settings.CorFontePanelVendaConcluida = Color.White
            My.Settings.Save()
            My.Settings.Reload()
            LabelEmpresaLive.ForeColor = ncolordialog.Color
            PanelBaixo.BackColor = ncolordialog.Color
            PanelEmpresa.BackColor = ncolordialog.Color


        End If


    End Sub
    ''' <summary>
    ''' Prints a page containing a single dash. The job carries almost no content; the Portuguese
    ''' note ties it to opening the cash drawer.
    ''' </summary>
    Private Sub PrintDocumentGaveta_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocumentGaveta.PrintPage

        Dim fontGaveta As New Font("Arial", 7, FontStyle.Bold)

        e.Graphics.DrawString("-", fontGaveta, Brushes.Black, 5, 5)
        fontGaveta.Dispose()

        'formatar para disparar informações para dentro da GAVETA ABRIR

    End Sub
    Private Sub BTNVendedor_Click(sender As Object, e As EventArgs) Handles BTNVendedor.Click

        ' Users at level 1 or below get the authorisation login. Higher levels go straight to the
        ' closing-amount dialog.
        If NivelTextBox.Text <= 1 Then

            BTNVendedor.Enabled = False

            LoginAutorizavb.ShowDialog()

            LoginAutorizavb.Close()

            BTNVendedor.Enabled = True

        Else
            InformaValorFechamento.ShowDialog()

            InformaValorFechamento.Close()
        End If

    End Sub

    Private Sub SuprimentoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SuprimentoToolStripMenuItem.Click

        ' Cash supply, like withdrawal (SANGRIA), needs a level above 1.
        If NivelTextBox.Text <= 1 Then
            MessageBox.Show("Sem permissão")
            Exit Sub
        End If

        Suprimento.ShowDialog()

        Suprimento.Close()
    End Sub

    Private Sub SANGRIAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SANGRIAToolStripMenuItem.Click

        If NivelTextBox.Text <= 1 Then
            MessageBox.Show("Sem permissão")
            Exit Sub
        End If

        Sangria.ShowDialog()

        Sangria.Close()

    End Sub

    ''' <summary>
    ''' Whenever this button receives focus, for example by Tab, focus is handed straight back to
    ''' the product field.
    ''' </summary>
    Private Sub BtnCancelarItem_GotFocus(sender As Object, e As EventArgs) Handles BtnCancelarItem.GotFocus
        ProdutoTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Errors return focus to the product field without a message.
    ''' </summary>
    Private Sub TAB_VENDA_PRODUTOSDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles TAB_VENDA_PRODUTOSDataGridView.KeyDown
        Try
            ' Only Enter triggers the recalculation of the totals; other keys pass through to the
            ' grid as usual.
            If e.KeyCode = Keys.Enter Then
                Call RECALCULATOTAISPDV()
            End If
        Catch ex As Exception
            ProdutoTextBox.Focus()
            ProdutoTextBox.SelectAll()
        End Try

    End Sub


End Class
