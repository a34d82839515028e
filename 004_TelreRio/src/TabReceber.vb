' Lets the user find a customer, load that customer's receivable records filtered by status, and
' mark selected records as received. The search box either fills a customer list shown over the
' accounts grid as the user types, or, on Enter, fills TAB_RECEBER directly. PesquisaContaCliente
' is the shared path for every search: it picks a query from the radio buttons and the status
' combo, then runs CalculoDiasAtrasos, Somar_Receber and PINTARGRID in that order on the rows it
' loaded. Edits made in the grid reach the database only through SAVARRECEBRR.
Partial Public Class TabReceber
    Inherits System.Windows.Forms.Form

    Private Sub SAVARRECEBRR()
        ' Validate commits the value still being edited in a control, and EndEdit moves it into
        ' the DataTable. Without both steps, Update would not see the last edit.
        Me.Validate()
        Me.TAB_RECEBERBindingSource.EndEdit()
        Me.TAB_RECEBERTableAdapter.Update(Me._OBSATODataSet.TAB_RECEBER)
    End Sub

    Private Sub TabReceber_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The customer grid starts behind the accounts grid and comes to the front only while a
        ' name lookup has results.
        Me.TAB_HAVER_RECTableAdapter.Fill(Me._OBSATODataSet.TAB_HAVER_REC)
        TAB_CLIENTEDataGridView.SendToBack()
        ' Mono: a row lower than its font (Segoe UI 15.75) shows no text at all, where .NET clips it.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then TAB_CLIENTEDataGridView.RowTemplate.Height = 30
        TextBox1.Focus()
        ' The advanced-search checkbox is restored from user settings, so the key handlers behave
        ' as they did in the last session.
        CheckBox1.Checked = My.Settings.PesquisaAvancReceber
        Dim dao As New SqlServer2014
        dao.AtualizaContasReceber()
    End Sub

    Private Sub PesquisaContaCliente()

        TAB_CLIENTEDataGridView.SendToBack()

        ' The radio buttons pick the search key (name, code or control number), and the combo text
        ' picks the status query. Any pair with no branch, such as "TODAS" with a name search,
        ' runs no query, so TAB_RECEBER keeps its previous rows.
        If RadioButton1.Checked = True Then
            If ComboBox1.Text = "NÃO PAGO" Then
                Me.TAB_RECEBERTableAdapter.FillNomeNaoPago(Me._OBSATODataSet.TAB_RECEBER, TextBox1.Text)
            End If
            If ComboBox1.Text = "RECEBIDA" Then
                Me.TAB_RECEBERTableAdapter.FillNomeClienteRecebida(Me._OBSATODataSet.TAB_RECEBER, TextBox1.Text)
            End If
            If ComboBox1.Text = "EXCLUIDA" Then
                Me.TAB_RECEBERTableAdapter.FillNomeExcluida(Me._OBSATODataSet.TAB_RECEBER, TextBox1.Text)
            End If
            If ComboBox1.Text = "PAGO NA ENTRADA" Then
                Me.TAB_RECEBERTableAdapter.FillNomeClientePagoEntrada(Me._OBSATODataSet.TAB_RECEBER, TextBox1.Text)
            End If
        End If

        If RadioButton2.Checked = True Then
            If ComboBox1.Text = "NÃO PAGO" Then
                Me.TAB_RECEBERTableAdapter.FillCodClientenaopago(Me._OBSATODataSet.TAB_RECEBER, TextBox1.Text)
            End If
            If ComboBox1.Text = "RECEBIDA" Then
                Me.TAB_RECEBERTableAdapter.FillCodigoClienteRecebida(Me._OBSATODataSet.TAB_RECEBER, TextBox1.Text)
            End If
            If ComboBox1.Text = "TODAS" Then
                Me.TAB_RECEBERTableAdapter.FillTodosReceberCodigo(Me._OBSATODataSet.TAB_RECEBER, TextBox1.Text)
            End If
        End If

        ' Control-number search runs only when the text parses as an integer.
        Dim controle As Integer
        If RadioButton3.Checked = True AndAlso Integer.TryParse(TextBox1.Text, controle) Then
            If ComboBox1.Text = "NÃO PAGO" Then
                Me.TAB_RECEBERTableAdapter.FillControleNaoPago(Me._OBSATODataSet.TAB_RECEBER, controle)
            End If
            If ComboBox1.Text = "RECEBIDA" Then
                Me.TAB_RECEBERTableAdapter.FillControleRecebida(Me._OBSATODataSet.TAB_RECEBER, controle)
            End If
            If ComboBox1.Text = "TODAS" Then
                Me.TAB_RECEBERTableAdapter.FillTodosControle(Me._OBSATODataSet.TAB_RECEBER, controle)
            End If
        End If

        ' These steps run in this order on whatever rows TAB_RECEBER now holds.
        CalculoDiasAtrasos()

        Somar_Receber()

        PINTARGRID()

        TextBox1.Focus()
        ' The box is refilled from NomeClienteTextBox and its text is selected, so the next
        ' keystroke replaces it.
        TextBox1.Text = NomeClienteTextBox.Text
        TextBox1.SelectAll()

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        ' KeyUp fires after the key has reached the text, so the lookup uses the current text.
        If CheckBox1.Checked = True AndAlso e.KeyCode <> Keys.Enter Then
            ' Text that is empty or only one or two spaces hides the customer list instead of
            ' searching.
            If TextBox1.Text = "" Or TextBox1.Text = " " Or TextBox1.Text = "  " Then
                TAB_CLIENTEDataGridView.SendToBack()
            Else
                Me.TAB_CLIENTETableAdapter.FillNomeLikeCliente(Me._OBSATODataSet.TAB_CLIENTE, TextBox1.Text)
                TAB_CLIENTEDataGridView.BringToFront()
            End If
            TextBox1.BringToFront()
        End If
    End Sub

    Private Sub TAB_CLIENTEDataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles TAB_CLIENTEDataGridView.MouseClick
        PesquisaContaCliente()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If TextBox1.Text = "" Or TextBox1.Text = " " Or TextBox1.Text = "  " Then
            TAB_CLIENTEDataGridView.SendToBack()
        Else
            ' With advanced search on, Enter (which changes no text) looks the customers up here;
            ' the other keys do in TextBox1_KeyUp, on the text after the key.
            If CheckBox1.Checked = True AndAlso e.KeyCode = Keys.Enter Then
                Me.TAB_CLIENTETableAdapter.FillNomeLikeCliente(Me._OBSATODataSet.TAB_CLIENTE, TextBox1.Text)
                TAB_CLIENTEDataGridView.BringToFront()
            End If

            ' Without advanced search, Enter first loads the unpaid records by name.
            ' PesquisaContaCliente then reloads the table according to the radio buttons and the
            ' combo.
            If CheckBox1.Checked = False Then

                If e.KeyCode = Keys.Enter Then
                    Me.TAB_RECEBERTableAdapter.FillNomeNaoPago(Me._OBSATODataSet.TAB_RECEBER, TextBox1.Text)
                    PesquisaContaCliente()
                End If

            End If
        End If
        ' Down moves focus into the customer list, so a match can be chosen with the keyboard.
        If e.KeyCode = Keys.Down Then
            TAB_CLIENTEDataGridView.Focus()
        End If
        TextBox1.BringToFront()
    End Sub

    Private Sub TAB_CLIENTEDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TAB_CLIENTEDataGridView.CellContentClick
    End Sub

    Private Sub TAB_CLIENTEDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles TAB_CLIENTEDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press stops the grid from moving to the next row before the
            ' search reads the current customer.
            e.SuppressKeyPress = True
            PesquisaContaCliente()
        End If
    End Sub

    Private Sub TAB_RECEBERDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TAB_RECEBERDataGridView.CellContentClick
    End Sub

    Private Sub TAB_RECEBERDataGridView_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TAB_RECEBERDataGridView.MouseDoubleClick
    End Sub

    ''' <summary>
    ''' Column 0 is the selection checkbox. Each checked row gets "RECEBIDA" in column 34 and
    ''' today's date as a dd/MM/yyyy string in column 25. Nothing is written to the database here.
    ''' Any exception ends the loop without a message, and rows already marked stay marked.
    ''' </summary>
    Sub QuitarSelecionadas()
        Try
            Dim NC As Integer
            NC = TAB_RECEBERDataGridView.RowCount - 1
            For n As Integer = 0 To NC
                If TAB_RECEBERDataGridView.Rows(n).Cells(0).Value = True Then
                    TAB_RECEBERDataGridView.Rows(n).Cells(34).Value = "RECEBIDA"
                    TAB_RECEBERDataGridView.Rows(n).Cells(25).Value = DateTime.Now.ToString("dd/MM/yyyy")
                    TAB_RECEBERBindingSource.EndEdit()
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rows whose column 6 is negative are shown in black. Every other row is shown in red, and its
    ''' column 9 amount is added to the total. For example, column 6 values of -3, 0 and 5 with
    ''' amounts of 10, 20 and 30 give a total of 50.
    ''' </summary>
    Sub PINTARGRID()
        Dim Linha As Integer

        Dim Total As Double = 0

        Linha = TAB_RECEBERDataGridView.RowCount - 1
        For N As Integer = 0 To Linha
            If TAB_RECEBERDataGridView.Rows(N).Cells(6).Value < 0 Then
                TAB_RECEBERDataGridView.Rows(N).DefaultCellStyle.ForeColor = Color.Black
            Else
                If TAB_RECEBERDataGridView.Rows(N).Cells(6).Value >= 0 Then
                    TAB_RECEBERDataGridView.Rows(N).DefaultCellStyle.ForeColor = Color.Red
                    Total += Convert.ToDouble(TAB_RECEBERDataGridView.Rows(N).Cells(9).Value)

                End If
            End If
        Next
        LabelvalorVencido.Text = FormatNumber(Total)
    End Sub

End Class
