' Computes a cash-register closing for a period. For each payment method in
' TAB_FORMA_PAG_RECDataGridView, it loads that method's sales, sums them and writes the total into
' the grid's second column. Button6 (date range) and Button3 (closed records by operator and
' opening) drive this by setting ComboBox1 to each method in turn and clicking Button5 or Button9,
' which fill, sum through SomarVendaPorPag and store through ACIONAVALORNOGRID. SomarPagamentos
' and SomarDinheiro then total the grid into Label2 and LabelDinheiro, Button2 compares the
' counted amount in TextBox1 against them into Label5, and PrintPage lays out a receipt from these
' labels. The check boxes persist their choices in My.Settings.
Partial Public Class InformaValorFechamento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums column 1 of the sales grid chosen by the SomarDaTabelaPag setting into
    ''' LabelValorPorForma, the per-method total that ACIONAVALORNOGRID copies afterwards. The grid
    ''' must already hold the rows just filled by Button5 or Button9. A cell that fails to convert
    ''' ends the loop in the empty Catch, leaving the label at the partial sum.
    ''' </summary>
    Sub SomarVendaPorPag()
        Try
            Dim soma As Double
            If My.Settings.SomarDaTabelaPag = True Then
                For Each row As DataGridViewRow In TAB_VENDA_PAGAMENTOSDataGridView.Rows
                    ' Cell values are converted at run time. A blank cell counts 0, as an empty fill
                    ' does in the callers. An empty grid leaves the label unchanged.
                    soma += If(IsDBNull(row.Cells(1).Value), 0, row.Cells(1).Value)
                    LabelValorPorForma.Text = soma
                Next
            Else
                For Each row As DataGridViewRow In TAB_VENDADataGridView.Rows
                    soma += If(IsDBNull(row.Cells(1).Value), 0, row.Cells(1).Value)
                    LabelValorPorForma.Text = soma
                Next
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Totals column 1 of the payment-method grid into Label2. It adds every method when
    ''' SomarCaixaTodasFormas is set, otherwise only the row named DINHEIRO. Label2 is written only
    ''' when a row is added, so with no matching row it keeps its earlier text. A conversion failure
    ''' stops the sum silently at the rows added so far.
    ''' </summary>
    Sub SomarPagamentos()
        Try
            Dim soma As Double
            For Each row As DataGridViewRow In TAB_FORMA_PAG_RECDataGridView.Rows
                If My.Settings.SomarCaixaTodasFormas = True Then
                    soma += row.Cells(1).Value
                    Label2.Text = FormatNumber(soma)
                Else
                    If (row.Cells(0).Value) = "DINHEIRO" Then
                        soma += row.Cells(1).Value
                        Label2.Text = FormatNumber(soma)
                    End If
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same cash-only sum as the Else branch of SomarPagamentos, but written to LabelDinheiro,
    ''' which Button2 and the printout read whatever the setting.
    ''' </summary>
    Sub SomarDinheiro()
        Try
            Dim soma As Double

            For Each row As DataGridViewRow In TAB_FORMA_PAG_RECDataGridView.Rows
                If (row.Cells(0).Value) = "DINHEIRO" Then
                    soma += row.Cells(1).Value
                    LabelDinheiro.Text = FormatNumber(soma)
                End If

            Next
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Copies LabelValorPorForma into column 1 of the grid row whose method equals ComboBox1.Text.
    ''' For example, with ComboBox1 set to DINHEIRO and the label showing 450, only that row changes
    ''' to 450.
    ''' </summary>
    Sub ACIONAVALORNOGRID()
        Try
            For Each row As DataGridViewRow In TAB_FORMA_PAG_RECDataGridView.Rows
                If row.Cells(0).Value = ComboBox1.Text Then
                    row.Cells(1).Value = LabelValorPorForma.Text
                End If
                ' SALVARfORMA runs once per grid row, matching or not, so a grid of five methods
                ' calls it five times per click.
                SALVARfORMA()
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Order matters: setting ComboBox1.Text first makes the clicked Button5 filter its fill by
    ''' this row's method, and the result lands back in this same row.
    ''' </summary>
    Sub CalculaFormas()
        For Each row As DataGridViewRow In TAB_FORMA_PAG_RECDataGridView.Rows
            Dim item As String = CType(row.Cells(0).Value, String)
            ComboBox1.Text = item
            Button5.PerformClick()

        Next
    End Sub

    ''' <summary>
    ''' Counterpart of CalculaFormas for closed records, driving Button9 instead of Button5 for each
    ''' method.
    ''' </summary>
    Sub CalculaFormasFECHAMENTO()
        For Each row As DataGridViewRow In TAB_FORMA_PAG_RECDataGridView.Rows
            Dim item As String = CType(row.Cells(0).Value, String)
            ComboBox1.Text = item
            Button9.PerformClick()
        Next
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' Difference over the summed methods: counted 1000 against Label2 950 gives 50. An
            ' unconvertible TextBox1 lands in the empty Catch, leaving Label5 at its previous
            ' text.
            Label5.Text = CType(TextBox1.Text, Double) - CType(Label2.Text, Double)
            Label5.Text = FormatNumber(Label5.Text)
            If My.Settings.CalculardiferencaDinheiro = True Then
                ' Refreshes LabelDinheiro so the cash comparison below uses the current grid, not
                ' an earlier sum.
                SomarDinheiro()
                ' Cash-only difference is counted minus cash sales plus supply minus withdrawals.
                ' Counted 500, cash 450, supply 100 and withdrawals 50 give 100. An empty supply
                ' or withdrawal counts as 0.
                Label5.Text = CType(TextBox1.Text, Double) - CType(LabelDinheiro.Text, Double) + If(SuprimentoCaixa1TextBox.Text = "", 0, CDbl(SuprimentoCaixa1TextBox.Text)) - If(SangriaCaixa1TextBox.Text = "", 0, CDbl(SangriaCaixa1TextBox.Text))
                Label5.Text = FormatNumber(Label5.Text)
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ComboBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseClick
        Me.TAB_FORMA_PAG_RECTableAdapter.Fill(Me._OBSATODataSet.TAB_FORMA_PAG_REC)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If My.Settings.SomarDaTabelaPag = True Then

            ' Loads sales payments for the picked date range, the computer in ComboBox2 and the
            ' method in ComboBox1. Both pickers' text must parse as dates, and this handler has no
            ' Catch around CDate.
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillDataPCPagamento(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, CDate(DateTimePicker1.Text), CDate(DateTimePicker2.Text), ComboBox2.Text, ComboBox1.Text)

            ' An empty ValorEntraPagTextBox after the fill is taken as no sales for the method, so
            ' 0 is stored without summing. The Else branch applies the same rule through
            ' TotalComDescVendaTextBox.
            If ValorEntraPagTextBox.Text = "" Then
                LabelValorPorForma.Text = 0
            Else
                SomarVendaPorPag()
            End If

        Else
            If TotalComDescVendaTextBox.Text = "" Then
                LabelValorPorForma.Text = 0
            Else
                SomarVendaPorPag()
            End If

        End If
        ' Runs in both branches, so a 0 result is still written into the method's grid row.
        ACIONAVALORNOGRID()

        TAB_FORMA_PAG_RECDataGridView.Columns(1).DefaultCellStyle.Format = "N2"


    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the counted-amount box recalculates the difference, as a click on
            ' Button2 does.
            Button2.PerformClick()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Save then Reload persists the choice at once, so later sessions start with it. Button6
        ' reads it back into the check box.
        My.Settings.SomarCaixaTodasFormas = CheckBox1.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim f As Font = New Font("Arial", 4, FontStyle.Bold)
        Dim Fonte7N As New Drawing.Font("Arial", 7, FontStyle.Bold)
        Dim Fonte10N As New Drawing.Font("Arial", 10, FontStyle.Bold)
        Dim Fonte9N As New Drawing.Font("Arial", 9, FontStyle.Bold)
        Dim Fonte13N As New Drawing.Font("Arial", 13, FontStyle.Bold)
        ' Method lines start at vertical position 190, independent of the configurable header
        ' offset cabecalho used above.
        Dim posicao As Integer = 190
        Dim posicaoY As Integer = My.Settings.DistanciaTextoY
        Dim cabecalho As Integer = My.Settings.LocalTextoCabecalho
        e.Graphics.DrawString(PDV.NomeEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, cabecalho)
        e.Graphics.DrawString(PDV.LogradouroEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, cabecalho + 10)
        e.Graphics.DrawString("BAIRRO: " + PDV.BairroEmitenteTextBox.Text + "Nº.: " + PDV.NumeroEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, cabecalho + 20)
        e.Graphics.DrawString(PDV.MunicipioEmitenteTextBox.Text + " FONE: " + PDV.Fone1EmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, cabecalho + 30)
        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, 5, cabecalho + 35)
        e.Graphics.DrawString("Operador: " + ComboBoxUSUARIO.Text, Fonte10N, Brushes.Black, 5, cabecalho + 45)
        e.Graphics.DrawString("COMPUTADOR: " + ComboBox2.Text, Fonte10N, Brushes.Black, 5, cabecalho + 75)

        ' qntYs starts at the grid's RowCount and drops by one per printed line, so no more than
        ' RowCount lines are drawn, each 17 below the last.
        Dim qntYs As Integer = TAB_FORMA_PAG_RECDataGridView.RowCount

        For Each row As DataGridViewRow In TAB_FORMA_PAG_RECDataGridView.Rows

            If qntYs > 0 Then

                e.Graphics.DrawString(row.Cells(0).Value & "  Valor.:" & FormatNumber(row.Cells(1).Value), Fonte9N, Brushes.Black, 5, posicao)
                posicao = posicao + 17
                qntYs = qntYs - 1
            Else
                If qntYs = 0 Then
                    Exit For
                End If
            End If

        Next
        ' Recomputes LabelDinheiro from the grid before the totals are drawn.
        SomarDinheiro()
        posicao = posicao + 10
        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, 5, posicao)
        posicao = posicao + 18
        e.Graphics.DrawString("TOTAL VENDAS:  " + FormatNumber(Label2.Text), Fonte13N, Brushes.Black, 5, posicao)
        posicao = posicao + 18
        e.Graphics.DrawString("TOTAL Dinheiro:  " + FormatNumber(LabelDinheiro.Text), Fonte13N, Brushes.Black, 5, posicao)

        posicao = posicao + 20
        ' An unformattable supply value prints as 0 and advances 20 instead of 15, which shifts
        ' the rest of the receipt down by 5.
        Try
            e.Graphics.DrawString("SUPRIMENTO:      " + FormatNumber(SuprimentoCaixa1TextBox.Text), Fonte10N, Brushes.Black, 5, posicao)
            posicao = posicao + 15
        Catch ex As Exception

            e.Graphics.DrawString("SUPRIMENTO:      " + FormatNumber(0), Fonte10N, Brushes.Black, 5, posicao)
            posicao = posicao + 20

        End Try
        Try

            e.Graphics.DrawString("SANGRIAS:         " + FormatNumber(SangriaCaixa1TextBox.Text), Fonte10N, Brushes.Black, 5, posicao)
            posicao = posicao + 15
        Catch ex As Exception
            e.Graphics.DrawString("SANGRIAS:         " + FormatNumber(0), Fonte10N, Brushes.Black, 5, posicao)
            posicao = posicao + 15
        End Try

        ' Writes 0 back into empty supply and withdrawal boxes, so printing changes the form. The
        ' CType conversions on the next line need a number in each box.
        If SuprimentoCaixa1TextBox.Text = "" Then
            SuprimentoCaixa1TextBox.Text = 0
        End If
        If SangriaCaixa1TextBox.Text = "" Then
            SangriaCaixa1TextBox.Text = 0
        End If

        ' Net cash is cash sales plus supply minus withdrawals: 450 + 100 - 50 prints 500.
        Dim DINHEIROCOMSUPRIMENTO As Double = CType(LabelDinheiro.Text, Double) + CType(SuprimentoCaixa1TextBox.Text, Double) - CType(SangriaCaixa1TextBox.Text, Double)
        e.Graphics.DrawString("Liquido Dinheiro:  " + FormatNumber(DINHEIROCOMSUPRIMENTO), Fonte13N, Brushes.Black, 5, posicao)


        posicao = posicao + 25
        e.Graphics.DrawString("Valor Informado  " + FormatNumber(TextBox1.Text), Fonte10N, Brushes.Black, 5, posicao)
        posicao = posicao + 20
        e.Graphics.DrawString("Valor Diferença  " + FormatNumber(Label5.Text), Fonte10N, Brushes.Black, 5, posicao)

        posicao = posicao + 25
        e.Graphics.DrawString("Data Impresso " + Date.Now.ToString("dd/MM/yyyy"), Fonte10N, Brushes.Black, 5, posicao)
        posicao = posicao + 25
        e.Graphics.DrawString("Data Movimento " + DateTimePicker1.Text + " a " + DateTimePicker2.Text, Fonte10N, Brushes.Black, 5, posicao)
        posicao = posicao + 40
        e.Graphics.DrawString("Ass:_____________________________________ ", Fonte10N, Brushes.Black, 5, posicao)
        posicao = posicao + 25
        f.Dispose()
        Fonte7N.Dispose()
        Fonte10N.Dispose()
        Fonte9N.Dispose()
        Fonte13N.Dispose()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Printing needs a level above 0 in PDV.NivelTextBox. The text is converted for the
            ' comparison, and a failed conversion is reported by the Catch below.
            If PDV.NivelTextBox.Text > 0 Then
                ' StandardPrintController prints without showing the progress dialog.
                PrintDocument1.PrintController = New Printing.StandardPrintController
                PrintDocument1.Print()
            Else
                MessageBox.Show("Sem Permissão")
            End If

        Catch ex As Exception
            ' Also reports exceptions raised inside PrintDocument1_PrintPage, since Print runs
            ' that handler.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        My.Settings.CalculardiferencaDinheiro = CheckBox2.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        ' Loads cash records for the date range and operator, then reloads the methods so
        ' CalculaFormas starts from a fresh grid. SomarPagamentos must come after CalculaFormas
        ' because it totals the values that loop writes.
        Me.TAB_CAIXA1TableAdapter.FillDataCaixaMaisUsuario(Me._OBSATODataSet.TAB_CAIXA1, CDate(DateTimePicker1.Text), CDate(DateTimePicker2.Text), ComboBoxUSUARIO.Text)

        Me.TAB_FORMA_PAG_RECTableAdapter.Fill(Me._OBSATODataSet.TAB_FORMA_PAG_REC)
        TAB_FORMA_PAG_RECDataGridView.Columns(1).DefaultCellStyle.Format = "N2"
        CalculaFormas()
        SomarPagamentos()
        ' When the boxes differ from the settings, these lines fire their CheckedChanged handlers,
        ' which save the values just read.
        CheckBox1.Checked = My.Settings.SomarCaixaTodasFormas
        CheckBox2.Checked = My.Settings.CalculardiferencaDinheiro
    End Sub

    Private Sub ComboBoxUSUARIO_MouseClick(sender As Object, e As MouseEventArgs) Handles ComboBoxUSUARIO.MouseClick
        Me.TAB_USUARIOSTableAdapter.Fill(Me._OBSATODataSet.TAB_USUARIOS)
    End Sub

    Private Sub CheckBoxSomarDaTabelaPag_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSomarDaTabelaPag.CheckedChanged
        My.Settings.SomarDaTabelaPag = CheckBoxSomarDaTabelaPag.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Levels below 2 stop here, before any confirmation or database call.
        If PDV.NivelTextBox.Text < 2 Then
            MessageBox.Show("Nível de acesso sem permissão!")
            Exit Sub
        End If
        Dim r As Integer = MessageBox.Show("Cuidado consulte seu suporte... Confirma a atualização", "", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If r = vbYes Then
            Dim SS As New SqlServer2014
            SS.InserirPagamentosdavenda()
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If PDV.NivelTextBox.Text < 2 Then
            MessageBox.Show("Nível de acesso sem permissão!")
            Exit Sub
        End If

        Dim r As Integer = MessageBox.Show("Confirma o fechamento do caixa?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        ' Only a Yes answer runs the calls and closes the form; No leaves everything as it was.
        If r = vbYes Then
            Dim SS As New SqlServer2014
            SS.DesfazerFechaCaixa()
            AplicaAbertura()
            Me.Close()
        End If

    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        ' Unlike the other check boxes, this handler does not call Save, so the change stays in
        ' memory unless settings are saved elsewhere.
        My.Settings.habilitaTrocaTurno = CheckBox3.Checked

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If ComboBoxnAbertura.Text = "TODOS" Then
            Me.TAB_CAIXA1TableAdapter.FilloPERADORDataFechado(Me._OBSATODataSet.TAB_CAIXA1, ComboBoxUSUARIO.Text, CDate(DateTimePicker1.Text))
        Else

            Me.TAB_CAIXA1TableAdapter.FillOperadorFechadonAbertura(Me._OBSATODataSet.TAB_CAIXA1, ComboBoxUSUARIO.Text, ComboBoxnAbertura.Text, CDate(DateTimePicker1.Text))
        End If
        Me.TAB_FORMA_PAG_RECTableAdapter.Fill(Me._OBSATODataSet.TAB_FORMA_PAG_REC)
        TAB_FORMA_PAG_RECDataGridView.Columns(1).DefaultCellStyle.Format = "N2"
        CalculaFormasFECHAMENTO()
        SomarPagamentos()
        ComboBox2.Text = "TODOS"
        ' Label9 and Label10 are reformatted as numbers, falling back to 0 when their text does
        ' not convert.
        Try
            Label9.Text = FormatNumber(Label9.Text)
        Catch ex As Exception
            Label9.Text = FormatNumber(0)
        End Try
        Try
            Label10.Text = FormatNumber(Label10.Text)
        Catch ex As Exception
            Label10.Text = FormatNumber(0)

        End Try
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If ComboBoxnAbertura.Text = "TODOS" Then
            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillDatausuariopagTodasAberturas(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, ComboBoxUSUARIO.Text, CDate(DateTimePicker1.Text), ComboBox1.Text)
        Else

            Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillDataUsuarioPag(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, ComboBoxUSUARIO.Text, ComboBoxnAbertura.Text, CDate(DateTimePicker1.Text), ComboBox1.Text)
        End If
        ' An empty ValorEntraPagTextBox after the fill stores 0 for the method, as Button5 does.
        If ValorEntraPagTextBox.Text = "" Then
            LabelValorPorForma.Text = 0
        Else
            SomarVendaPorPag()
        End If

        ACIONAVALORNOGRID()

        TAB_FORMA_PAG_RECDataGridView.Columns(1).DefaultCellStyle.Format = "N2"
    End Sub
End Class
