' Lists the sales for a date range, for this computer and for the user typed on the PDV form,
' colours each row by sale type and status, and writes the totals of completed rows into labels.
' LOADpdv runs on form load with this form's date pickers, and LOADpdvData does the same with the
' pickers on FrmRegistroData. Both fill the sales, the top-20 payments for the order in
' PedidoVendaTextBox and, if a setting allows, that order's items, and then call PINTARGRID and
' PINTARGRIDPAG so the colours and totals match the freshly filled grids. Actions on one order
' read PedidoVendaTextBox, load that order into the PDV form's dataset, recompute it there, and
' then open an emission dialog or print it. Payment edits write status text into column 9 and save
' through Salvarpag.
Partial Public Class Registros
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Goes through every sales row, colours it, and sums three totals from rows whose status (cell
    ''' 1) is CONCLUIDA. Cell 10 of every such row goes into totalvendaval, cell 10 of VENDA rows
    ''' into totalemitevendaval, and cell 9 of VENDA ELETRÔNICA rows into totalitensval. For
    ''' example, a completed VENDA with cell 10 = 50 and a completed VENDA ELETRÔNICA with cells 9
    ''' and 10 = 30 give a total of 80, 50 without NFCe and 30 with it. Any exception, such as a
    ''' non-numeric cell, silently ends the pass.
    ''' </summary>
    Public Sub PINTARGRID()
        Try
            Dim totalemitevendaval2 As Double = 0.00
            Dim totalemitevendaval As Double = 0.00
            Dim totalvendaval As Double = 0.00
            Dim totalitensval As Double = 0.00

            ' The loop runs from 0 to RowCount-1 inclusive. With no rows, cont is -1, the body
            ' never runs, and all six labels show a formatted zero.
            Dim cont As Integer = TAB_VENDADataGridView.RowCount - 1
            For c = 0 To cont
                Dim Concluida As String = "CONCLUIDA"

                ' Cell 1 is compared as status text and cell 0 as sale type. Both are Object
                ' values compared with string literals.
                If TAB_VENDADataGridView.Rows(c).Cells(1).Value = Concluida Then
                    totalvendaval = totalvendaval + Convert.ToDouble(TAB_VENDADataGridView.Rows(c).Cells(10).Value)
                    ' The label is rewritten on every matching row. The formatted value written
                    ' after the loop replaces it.
                    Me.LabelTotalVenda.Text = CStr(totalvendaval)
                End If
                ' This is a single If/ElseIf chain, so only the first matching branch colours a
                ' row. Rows that match no branch keep the grid's default colour.
                If TAB_VENDADataGridView.Rows(c).Cells(1).Value = Concluida And TAB_VENDADataGridView.Rows(c).Cells(0).Value = "VENDA" Then
                    TAB_VENDADataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.Green
                    totalemitevendaval = totalemitevendaval + Convert.ToDouble(TAB_VENDADataGridView.Rows(c).Cells(10).Value)
                    Me.LabelTotalVendaSemCupomNFCe.Text = CStr(totalemitevendaval)
                ElseIf TAB_VENDADataGridView.Rows(c).Cells(1).Value = Concluida And TAB_VENDADataGridView.Rows(c).Cells(0).Value = "VENDA ELETRÔNICA" Then
                    TAB_VENDADataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.Blue
                    totalitensval = totalitensval + Convert.ToDouble(TAB_VENDADataGridView.Rows(c).Cells(9).Value)
                    totalemitevendaval2 = totalemitevendaval2 + Convert.ToDouble(TAB_VENDADataGridView.Rows(c).Cells(6).Value)
                    Me.LabelTotalVendaComCupomNFCe.Text = FormatNumber(totalitensval)
                ElseIf TAB_VENDADataGridView.Rows(c).Cells(1).Value = Concluida And TAB_VENDADataGridView.Rows(c).Cells(0).Value = "CANCELADA NFCe" Then
                    TAB_VENDADataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.Crimson

                ElseIf TAB_VENDADataGridView.Rows(c).Cells(1).Value = "EM ANDAMENTO" And TAB_VENDADataGridView.Rows(c).Cells(0).Value = "VENDA" Then
                    TAB_VENDADataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.Red
                ElseIf TAB_VENDADataGridView.Rows(c).Cells(1).Value = "CANCELADA" And TAB_VENDADataGridView.Rows(c).Cells(0).Value = "VENDA" Then
                    TAB_VENDADataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.BlueViolet

                ElseIf TAB_VENDADataGridView.Rows(c).Cells(1).Value = "EM ALTERAÇÃO" Or TAB_VENDADataGridView.Rows(c).Cells(1).Value = "VENDA ALTERADA" And TAB_VENDADataGridView.Rows(c).Cells(0).Value = "VENDA" Then
                    TAB_VENDADataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.Gold

                ElseIf TAB_VENDADataGridView.Rows(c).Cells(1).Value = Concluida And TAB_VENDADataGridView.Rows(c).Cells(0).Value = "ORCAMENTO" Then
                    TAB_VENDADataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.CadetBlue
                ElseIf TAB_VENDADataGridView.Rows(c).Cells(1).Value = Concluida And TAB_VENDADataGridView.Rows(c).Cells(0).Value = "PRÉ-VENDA" Then
                    TAB_VENDADataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.SteelBlue
                End If

            Next
            ' FormatNumber uses the current culture's separators and two decimals by default, so
            ' 1234.5 is shown as 1,234.50 in an en-US culture.
            Me.LabelTotalVendaComCupomNFCe.Text = FormatNumber(totalitensval)
            Me.LabelTotalVendaSemCupomNFCe.Text = FormatNumber(totalemitevendaval)
            Me.LabelTotalVenda.Text = FormatNumber(totalvendaval)

            ' The Emite labels show the same three totals as the labels above.
            Me.LabelFiscalEmite.Text = FormatNumber(totalitensval)
            Me.LabelNormalEmite.Text = FormatNumber(totalemitevendaval)
            Me.LabelTotalEmite.Text = FormatNumber(totalvendaval)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Column 9 of a payment row holds its status. CONCLUIDA is shown in green and any other value
    ''' in red.
    ''' </summary>
    Public Sub PINTARGRIDPAG()
        Try
            Dim cont As Integer = TAB_VENDA_PAGAMENTOSDataGridView.RowCount - 1
            For c = 0 To cont
                If TAB_VENDA_PAGAMENTOSDataGridView.Rows(c).Cells(9).Value = "CONCLUIDA" Then

                    TAB_VENDA_PAGAMENTOSDataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.Green
                End If
                If TAB_VENDA_PAGAMENTOSDataGridView.Rows(c).Cells(9).Value <> "CONCLUIDA" Then
                    TAB_VENDA_PAGAMENTOSDataGridView.Rows(c).DefaultCellStyle.ForeColor = Color.Red
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Validate commits edits pending in controls, and EndEdit pushes the current row edit into the
    ''' DataTable. Only after both does Update write the changed rows to the database; without
    ''' EndEdit, the row being edited could be left out.
    ''' </summary>
    Private Sub Salvarpag()
        Me.Validate()
        Me.TAB_VENDA_PAGAMENTOSBindingSource.EndEdit()
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.Update(_OBSATODataSet.TAB_VENDA_PAGAMENTOS)

    End Sub
    Public Sub cANCELAPagamentos()
        Try
            Dim X As DataGridViewRow
            For Each X In Me.TAB_VENDA_PAGAMENTOSDataGridView.Rows

                ' Each row is saved as soon as its status is set, so there is one Update per row.
                ' An exception stops the loop and leaves the rows already saved as CANCELADA.
                X.Cells(9).Value = "CANCELADA"
                Salvarpag()
            Next
        Catch ex As Exception
        End Try
    End Sub
    Public Sub AlterarPagamentos()

        Try


            Dim X As DataGridViewRow
            For Each X In Me.TAB_VENDA_PAGAMENTOSDataGridView.Rows

                ' This works like the cancel loop but writes ALTERADA, again saving after each
                ' row.
                X.Cells(9).Value = "ALTERADA"
                Salvarpag()
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the processing window while it loads, using the date range from FrmRegistroData's
    ''' pickers rather than this form's pickers.
    ''' </summary>
    Public Sub LOADpdvData()
        TabProcessamento.Show()
        TabProcessamento.Label1.Text = "Aguarde Localizano Vendas"
        TabProcessamento.Refresh()
        Try
            ' CDate parses the picker text with the current culture. The sales are filtered by
            ' both dates, this machine's name and the PDV user.
            Me.TAB_VENDATableAdapter.FillDataMaisPCMaisUsuario(Me._OBSATODataSet.TAB_VENDA, New Date?(CDate(FrmRegistroData.DateTimePicker1.Text)), New Date?(CDate(FrmRegistroData.DateTimePicker2.Text)), My.Computer.Name, PDV.UsuarioVendaTextBox.Text)

            ' CInt throws on empty or non-numeric text. The outer catch then closes the progress
            ' window and skips the colouring.
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillTop20(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, CInt(PedidoVendaTextBox.Text))

            If My.Settings.FiltrarItensConsulta = True Then
                Try
                    ' The items fill has its own Try, so a failure here still lets the grids be
                    ' coloured.
                    Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, CInt(PedidoVendaTextBox.Text))
                Catch ex As Exception

                End Try
            End If

            PINTARGRID()
            PINTARGRIDPAG()
            ComboBox1.Text = My.Computer.Name
            TabProcessamento.Close()
        Catch ex As Exception
            ' The window is closed on success, on failure and again after the Try, so every path
            ' closes it.
            TabProcessamento.Close()
        End Try
        TabProcessamento.Close()
    End Sub
    ''' <summary>
    ''' Same sequence as LOADpdvData, but it uses this form's DateTimePicker1 and DateTimePicker3,
    ''' shows no progress window and swallows every exception.
    ''' </summary>
    Public Sub LOADpdv()
        Try
            Me.TAB_VENDATableAdapter.FillDataMaisPCMaisUsuario(Me._OBSATODataSet.TAB_VENDA, New Date?(CDate(DateTimePicker1.Text)), New Date?(CDate(DateTimePicker3.Text)), My.Computer.Name, PDV.UsuarioVendaTextBox.Text)
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillTop20(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, CInt(PedidoVendaTextBox.Text))

            If My.Settings.FiltrarItensConsulta = True Then
                Try
                    Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, CInt(PedidoVendaTextBox.Text))
                Catch ex As Exception

                End Try
            End If

            PINTARGRID()
            PINTARGRIDPAG()
            ComboBox1.Text = My.Computer.Name
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Registros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Users are loaded before the sales so the user table is filled even if LOADpdv fails.
        Me.TAB_USUARIOSTableAdapter.Fill(Me._OBSATODataSet.TAB_USUARIOS)

        LOADpdv()

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        ' A new start date reloads the grid by machine and user. When the status combo reads
        ' TODAS, a second fill, which takes only the two dates, replaces that result. There is no
        ' Try, so a parse error surfaces from the event.
        Me.TAB_VENDATableAdapter.FillDataMaisPCMaisUsuario(Me._OBSATODataSet.TAB_VENDA, New Date?(CDate(DateTimePicker1.Text)), New Date?(CDate(DateTimePicker3.Text)), My.Computer.Name, PDV.UsuarioVendaTextBox.Text)
        If Me.ComboBoxStatusVenda.Text = "TODAS" Then
            TAB_VENDATableAdapter.FillDataTodasVendasConcluidas(_OBSATODataSet.TAB_VENDA, CDate(DateTimePicker1.Text), CDate(DateTimePicker3.Text))
        End If

        PINTARGRID()
    End Sub

    Private Sub DateTimePicker3_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker3.ValueChanged
        ' Same reload as for the start date, triggered when the end date changes.
        Me.TAB_VENDATableAdapter.FillDataMaisPCMaisUsuario(Me._OBSATODataSet.TAB_VENDA, New Date?(CDate(DateTimePicker1.Text)), New Date?(CDate(DateTimePicker3.Text)), My.Computer.Name, PDV.UsuarioVendaTextBox.Text)
        If Me.ComboBoxStatusVenda.Text = "TODAS" Then
            TAB_VENDATableAdapter.FillDataTodasVendasConcluidas(_OBSATODataSet.TAB_VENDA, CDate(DateTimePicker1.Text), CDate(DateTimePicker3.Text))
        End If

        PINTARGRID()

    End Sub

    Private Sub TAB_VENDADataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TAB_VENDADataGridView.CellContentClick

    End Sub
    ''' <summary>
    ''' Sets column 28 to NÃO on every sales row and then saves once through SalvarVenda.
    ''' </summary>
    Public Sub DesmarcarTodas()
        Dim X As DataGridViewRow
        For Each X In Me.TAB_VENDADataGridView.Rows
            X.Cells(28).Value = "NÃO"
        Next
        SalvarVenda()
    End Sub
    ''' <summary>
    ''' Loads the order's sale, items and receivables into the PDV form's dataset, lets PDV check
    ''' its situation and recompute, and then opens FrmNotaFiscal.
    ''' </summary>
    Private Sub FiltrarVendanOTA()

        ' The conversion runs before any window is shown, so empty text throws without leaving a
        ' progress window open.
        Dim pedido As Integer = CInt(PedidoVendaTextBox.Text)
        Dim TAB As New TabProcessamento
        TAB.Show()
        TAB.Refresh()
        PDV.TAB_VENDATableAdapter.FillPedido(PDV._OBSATODataSet.TAB_VENDA, pedido)
        TAB.Refresh()
        PDV.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_VENDA_PRODUTOS, pedido)
        TAB.Refresh()
        PDV.TAB_RECEBERTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_RECEBER, pedido)
        TAB.Refresh()
        PDV.VerificaSituacaoVenda()
        PDV.Somar()
        TAB.Refresh()
        TAB.Close()

        ' ShowDialog blocks until the dialog closes. PINTARGRID then recolours and re-totals the
        ' rows.
        FrmNotaFiscal.ShowDialog()
        FrmNotaFiscal.Close()
        PINTARGRID()
    End Sub
    ''' <summary>
    ''' Same loading sequence as FiltrarVendanOTA, but it ends in the EnviaCupomNFCe dialog.
    ''' </summary>
    Private Sub FiltrarVenda()

        Dim pedido As Integer = CInt(PedidoVendaTextBox.Text)
        Dim TAB As New TabProcessamento
        TAB.Show()
        TAB.Refresh()
        PDV.TAB_VENDATableAdapter.FillPedido(PDV._OBSATODataSet.TAB_VENDA, pedido)
        TAB.Refresh()
        PDV.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_VENDA_PRODUTOS, pedido)
        TAB.Refresh()
        PDV.TAB_RECEBERTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_RECEBER, pedido)
        TAB.Refresh()
        PDV.VerificaSituacaoVenda()
        PDV.Somar()
        TAB.Refresh()
        TAB.Close()

        EnviaCupomNFCe.ShowDialog()
        EnviaCupomNFCe.Close()
        PINTARGRID()
    End Sub

    Private Sub TAB_VENDADataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles TAB_VENDADataGridView.KeyDown
        ' Left, Down and Up reload the items when the setting is on; Right does not.
        If e.KeyCode = Keys.Left Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            If My.Settings.FiltrarItensConsulta = True Then
                Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, CInt(PedidoVendaTextBox.Text))
            End If
        End If

    End Sub

    Private Sub ComboBoxStatusVenda_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try
            If Me.ComboBoxStatusVenda.Text = "TODAS" Then
                ' Unlike the picker handlers, this uses today's date for both ends of the range.
                TAB_VENDATableAdapter.FillDataTodasVendasConcluidas(_OBSATODataSet.TAB_VENDA, Date.Today, Date.Today)

                PINTARGRID()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TAB_VENDADataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TAB_VENDADataGridView.SelectionChanged

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The renumber menu action runs before any of the checks below.
        RenumerarToolStripMenuItem.PerformClick()
        Try
            ' Month and year are compared, so a sale from an earlier month of any year is refused.
            ' A date that cannot be parsed falls to the outer catch.
            Dim datavdalancamento As String = Convert.ToDateTime(Me.DataVendaMaskedTextBox.Text).ToString("MM/yyyy")
            Dim datasistema As String = DateTime.Now.ToString("MM/yyyy")
            ' A March sale checked in April gives two different MM/yyyy strings, so the method
            ' returns before emitting.
            If datasistema <> datavdalancamento Then
                MessageBox.Show("Não é possivel emitir cupons de Venda de meses anteriores!")
                Return
            End If
            ' A row already of type VENDA ELETRÔNICA is refused, as is any attempt while the
            ' CupomSemRetorno setting is still set.
            If TipoVendaTextBox.Text = "VENDA ELETRÔNICA" Then
                MessageBox.Show("Esse cupom ja está autorizado pela sefaz!", "MEnsagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            If My.Settings.CupomSemRetorno = True Then
                MessageBox.Show("Existe uma tentativa anterior conclua primeiro para continuar o próximo!", "MEnsagem!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Try
                FiltrarVenda()
            Catch ex As Exception
                TabProcessamento.Close()
                ' Shown when loading the order or the dialog throws, with the exception text
                ' appended.
                MessageBox.Show("Sem venda Selecionada! " & ex.Message)
            End Try


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Printing is refused while the PDV form holds a barcode and its sale is EM ANDAMENTO, so
        ' the order loaded below does not replace it.
        If PDV.CodigoBarrasProdTextBox.Text <> "" And PDV.StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO" Then
            MessageBox.Show("Finaliza a antiga venda ou exclua para esta impressão!")
        Else

            PDV.TAB_VENDATableAdapter.FillPedido(PDV._OBSATODataSet.TAB_VENDA, CInt(PedidoVendaTextBox.Text))
            PDV.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_VENDA_PRODUTOS, CInt(PedidoVendaTextBox.Text))
            PDV.TAB_RECEBERTableAdapter.FillPedidoVenda(PDV._OBSATODataSet.TAB_RECEBER, CInt(PedidoVendaTextBox.Text))
            PDV.VerificaSituacaoVenda()
            PDV.Somar()
            ' After loading and recomputing the order in PDV, its Contas menu action is clicked
            ' before printing.
            PDV.ContasToolStripMenuItem.PerformClick()

            ' ImpressaoMode takes precedence, then ImpressaoGenerica. With both off, the 40-column
            ' receipt is only previewed.
            If My.Settings.ImpressaoMode = True Then
                PDV.Imprime40ImpMod()
            Else
                If My.Settings.ImpressaoGenerica = True Then
                    PDV.Imprime40colunasGenerica()
                Else
                    PDV.Visualiza40colunas()

                End If
            End If


        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' The statements after Close still run in this handler.
        Me.Close()
        ' Unless the PDV sale is EM ANDAMENTO, PDV is closed and Login is shown with its password
        ' field cleared and its button clicked.
        If PDV.StatusVendaOrcPreVendaTextBox.Text <> "EM ANDAMENTO" Then
            PDV.Close()
            Login.Show()
            Login.SenhaMaskedTextBox.Clear()
            Login.Button1.PerformClick()
        End If
    End Sub
End Class
