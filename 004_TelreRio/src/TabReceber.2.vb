Imports System.Drawing.Printing
Partial Public Class TabReceber
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' Mono's binding cannot show an empty date in a date picker nor a Boolean as a CheckState (it
        ' throws while the form is shown, where .NET skips them); nothing here reads these hidden
        ' fields, so they are left unbound.
        For Each Campo As Control In {DtDeposito1ReceberDateTimePicker, DtDeposito2ReceberDateTimePicker, DtCompensaReceberDateTimePicker, DtDevolucao1ReceberDateTimePicker, DtDevolucao2ReceberDateTimePicker, QuitadaCheckBox, QuitadaCheckBox1}
            Campo.DataBindings.Clear()
        Next
        ' Mono: the end of InitializeComponent drops the relation of the haver list (it then lists the
        ' receivables themselves); setting it again makes it the current receivable's haver rows.
        TAB_HAVER_RECBindingSource.DataMember = "TAB_RECEBER_TAB_HAVER_REC"
        ' Mono: an empty StatusStrip sizes itself to no height, and Mono's z-order then leaves the
        ' controls added before it (search box, grids) under Panel2; it keeps its designed height.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then StatusStrip1.AutoSize = False
    End Sub

    ' Mono: closing validates every bound box (.NET only the active one), and the loaded receivable's
    ' empty boxes of number columns fail and cancel the close.
    Private Sub TabReceber_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Cancel = False
    End Sub

    ''' <summary>
    ''' A cell or field with no value counts as 0.
    ''' </summary>
    Private Function Valor(Celula As Object) As Double
        If Celula Is Nothing OrElse IsDBNull(Celula) OrElse CStr(Celula) = "" Then Return 0
        Return CDbl(Celula)
    End Function

    ''' <summary>
    ''' Cell 0 is the selection checkbox (Quitada); an empty cell is not selected.
    ''' </summary>
    Private Function Marcada(Linha As DataGridViewRow) As Boolean
        Return TypeOf Linha.Cells(0).Value Is Boolean AndAlso CBool(Linha.Cells(0).Value)
    End Function

    ''' <summary>
    ''' Days past the due date (negative before it) and whole months overdue of each loaded row. An
    ''' open row past due gets TaxaCrediario (% a month) of its debt per 30 days as interest, and
    ''' its amount to pay becomes debt + interest + surcharge - discount.
    ''' </summary>
    Sub CalculoDiasAtrasos()
        Dim Taxa As Double = Valor(My.Settings.TaxaCrediario)
        For Each Conta As DataRow In Me._OBSATODataSet.TAB_RECEBER.Rows
            If IsDBNull(Conta("VencimentoReceber")) Then Continue For
            Dim Dias As Integer = (Date.Today - CDate(Conta("VencimentoReceber")).Date).Days
            Conta("DiasReceber") = Dias
            Conta("MesesAtrazadosReceber") = If(Dias > 0, Dias \ 30, 0)
            If Dias > 0 And Conta("StatusReceber").ToString = "NÃO PAGO" Then
                Conta("JurosReceber") = Math.Round(Valor(Conta("ValorDividaReceber")) * Taxa / 100 * Dias / 30, 2)
                Conta("ValorApagarReceber") = Valor(Conta("ValorDividaReceber")) + Valor(Conta("JurosReceber")) + Valor(Conta("AcrescimoReceber")) - Valor(Conta("DescontoReceber"))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Totals of the rows shown (parcel value, debt, interest) and of the selected rows' amount to
    ''' pay. Quitar is only enabled while some row is selected.
    ''' </summary>
    Sub Somar_Receber()
        Dim Conta, Divida, Juros, Selecionado As Double
        Dim Selecionadas As Integer
        For Each Linha As DataGridViewRow In TAB_RECEBERDataGridView.Rows
            Conta += Valor(Linha.Cells(7).Value)
            Divida += Valor(Linha.Cells(9).Value)
            Juros += Valor(Linha.Cells(10).Value)
            If Marcada(Linha) Then
                Selecionado += Valor(Linha.Cells(14).Value)
                Selecionadas += 1
            End If
        Next
        LabelvalorConta.Text = FormatNumber(Conta)
        LabelDivida.Text = FormatNumber(Divida)
        LabelJuros.Text = FormatNumber(Juros)
        LabelValorReceberSelecionado.Text = FormatNumber(Selecionado)
        ButtonQuitar.Enabled = Selecionadas > 0
    End Sub

    Private Sub Imprimir()
        Try
            PrintDocument1.PrintController = New StandardPrintController()
            PrintDocument1.Print()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        PesquisaContaCliente()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        My.Settings.PesquisaAvancReceber = CheckBox1.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub TAB_RECEBERDataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles TAB_RECEBERDataGridView.MouseClick
        Somar_Receber()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If TAB_RECEBERDataGridView.CurrentRow Is Nothing Then Exit Sub
        TAB_RECEBERDataGridView.CurrentRow.Cells(0).Value = True
        TAB_RECEBERBindingSource.EndEdit()
        Somar_Receber()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        For Each Linha As DataGridViewRow In TAB_RECEBERDataGridView.Rows
            Linha.Cells(0).Value = True
        Next
        TAB_RECEBERBindingSource.EndEdit()
        Somar_Receber()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click, Button6.Click
        For Each Linha As DataGridViewRow In TAB_RECEBERDataGridView.Rows
            Linha.Cells(0).Value = False
        Next
        TAB_RECEBERBindingSource.EndEdit()
        Somar_Receber()
    End Sub

    ''' <summary>
    ''' Marks the selected rows RECEBIDA, saves them, prints the receipt for them and searches again.
    ''' </summary>
    Private Sub ButtonQuitar_Click(sender As Object, e As EventArgs) Handles ButtonQuitar.Click
        QuitarSelecionadas()
        SAVARRECEBRR()
        Imprimir()
        PesquisaContaCliente()
    End Sub

    ''' <summary>
    ''' Interest and surcharge of the selected rows go to 0, and what they owe is the debt less the
    ''' discount.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For Each Linha As DataGridViewRow In TAB_RECEBERDataGridView.Rows
            If Marcada(Linha) Then
                Dim Conta As DataRowView = Linha.DataBoundItem
                Conta("JurosReceber") = 0
                Conta("AcrescimoReceber") = 0
                Conta("ValorApagarReceber") = Valor(Conta("ValorDividaReceber")) - Valor(Conta("DescontoReceber"))
            End If
        Next
        SAVARRECEBRR()
        Somar_Receber()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TextBoxHaver.Enabled = True
        TextBoxHaver.Focus()
    End Sub

    Private Sub TextBoxHaver_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxHaver.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button8.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Partial payment of the current row: a TAB_HAVER_REC row under it, the amount added to what
    ''' was paid and taken off the debt and the amount to pay; both tables are saved and the receipt
    ''' printed.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            Dim Haver As Double = CDbl(TextBoxHaver.Text)
            Dim Conta As DataRowView = TAB_RECEBERBindingSource.Current

            TAB_HAVER_RECBindingSource.AddNew()
            Dim Recebido As DataRowView = TAB_HAVER_RECBindingSource.Current
            Recebido("DevedorHaver") = Conta("ClienteReceber")
            Recebido("DataHaver") = Date.Now
            Recebido("ValorHaver") = Haver
            Recebido("RecebimentoHaver") = "DINHEIRO"
            Recebido("CaixaHaver") = PDV.Label10.Text
            Recebido("EmiteRecHaver") = True
            Recebido("PedidoDocRecHaver") = Conta("PedidoVendaReceber")
            TAB_HAVER_RECBindingSource.EndEdit()

            Conta("TotalPagoReceber") = Valor(Conta("TotalPagoReceber")) + Haver
            Conta("ValorDividaReceber") = Valor(Conta("ValorDividaReceber")) - Haver
            Conta("ValorApagarReceber") = Valor(Conta("ValorApagarReceber")) - Haver
            SAVARRECEBRR()
            Me.TAB_HAVER_RECTableAdapter.Update(Me._OBSATODataSet.TAB_HAVER_REC)

            Imprimir()
            TextBoxHaver.Enabled = False
            Somar_Receber()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Haver")
        End Try
    End Sub

    ''' <summary>
    ''' Undoes the current partial payment: it gets its cancel date and its amount goes back to the
    ''' row's debt. One already cancelled is left as it is.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim Recebido As DataRowView = TAB_HAVER_RECBindingSource.Current
        If Recebido Is Nothing OrElse Not IsDBNull(Recebido("DataCancelamentoHaver")) Then Exit Sub
        Dim Conta As DataRowView = TAB_RECEBERBindingSource.Current
        Dim Haver As Double = Valor(Recebido("ValorHaver"))

        Recebido("DataCancelamentoHaver") = Date.Now
        TAB_HAVER_RECBindingSource.EndEdit()
        Conta("TotalPagoReceber") = Valor(Conta("TotalPagoReceber")) - Haver
        Conta("ValorDividaReceber") = Valor(Conta("ValorDividaReceber")) + Haver
        Conta("ValorApagarReceber") = Valor(Conta("ValorApagarReceber")) + Haver
        SAVARRECEBRR()
        Me.TAB_HAVER_RECTableAdapter.Update(Me._OBSATODataSet.TAB_HAVER_REC)
        Somar_Receber()
    End Sub

    ''' <summary>
    ''' The receipt: the selected rows for Quitar, or the amount of a partial payment.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Fonte7N As New Font("Arial", 7, FontStyle.Bold)
        Dim Fonte10N As New Font("Arial", 10, FontStyle.Bold)
        Dim Fonte9N As New Font("Arial", 9, FontStyle.Bold)
        Dim l As Integer = 190
        Dim local As Integer = My.Settings.LocalTextoCabecalho
        e.Graphics.DrawString(PDV.NomeEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, local)
        e.Graphics.DrawString(PDV.LogradouroEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, local + 10)
        e.Graphics.DrawString("BAIRRO: " & PDV.BairroEmitenteTextBox.Text & "Nº.: " & PDV.NumeroEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, local + 20)
        e.Graphics.DrawString(PDV.MunicipioEmitenteTextBox.Text & " FONE: " & PDV.Fone1EmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, local + 30)
        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, 5, local + 35)
        e.Graphics.DrawString("Operador: " & PDV.UsuarioVendaTextBox.Text, Fonte10N, Brushes.Black, 5, local + 45)

        e.Graphics.DrawString(" Recibo " & Date.Now.ToString("dd/MM/yyyy"), Fonte10N, Brushes.Black, 5, l)
        l += 15
        e.Graphics.DrawString("Cliente: " & ClienteReceberTextBox.Text, Fonte9N, Brushes.Black, 5, l)
        l += 15
        If TextBoxHaver.Enabled Then
            e.Graphics.DrawString("HAVER:  " & FormatNumber(TextBoxHaver.Text), Fonte10N, Brushes.Black, 5, l)
            l += 15
        Else
            For Each Linha As DataGridViewRow In TAB_RECEBERDataGridView.Rows
                If Marcada(Linha) Then
                    e.Graphics.DrawString(Linha.Cells(3).Value & "  " & Linha.Cells(4).Value & "  " & FormatNumber(Valor(Linha.Cells(14).Value)), Fonte9N, Brushes.Black, 5, l)
                    l += 15
                End If
            Next
            e.Graphics.DrawString("TOTAL:  " & LabelValorReceberSelecionado.Text, Fonte10N, Brushes.Black, 5, l)
            l += 15
        End If
        l += 25
        e.Graphics.DrawString("Ass________________________________________", Fonte10N, Brushes.Black, 5, l)
        Fonte7N.Dispose()
        Fonte10N.Dispose()
        Fonte9N.Dispose()
    End Sub

End Class
