' Shows and maintains the cash-register screen for the payment rows in TAB_VENDA_PAGAMENTOS. On
' load or reload, the rows are filled for the date range and for either this machine or a
' configured network machine. A chain of Somar routines then writes each total to its label by
' scanning the grid. The grid's column 7 flag and column 12 text decide which rows each label
' counts, and column 3 supplies the amount. Button handlers save, delete or recheck payments and
' orders, always through the shared _OBSATODataSet and its table adapters, and then repeat the
' same refresh chain.
Partial Public Class CaixaPDV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds column 3 of rows whose column 7 is True and whose column 12 is "VENDA". For example,
    ''' rows (10, True, VENDA), (5, False, VENDA) and (7, True, RECEBIMENTO) give 10. Any exception,
    ''' such as a non-numeric amount, stops the scan and leaves the label at the total reached so
    ''' far.
    ''' </summary>
    Public Sub SomarPrazoVenda()
        ' A Decimal starts at 0, so with no matching rows the label shows zero formatted.
        Dim Total As Decimal
        LabelVendaPrazo.Text = FormatNumber(Total)
        Try
            For Each row As DataGridViewRow In TAB_VENDA_PAGAMENTOSDataGridView.Rows

                ' VB's And evaluates both sides, so column 12 is read even when column 7 already
                ' fails.
                If row.Cells(7).Value = True And row.Cells(12).Value = "VENDA" Then
                    Total = Total + row.Cells(3).Value
                    ' The label starts at zero and is rewritten each time a row matches.
                    LabelVendaPrazo.Text = FormatNumber(Total)


                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Recebimento")
        End Try

    End Sub

    ''' <summary>
    ''' This is the same scan with column 7 False. For the three example rows in SomarPrazoVenda, it
    ''' gives 5.
    ''' </summary>
    Public Sub SomarVistaVendas()
        Dim Total As Decimal
        LabelVendaVista.Text = FormatNumber(Total)
        Try
            For Each row As DataGridViewRow In TAB_VENDA_PAGAMENTOSDataGridView.Rows

                If row.Cells(7).Value = False And row.Cells(12).Value = "VENDA" Then
                    Total = Total + row.Cells(3).Value
                    LabelVendaVista.Text = FormatNumber(Total)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Recebimento")
        End Try

    End Sub
    ''' <summary>
    ''' Counts rows with column 7 False and column 12 "RECEBIMENTO". For the three example rows, it
    ''' gives 0.
    ''' </summary>
    Public Sub SomarVistaRecebimentos()
        Dim Total As Decimal
        LabelRecVista.Text = FormatNumber(Total)
        Try
            For Each row As DataGridViewRow In TAB_VENDA_PAGAMENTOSDataGridView.Rows

                If row.Cells(7).Value = False And row.Cells(12).Value = "RECEBIMENTO" Then
                    Total = Total + row.Cells(3).Value
                    LabelRecVista.Text = FormatNumber(Total)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Recebimento")
        End Try

    End Sub
    ''' <summary>
    ''' Counts rows with column 7 True and column 12 "RECEBIMENTO". For the three example rows, it
    ''' gives 7.
    ''' </summary>
    Public Sub SomarPrazoRecebimentos()
        Dim Total As Decimal
        LabelRecPrazo.Text = FormatNumber(Total)
        Try
            For Each row As DataGridViewRow In TAB_VENDA_PAGAMENTOSDataGridView.Rows

                If row.Cells(7).Value = True And row.Cells(12).Value = "RECEBIMENTO" Then
                    Total = Total + row.Cells(3).Value
                    LabelRecPrazo.Text = FormatNumber(Total)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Recebimento")
        End Try

    End Sub
    ''' <summary>
    ''' Ignores column 12 and sums every row whose column 7 is True. For the example rows, this is
    ''' 10 + 7 = 17, which always equals SomarPrazoVenda plus SomarPrazoRecebimentos when column 12
    ''' holds only those two words.
    ''' </summary>
    Public Sub SomarPrazo()
        Dim Total As Decimal
        LabelTotPrazo.Text = FormatNumber(Total)
        Try
            For Each row As DataGridViewRow In TAB_VENDA_PAGAMENTOSDataGridView.Rows

                If row.Cells(7).Value = True Then
                    Total = Total + row.Cells(3).Value
                    LabelTotPrazo.Text = FormatNumber(Total)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Recebimento")
        End Try

    End Sub
    ''' <summary>
    ''' Sums every row whose column 7 is False. For the example rows, it gives 5.
    ''' </summary>
    Public Sub SomarVista()
        Dim Total As Decimal
        Label5TotVista.Text = FormatNumber(Total)
        Try
            For Each row As DataGridViewRow In TAB_VENDA_PAGAMENTOSDataGridView.Rows

                If row.Cells(7).Value = False Then
                    Total = Total + row.Cells(3).Value
                    Label5TotVista.Text = FormatNumber(Total)
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Recebimento")
        End Try

    End Sub
    ''' <summary>
    ''' Validate commits the value being typed in the focused control. EndEdit pushes the current
    ''' row into the DataTable. Update then writes the added, changed and deleted rows, in that
    ''' order of steps, because skipping either of the first two would leave the last edit unsaved.
    ''' </summary>
    Public Sub SALVARPAG()

        Me.Validate()
        Me.TAB_VENDA_PAGAMENTOSBindingSource.EndEdit()
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.Update(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS)

    End Sub
    Private Sub CaixaPDV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LigarNoMono(Me)
        ' The level text is converted to a number for the comparison. A level below 3 hides both
        ' filter checkboxes, but their saved settings still apply below.
        If PDV.NivelTextBox.Text < 3 Then
            CheckBoxBloqueia.Visible = False
            CheckBoxFILTROOPCIONALREDE.Visible = False
        End If
        ' Setting Checked from the settings raises the CheckedChanged handlers, which save the
        ' same value back.
        CheckBoxBloqueia.Checked = My.Settings.BloqueiaFiltro
        CheckBoxFILTROOPCIONALREDE.Checked = My.Settings.FiltroOpcionalRede
        ComboBox1.Text = My.Computer.Name
        ' With the network filter on, the date range is loaded for the machine stored in
        ' MaquinaRede. Otherwise it is loaded for this computer's name. Both use the two pickers'
        ' text as the dates.
        If CheckBoxFILTROOPCIONALREDE.Checked Then
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillDataMenos1Maquina(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, DateTimePicker1.Text, DateTimePicker2.Text, My.Settings.MaquinaRede)
        Else
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillComputadorData(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, DateTimePicker1.Text, DateTimePicker2.Text, My.Computer.Name)
        End If
        ' This refresh sequence is repeated in Button7 (after a deletion), Button8 and the reload
        ' menu item. Keep the four in step.
        SomarCaixasaida()
        SomarVendas()
        SomarRec()
        SomarCaixa()
        SomarPrazoVenda()
        SomarVistaVendas()
        SomarPrazoRecebimentos()
        SomarVistaRecebimentos()

        SomarPrazo()
        SomarVista()
        SomarCaixaAbertura()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'Fechar Caixa
        SALVARPAG()
        ' Payments are saved before closing, so grid edits made after a double-click are kept.
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        PDV.BTNVendedor.PerformClick()
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        RelatorioCaixaReportvb.ShowDialog()
        RelatorioCaixaReportvb.Close()

    End Sub

    ''' <summary>
    ''' Intentionally has no body, so clicks on cell content do nothing beyond the grid's own
    ''' handling.
    ''' </summary>
    Private Sub TAB_VENDA_PAGAMENTOSDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TAB_VENDA_PAGAMENTOSDataGridView.CellContentClick

    End Sub

    ''' <summary>
    ''' KeyUp runs after the grid has already moved its current row on the arrow key. This means the
    ''' order number read here belongs to the newly selected payment, and that order's products are
    ''' loaded.
    ''' </summary>
    Private Sub TAB_VENDA_PAGAMENTOSDataGridView_KeyUp(sender As Object, e As KeyEventArgs) Handles TAB_VENDA_PAGAMENTOSDataGridView.KeyUp
        ' An empty grid or an order number that is not an integer loads nothing.
        Dim pedido As Integer
        If Not Integer.TryParse(PedidoVendaPagTextBox.Text, pedido) Then Exit Sub
        If e.KeyCode = Keys.Down Then
            Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, pedido)

        End If
        If e.KeyCode = Keys.Up Then
            Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, pedido)
        End If
    End Sub

    ''' <summary>
    ''' A click selects a row first, so the products shown follow the clicked payment's order.
    ''' </summary>
    Private Sub TAB_VENDA_PAGAMENTOSDataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles TAB_VENDA_PAGAMENTOSDataGridView.MouseClick
        Dim pedido As Integer
        If Integer.TryParse(PedidoVendaPagTextBox.Text, pedido) Then
            Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, pedido)
        End If
    End Sub
    Private Sub SalvarVenda()
        Me.Validate()
        Me.TAB_VENDABindingSource.EndEdit()
        Me.TAB_VENDATableAdapter.Update(Me._OBSATODataSet.TAB_VENDA)
    End Sub
    ''' <summary>
    ''' Loads TAB_VENDA for the selected payment's order, then checks its status. Three independent
    ''' tests run in turn. CONCLUIDA only reports success, EM ANDAMENTO offers to mark it CONCLUIDA,
    ''' and an empty order field offers the same. Any other status shows no message.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Me.TAB_VENDATableAdapter.FillPedido(Me._OBSATODataSet.TAB_VENDA, CInt(PedidoVendaPagTextBox.Text))
        If PedidoVendaTextBox.Text <> "" And StatusVendaOrcPreVendaTextBox.Text = "CONCLUIDA" Then
            MessageBox.Show("Pedido encontrado sem erro!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
        If PedidoVendaTextBox.Text <> "" And StatusVendaOrcPreVendaTextBox.Text = "EM ANDAMENTO" Then
            Dim escolha As Integer
            escolha = MessageBox.Show("Pedido encontrado com Pendência! corrigir agora?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            ' MessageBox returns a DialogResult, stored here as an Integer and compared back to
            ' Yes.
            If escolha = DialogResult.Yes Then
                StatusVendaOrcPreVendaTextBox.Text = "CONCLUIDA"
                SalvarVenda()
            End If
        End If
        If PedidoVendaTextBox.Text = "" Then
            Dim escolha As Integer
            escolha = MessageBox.Show("Pedido não encontrado! corrigir agora?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If escolha = DialogResult.Yes Then
                ' SalvarVenda writes the edited status through the TAB_VENDA adapter.
                StatusVendaOrcPreVendaTextBox.Text = "CONCLUIDA"
                SalvarVenda()
            End If
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Deleting requires level 3 or higher. Lower levels get a message and nothing is removed.
        If PDV.NivelTextBox.Text < 3 Then
            MessageBox.Show("Sem permissão!")
            Exit Sub
        End If
        Dim escolha As Integer
        escolha = MessageBox.Show("Excluir pedido do caixa?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If escolha = DialogResult.Yes Then
            ' RemoveCurrent marks the selected payment row for deletion in the DataTable. Update
            ' then sends that deletion to the database, and the totals below are recalculated from
            ' the remaining rows.
            Me.TAB_VENDA_PAGAMENTOSBindingSource.RemoveCurrent()
            Me.TAB_VENDA_PAGAMENTOSBindingSource.EndEdit()
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.Update(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS)
            SomarCaixasaida()
            SomarVendas()
            SomarRec()
            SomarCaixa()
            SomarPrazoVenda()
            SomarVistaVendas()
            SomarPrazoRecebimentos()
            SomarVistaRecebimentos()
            SomarPrazo()
            SomarVista()
            SomarCaixaAbertura()

        End If
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SuprimentoCx.ShowDialog()
        SuprimentoCx.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        SangriaCx.ShowDialog()
        SangriaCx.Close()
    End Sub

    ''' <summary>
    ''' Unlike the load path, this reloads through FillCaixaDta using only the dates, and only when
    ''' the lock checkbox is unchecked. With the lock checked, the current rows stay as they are and
    ''' only the totals are recomputed.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ComboBox1.Text = My.Computer.Name
        If Not CheckBoxBloqueia.Checked Then
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillCaixaDta(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, DateTimePicker1.Text, DateTimePicker2.Text)
        End If

        SomarCaixasaida()
        SomarVendas()
        SomarRec()
        SomarCaixa()
        SomarPrazoVenda()
        SomarVistaVendas()
        SomarPrazoRecebimentos()
        SomarVistaRecebimentos()
        SomarPrazo()
        SomarVista()
        SomarCaixaAbertura()


    End Sub

    ''' <summary>
    ''' Save persists the choice for the next run. Reload rereads the stored settings into
    ''' My.Settings.
    ''' </summary>
    Private Sub CheckBoxBloqueia_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxBloqueia.CheckedChanged
        My.Settings.BloqueiaFiltro = CheckBoxBloqueia.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub TAB_VENDA_PAGAMENTOSDataGridView_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles TAB_VENDA_PAGAMENTOSDataGridView.MouseDoubleClick
        ' Double-clicking makes the whole grid editable. Changes stay in the DataTable until
        ' SALVARPAG or another Update writes them.
        TAB_VENDA_PAGAMENTOSDataGridView.ReadOnly = False
    End Sub

    ''' <summary>
    ''' The flag saved here decides, on the next load or reload, whether the MaquinaRede filter is
    ''' used instead of this computer's name.
    ''' </summary>
    Private Sub CheckBoxFILTROOPCIONALREDE_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxFILTROOPCIONALREDE.CheckedChanged
        My.Settings.FiltroOpcionalRede = CheckBoxFILTROOPCIONALREDE.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub


    ''' <summary>
    ''' Repeats the form's load sequence without closing the form. The checkboxes are reset from the
    ''' settings, the rows are refilled for the current dates, and every total label is rebuilt.
    ''' </summary>
    Private Sub RecarregaCaixaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RecarregaCaixaToolStripMenuItem.Click

        If PDV.NivelTextBox.Text < 3 Then
            CheckBoxBloqueia.Visible = False
            CheckBoxFILTROOPCIONALREDE.Visible = False
        End If
        CheckBoxBloqueia.Checked = My.Settings.BloqueiaFiltro
        CheckBoxFILTROOPCIONALREDE.Checked = My.Settings.FiltroOpcionalRede
        ComboBox1.Text = My.Computer.Name
        If CheckBoxFILTROOPCIONALREDE.Checked Then
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillDataMenos1Maquina(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, DateTimePicker1.Text, DateTimePicker2.Text, My.Settings.MaquinaRede)
        Else
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillComputadorData(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, DateTimePicker1.Text, DateTimePicker2.Text, My.Computer.Name)
        End If
        SomarCaixasaida()
        SomarVendas()
        SomarRec()
        SomarCaixa()
        SomarPrazoVenda()
        SomarVistaVendas()
        SomarPrazoRecebimentos()
        SomarVistaRecebimentos()

        SomarPrazo()
        SomarVista()
        SomarCaixaAbertura()
    End Sub
End Class
