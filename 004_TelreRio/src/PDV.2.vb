' Prints the NFC-e consumer receipt for the sale loaded in the PDV form, and handles several of
' the form's buttons, menu items and its closing event. Printing reads every value directly from
' the form's text boxes and two grids. It draws them from top to bottom by moving a running
' vertical offset down the page. Before the QR code is drawn, GerarQrCodeImagem builds a query
' string from the access key, the environment setting and the total, and GerarQRCodeXml turns it
' into a bitmap. Several menu items forward to buttons through PerformClick, and some handlers
' write My.Settings flags that Save stores for later sessions.
Imports System
Imports NFe
Imports NFe.Classes
Imports NFe.Service
Imports System.Drawing.Image
Imports Microsoft.VisualBasic.ApplicationServices
Imports WindowsInput
Imports NFe.Service.ConsultaProtocolo
Imports System.Xml.Serialization
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports ZXing
Imports ZXing.Common
Imports QRCoder

Partial Public Class PDV
    Inherits System.Windows.Forms.Form

    Dim VALOR As Double


    ''' <summary>
    ''' Draws a single page. HasMorePages is never set, so every item, every receivable row and the
    ''' QR code go on this one page however long the sale is.
    ''' </summary>
    Private Sub PrintDocumentNFCe_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocumentNFCe.PrintPage
        ' Define a fonte que sera impressa

        Dim font As New Drawing.Font("Arial", 7, FontStyle.Regular)
        Dim font3 As New Drawing.Font("Arial", 6, FontStyle.Bold)
        Dim font4 As New Drawing.Font("Arial", 5, FontStyle.Bold)
        Dim font5 As New Drawing.Font("Arial", 11, FontStyle.Bold)
        Dim font6 As New Drawing.Font("Arial", 7, FontStyle.Bold)
        Dim font7 As New Drawing.Font("Arial", 8, FontStyle.Bold)

        Dim c As Integer
        Dim Y As Integer 'Y= Linha
        Dim X As Integer

        Dim T1 As Double
        Dim T2 As Double
        Dim T3 As Double

        ' SubTotalVendaTextBox and DescontoVendaTextBox must hold numbers the current culture can
        ' parse, or CType throws and nothing prints. T1 is the gross total, T3 the discount and T2
        ' the net: a subtotal of 100,00 with a discount of 10,00 gives T2 = 90,00.
        T1 = CType(SubTotalVendaTextBox.Text, Double)
        T2 = CType(SubTotalVendaTextBox.Text, Double) - CType(DescontoVendaTextBox.Text, Double)
        T3 = CType(DescontoVendaTextBox.Text, Double)

        e.Graphics.DrawString(NomeEmitenteTextBox.Text, font5, Brushes.Black, 10 + 0, 30 + 0) ' nome empresa
        e.Graphics.DrawString(FantasiaEmitenteTextBox.Text, font3, Brushes.Black, 30 + 0, 50 + 0) ' outro nome empresa
        e.Graphics.DrawString(LogradouroEmitenteTextBox.Text + ", " + NumeroEmitenteTextBox.Text + " ," + BairroEmitenteTextBox.Text + ", " + MunicipioEmitenteTextBox.Text + "/" + UFEmitenteTextBox.Text, font3, Brushes.Black, 10 + 0, 60 + 0)
        e.Graphics.DrawString("Cep:" + CepEmitenteTextBox.Text + " Fone:" + Fone1EmitenteTextBox.Text, font3, Brushes.Black, 20 + 0, 70 + 0)
        e.Graphics.DrawString("CNPJ:" + CnpjEmitenteTextBox.Text + "     IE:" + IEEmitenteTextBox.Text, font3, Brushes.Black, 10 + 0, 80 + 0)

        e.Graphics.DrawString("------------------------------------------------------------------------------------------------------------------", font3, Brushes.Black, 2 + 0, 90 + 0)
        e.Graphics.DrawString("Documento Auxiliar Nota Fiscal de Consumidor Eletrônica", font3, Brushes.Black, 10 + 0, 100 + 0)
        ' Only the exact text "VENDA CONTIG" selects the contingency heading; any other value
        ' prints the authorised heading.
        If TipoVendaTextBox.Text = "VENDA CONTIG" Then
            e.Graphics.DrawString("        EMITIDA EM CONTIGÊNCIA ", font5, Brushes.Black, 10 + 0, 110 + 0)
            e.Graphics.DrawString("                Pendente de Autorização", font3, Brushes.Black, 10 + 0, 125 + 0)
        Else
            e.Graphics.DrawString("        NFCe AUTORIZADA", font5, Brushes.Black, 10 + 0, 110 + 0)
            e.Graphics.DrawString("                Autorizada na Sefaz", font3, Brushes.Black, 10 + 0, 125 + 0)
        End If


        ' linha
        e.Graphics.DrawString("------------------------------------------------------------------------------------------------------------------", font3, Brushes.Black, 2 + 0, 130 + 0)
        ' descrição de produto



        e.Graphics.DrawString("Codigo    Descricao        UN   QTD   VL UNIT   VL TOTAL ", font3, Brushes.Black, 2 + 0, 140 + 0)

        ' linha
        e.Graphics.DrawString("------------------------------------------------------------------------------------------------------------------", font3, Brushes.Black, 2 + 0, 150 + 0)

        ' Define o ponto inicial da impressao

        Y = 160 + 0
        ' Each item uses three print lines, 10 units apart: the code at Y, the description at X,
        ' and unit, quantity and prices at c. The first item lands at 160, 170 and 180.
        X = 170 + 0
        c = 180 + 0


        'DataGridView

        ' Imprime os itens de pedido:




        For C1 = 0 To _
                     TAB_VENDA_PRODUTOSDataGridView.RowCount - 1

            e.Graphics.DrawString(TAB_VENDA_PRODUTOSDataGridView.Rows(C1).Cells(1).Value, font3, Brushes.Black, 2 + 0, CType(Y, Single))
            e.Graphics.DrawString(TAB_VENDA_PRODUTOSDataGridView.Rows(C1).Cells(2).Value, font4, Brushes.Black, 10 + 0, CType(X, Single))
            ' Cells 3, 4, 5 and 7 share the third line. They are placed by their x positions (45,
            ' 20, 100, 180), not by the order they are drawn in.
            e.Graphics.DrawString(TAB_VENDA_PRODUTOSDataGridView.Rows(C1).Cells(3).Value, font3, Brushes.Black, 45 + 0, CType(c, Single))
            e.Graphics.DrawString("  X  ", font3, Brushes.Black, 80 + 0, CType(c, Single))
            e.Graphics.DrawString(FormatNumber(TAB_VENDA_PRODUTOSDataGridView.Rows(C1).Cells(4).Value), font3, Brushes.Black, 20 + 0, CType(c, Single))
            e.Graphics.DrawString(FormatNumber(TAB_VENDA_PRODUTOSDataGridView.Rows(C1).Cells(5).Value), font3, Brushes.Black, 100 + 0, CType(c, Single))

            e.Graphics.DrawString(FormatNumber(TAB_VENDA_PRODUTOSDataGridView.Rows(C1).Cells(7).Value), font3, Brushes.Black, 180 + 0, CType(c, Single))

            ' Moving all three offsets by 30 keeps items from overlapping: the second item prints
            ' at 190, 200 and 210. After the loop, Y is the first free line below the last item.
            Y = Y + 30
            X = X + 30
            c = c + 30
        Next

        e.Graphics.DrawString("-------------------------------------------------------------------------------------------------------------------", font3, Brushes.Black, 2 + 0, CType(Y, Single))
        Y = Y + 10
        e.Graphics.DrawString("QTD. TOTAL DE ITENS:                                      " + ItemVendaTextBox.Text, font3, Brushes.Black, 10 + 0, CType(Y, Single))
        Y = Y + 10
        e.Graphics.DrawString("VALOR TOTAL:", font7, Brushes.Black, 10 + 0, CType(Y, Single))
        ' Adding 0 keeps the value on its label's line, with the value placed at x 180.
        Y = Y + 0
        e.Graphics.DrawString(FormatNumber(T1), font7, Brushes.Black, 180 + 0, CType(Y, Single))

        Y = Y + 15
        e.Graphics.DrawString("Desconto.:", font3, Brushes.Black, 10 + 0, CType(Y, Single))
        Y = Y + 0
        e.Graphics.DrawString(FormatNumber(T3), font3, Brushes.Black, 180 + 0, CType(Y, Single))

        Y = Y + 15
        e.Graphics.DrawString("Valor Liquido.:", font7, Brushes.Black, 10 + 0, CType(Y, Single))
        Y = Y + 0
        e.Graphics.DrawString(FormatNumber(T2), font7, Brushes.Black, 180 + 0, CType(Y, Single))

        Y = Y + 15
        e.Graphics.DrawString("FORMA DE PAGAMENTO:                         Valor Pago", font3, Brushes.Black, 10 + 0, CType(Y, Single))
        Y = Y + 10
        e.Graphics.DrawString(FormasPagVendaTextBox.Text + ":                                                       " + FormatNumber(ValorPagoVendaTextBox.Text), font3, Brushes.Black, 10 + 0, CType(Y, Single))
        Y = Y + 10
        ' The Troco label and the account heading are drawn at the same Y. Spaces push the label
        ' to the right so both fit on one line, and the change value is printed only after the
        ' account rows below.
        e.Graphics.DrawString("                                                                      Troco", font3, Brushes.Black, 10 + 0, CType(Y, Single))
        e.Graphics.DrawString("EXTRATO DA CONTA " + FormatNumber(APrazoVendaTextBox.Text), font6, Brushes.Black, 10 + 0, CType(Y, Single))
        Y = Y + 10

        'Extradto Contas ' 
        Dim extconta As Integer
        ' extconta starts at the grid's row count and drops by one for each printed row, so the
        ' loop stops once that many rows have been drawn.
        extconta = TAB_RECEBERDataGridView.RowCount

        For Each row As DataGridViewRow In TAB_RECEBERDataGridView.Rows
            If extconta > 0 Then
                e.Graphics.DrawString(CType(row.Cells(0).Value, String), font, Brushes.Black, 5 + 0, CType(Y, Single))
                Y = Y + 10
                e.Graphics.DrawString(CType(row.Cells(1).Value, String), font, Brushes.Black, 5 + 0, CType(Y, Single))
                Y = Y + 10
                ' Each receivable row takes three lines: cell 0, then cell 1, then cells 6, 2 and
                ' 4 with the formatted cell 3 after the "=".
                e.Graphics.DrawString(row.Cells(6).Value & "       " & row.Cells(2).Value & "   " & row.Cells(4).Value & "   =    " & FormatNumber(row.Cells(3).Value), font, Brushes.Black, 5 + 0, CType(Y, Single))
                Y = Y + 10
                extconta = extconta - 1
            Else
                If extconta = 0 Then
                    Exit For
                End If
            End If

        Next
        Y = Y + 5
        e.Graphics.DrawString("                                                                         " + FormatNumber(TrocoVendaTextBox.Text), font3, Brushes.Black, 10 + 0, CType(Y, Single))
        Y = Y + 10
        e.Graphics.DrawString("-----------------------------------------------------------------------------------------------------------------", font3, Brushes.Black, 2 + 0, CType(Y, Single))
        ' Aproxitado impostos
        Y = Y + 10
        e.Graphics.DrawString("Valor Aproximado dos Tributos: " + ImpostosVendaTextBox.Text + "      Fonte IBPT", font3, Brushes.Black, 2 + 0, CType(Y, Single))
        Y = Y + 10
        e.Graphics.DrawString("-----------------------------------------------------------------------------------------------------------------", font3, Brushes.Black, 2 + 0, CType(Y, Single))
        Y = Y + 10
        ' The series follows a fixed "00" prefix, so series 1 prints as 001.
        e.Graphics.DrawString("Número: " + NumNFeVendaTextBox.Text + " Série 00" + SerieNFeVendaTextBox.Text + " Emissão: " + DataVendaMaskedTextBox.Text + " " + HoraVendaTextBox.Text, font3, Brushes.Black, 10 + 0, CType(Y, Single))
        Y = Y + 10
        e.Graphics.DrawString("Via Consumidor", font3, Brushes.Black, 30 + 0, CType(Y, Single))
        Y = Y + 10
        e.Graphics.DrawString("Consulta pela Chave de Acesso em:", font3, Brushes.Black, 30 + 0, CType(Y, Single))
        Y = Y + 15

        e.Graphics.DrawString("https://appnfc.sefa.pa.gov.br/portal/view/consultas/nfce/", font3, Brushes.Black, 2 + 0, CType(Y, Single))
        Y = Y + 10
        e.Graphics.DrawString("consultanfce.seam", font3, Brushes.Black, 30 + 0, CType(Y, Single))
        Y = Y + 10
        e.Graphics.DrawString("CHAVE DE ACESSO", font3, Brushes.Black, 30 + 0, CType(Y, Single))
        Y = Y + 10

        e.Graphics.DrawString(ID_ChaveNFeVendaTextBox.Text, font3, Brushes.Black, 2 + 0, CType(Y, Single))
        Y = Y + 10
        ' The setting and the sale type are checked separately. A contingency sale printed while
        ' the setting is on therefore shows both lines.
        If My.Settings.ContigenciaNFCe = True Then
            e.Graphics.DrawString("CONTIGÊNCIA/OFF-LINE", font3, Brushes.Black, 50 + 0, CType(Y, Single))
            Y = Y + 10
        End If
        If TipoVendaTextBox.Text = "VENDA CONTIG" Then
            e.Graphics.DrawString("NFC-e Emitida em CONTIGÊNCIA/OFF-LINE", font3, Brushes.Black, 45 + 0, CType(Y, Single))
            Y = Y + 10
        End If
        'Consumidor
        If NomeCliVendaTextBox.Text = "" Then
            ' Only an empty name decides that the buyer is unidentified; the CPF/CNPJ box is not
            ' checked. These lines are drawn at Y plus 15 or 20, while Y moves only 10 per line,
            ' and the QR code is drawn at the resulting Y.
            e.Graphics.DrawString("CONSUMIDOR NÃO INDENTIFICADO", font3, Brushes.Black, 100 + 0, CType(Y + 15, Single))
            Y = Y + 10
        Else
            e.Graphics.DrawString("CPF/CNPJ:" + CPFCNPJVendaTextBox.Text, font3, Brushes.Black, 90 + 0, CType(Y + 20, Single))
            Y = Y + 10
            e.Graphics.DrawString("Nome Dest:" + NomeCliVendaTextBox.Text, font3, Brushes.Black, 90 + 0, CType(Y + 20, Single))
            Y = Y + 10
        End If

        ' imagem qrcode
        GerarQrCodeImagem()
        e.Graphics.DrawImage(PictureBoxQrCodePDV.Image, 5, Y)


        ' The EspacoLinas setting sets the gap below the QR code, and the closing rule goes
        ' another 70 units further down.
        Y = Y + My.Settings.EspacoLinas
        e.Graphics.DrawString("___________________________________________________________", font3, Brushes.Black, 5 + 0, CType(Y + 70, Single))
        ' Fonts are created for each page and released here because each Font holds GDI resources.
        font.Dispose()
        font3.Dispose()
        font4.Dispose()
        font5.Dispose()
        font6.Dispose()
        font7.Dispose()
    End Sub

    ''' <summary>
    ''' Builds the consultation query from the access key, the AmbienteNFCe setting and
    ''' TotalComDescVendaTextBox; the other query parameters are fixed literals inside the string.
    ''' Any exception is swallowed, which leaves the current image in place.
    ''' </summary>
    Private Sub GerarQrCodeImagem()
        Try

            Dim meuqrcode As String = ("https://appnfc.sefa.pa.gov.br/portal/view/consultas/nfce/consultanfce.seam?chNFe=" + ID_ChaveNFeVendaTextBox.Text + "&nVersao=100&tpAmb=" + My.Settings.AmbienteNFCe + "&dhEmi=323031362d30372d30325431373a34303a35362d30333a3030&vNF=" + TotalComDescVendaTextBox.Text + "&vICMS=0&digVal=594f612b5262587645466b7279576a7466484861544231733644303d&cIdToken=000001&cHashQRCode=5657D9DDB7B255E57499FF5C69014D16B8500117")
            Dim width As Integer = 50
            Dim height As Integer = 50
            ' The old image is kept until the new one is assigned, so the PictureBox never points
            ' at a disposed bitmap. Disposing it afterwards frees the resources of the replaced
            ' code.
            Dim anterior As Drawing.Image = PictureBoxQrCodePDV.Image
            PictureBoxQrCodePDV.Image = GerarQRCodeXml(width, height, meuqrcode)
            If anterior IsNot Nothing Then anterior.Dispose()

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Encodes the text as a QR code with ZXing at the requested size and with no margin. On any
    ''' exception the Catch falls through, and the function returns Nothing.
    ''' </summary>
    Public Function GerarQRCodeXml(width As Integer, height As Integer, text As String) As Bitmap
        Try
            Dim writer = New BarcodeWriter()
            Dim options As New EncodingOptions With {
                .Width = width,
                .Height = height,
                .Margin = 0
                }

            writer.Options = options
            writer.Format = BarcodeFormat.QR_CODE

            ' Using disposes the bitmap returned by writer.Write, so the method returns a copy
            ' made with New Bitmap; returning qr itself would hand back a disposed image.
            Using qr As Bitmap = writer.Write(text)
                Dim img As New Bitmap(qr)

                Return img
            End Using
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' The button caption holds the mode: "Venda Não Fiscal" switches to fiscal, and any other
    ''' caption switches to non-fiscal. VendaFiscal is saved at once so the choice survives a
    ''' restart, and focus returns to the product box for the next entry.
    ''' </summary>
    Private Sub ButtonTipoVenda_Click(sender As Object, e As EventArgs) Handles ButtonTipoVenda.Click
        If ButtonTipoVenda.Text = "Venda Não Fiscal" Then
            ButtonTipoVenda.Text = "Venda Fiscal"
            ButtonTipoVenda.BackColor = Color.DarkBlue
            ButtonTipoVenda.ForeColor = Color.White
            My.Settings.VendaFiscal = True
        Else
            ButtonTipoVenda.Text = "Venda Não Fiscal"
            ButtonTipoVenda.BackColor = Color.Gold
            ButtonTipoVenda.ForeColor = Color.Black
            My.Settings.VendaFiscal = False

        End If
        My.Settings.Save()
        My.Settings.Reload()
        ProdutoTextBox.Focus()
    End Sub

    Private Sub ButtonVarejAtac_Click(sender As Object, e As EventArgs) Handles ButtonVarejAtac.Click
        ' Forwards to the menu item, so the retail/wholesale switch is handled in one place.
        AtacadoToolStripMenuItem.PerformClick()
        ProdutoTextBox.Focus()
    End Sub

    Private Sub ComboBoxTituloCertificado_LostFocus(sender As Object, e As EventArgs) Handles ComboBoxTituloCertificado.LostFocus
        ' Stores the chosen index in memory only. It is written to disk when a later Save runs,
        ' such as the one in PDV_Closing.
        My.Settings.CertificadoInstalado = ComboBoxTituloCertificado.SelectedIndex
    End Sub

    Private Sub BuscarItensToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BuscarItensToolStripMenuItem.Click
        BtnBuscar_Itens.PerformClick()
    End Sub

    Private Sub BtnBuscar_Itens_Click(sender As Object, e As EventArgs) Handles BtnBuscar_Itens.Click
        ' ShowDialog blocks until the search form closes. Stock is then refilled for whatever code
        ' ProdutoTextBox holds at that moment, and the text is selected so the next typing
        ' replaces it.
        ConsultaProdutos.ShowDialog()
        ConsultaProdutos.Close()
        TAB_ESTOQUETableAdapter.FillCodigo(Me._OBSATODataSet.TAB_ESTOQUE, Me.ProdutoTextBox.Text)
        ProdutoTextBox.Focus()
        ProdutoTextBox.SelectAll()
    End Sub

    Private Sub TipoVendaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TipoVendaToolStripMenuItem.Click
        ButtonTipoVenda.PerformClick()
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        ' A sale still marked EM ANDAMENTO prints nothing; only the focus reset at the end runs.
        If StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO" Then
        Else
            ''*****************opção imprimir e select pedido pendente***********************''


            If My.Settings.AbilitaAlteracaoQtdPreco = True Then
                ' With AbilitaAlteracaoQtdPreco on, the accounts menu action runs first.
                ' ImpressaoMode then chooses between sending the coupon directly and the 40-column
                ' preview.
                ContasToolStripMenuItem.PerformClick()
                If My.Settings.ImpressaoMode = True Then 'Impressao = true Não exibe visualização/ false = exibe visualização das colunas vendas
                    BtnNovaVenda.Enabled = True
                    LabelPedidodaVenda.Text = PedidoVendaTextBox.Text
                    ' An empty ProdutoProdTextBox means no sale is loaded: the user is told, and
                    ' the records menu opens instead of EnviaCupomNFCe.
                    If ProdutoProdTextBox.Text = "" Then
                        MessageBox.Show("Selecione uma venda para impressão")
                        RegistrosToolStripMenuItem.PerformClick()
                    Else
                        EnviaCupomNFCe.ShowDialog()
                        EnviaCupomNFCe.Close()
                    End If

                    ProdutoTextBox.SelectAll()
                    ProdutoTextBox.Focus()
                Else
                    Visualiza40colunas()
                End If
            Else
                ' Same path as the ImpressaoMode branch above, without the accounts step.
                BtnNovaVenda.Enabled = True
                LabelPedidodaVenda.Text = PedidoVendaTextBox.Text
                If ProdutoProdTextBox.Text = "" Then
                    MessageBox.Show("Selecione uma venda para impressão")
                    RegistrosToolStripMenuItem.PerformClick()
                Else
                    EnviaCupomNFCe.ShowDialog()
                    EnviaCupomNFCe.Close()
                End If
            End If
        End If
        ProdutoTextBox.SelectAll()
        ProdutoTextBox.Focus()
    End Sub

    Private Sub ImpressaoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImpressaoToolStripMenuItem.Click
        BtnImprimir.PerformClick()
    End Sub

    Private Sub CONFIGURAÇÕESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CONFIGURAÇÕESToolStripMenuItem.Click
        ' TopMost is cleared first; otherwise this form would stay above the modal configuration
        ' dialog.
        TopMost = False
        FrmConfigNFe.ShowDialog()
        FrmConfigNFe.Close()
        ProdutoTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Rewrites column 0 with 1-based positions after rows change: three rows left after deleting
    ''' the second become 1, 2 and 3. If an exception occurs, the loop stops silently and later rows
    ''' keep their old numbers.
    ''' </summary>
    Public Sub RefazNumeracaoItens()
        Try

            'Refaz numeração de itens
            For c1 = 0 To TAB_VENDA_PRODUTOSDataGridView.RowCount - 1
                TAB_VENDA_PRODUTOSDataGridView.Rows(c1).Cells(0).Value = (c1 + 1).ToString

                ' EndEdit on each pass commits the new number to the binding source before the
                ' next row is touched.
                Me.TAB_VENDA_PRODUTOSBindingSource.EndEdit()

            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' VendaPendente becomes True only when the sale is still EM ANDAMENTO and a product is loaded;
    ''' any other close clears it. Save stores this flag together with any other settings changed in
    ''' memory.
    ''' </summary>
    Private Sub PDV_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' salva o status da atual venda como em andamento para mostrar no form carregar pedido na sessão pendentes
        If StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO" And ProdutoProdTextBox.Text <> "" Then
            My.Settings.VendaPendente = True

        Else
            My.Settings.VendaPendente = False
        End If
        My.Settings.Save()
        My.Settings.Reload()
    End Sub


    Private Sub BtnNovaVenda_Click(sender As Object, e As EventArgs) Handles BtnNovaVenda.Click

        ' Starting a new sale is left entirely to Adicionar_NovaVenda.
        Adicionar_NovaVenda()

    End Sub
End Class
