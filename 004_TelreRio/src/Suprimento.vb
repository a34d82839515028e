' Records a cash supply for this computer's register and prints a receipt for it. On load, the
' form binds today's TAB_CAIXA1 rows for this machine and, when the status is FECHADO, prepares
' the next opening number. Confirming with the button or Enter takes one of two paths. If no
' register is open, or the PDV user differs from the opening operator, a new register row is
' opened with the typed amount and the user is sent back to login. Otherwise the amount is added
' to the existing supply and saved. Both paths print through PrintDocument1, and a level-gated
' button resets the supply to zero.
Imports System.Drawing.Printing

Public Class Suprimento
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Any status other than ABERTO takes the opening path, including an empty one when the
        ' load found no row for today.
        If StatusCaixa1TextBox.Text <> "ABERTO" Then 'abrir o primeiro caixa e lanca o suprimento
            Abrir_Tab_CAIXA1()
            Me.Close()
            Try
                ' StandardPrintController sends the page to the printer without the progress
                ' dialog that the default controller shows.
                PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController()
                PrintDocument1.Print()
            Catch ex As Exception
            End Try
            ' Once the new register is opened, the sale screen is closed and the login is shown
            ' and confirmed through code.
            PDV.Close()
            Login.Show()
            Login.Button1.PerformClick()
            VoltarAoLoginNoMono(Me, True)
        Else

            ' A different user from the one who opened the register gets a fresh opening row
            ' instead of adding to the other operator's supply.
            If Not PDV.UsuarioVendaTextBox.Text = OperadorAberCaixa1TextBox.Text Then 'compara se o operador e o mesmo do caixa aberto
                Abrir_Tab_CAIXA1()
                Me.Close()
                Try
                    PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController()
                    PrintDocument1.Print()
                Catch ex As Exception
                End Try
                PDV.Close()
                Login.Show()
                Login.Button1.PerformClick()
                VoltarAoLoginNoMono(Me, True)
            Else
                ' The sum must be computed before saving so that SALVARCAIXA1 persists the new
                ' total.
                LancarSup()
                SALVARCAIXA1()

                Try
                    PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController()
                    PrintDocument1.Print()
                Catch ex As Exception
                End Try

                Me.Close()
            End If

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Sub LancarSup()

        ' An empty field is set to 0 so CDbl does not fail on it.
        If SuprimentoCaixa1TextBox.Text = "" Then
            Me.SuprimentoCaixa1TextBox.Text = 0
        End If
        ' For example, a stored 50 plus a typed 20 becomes 70. CDbl parses both values with the
        ' current culture's number format.
        Me.SuprimentoCaixa1TextBox.Text = CDbl(SuprimentoCaixa1TextBox.Text) + CDbl(TextBox1.Text)
    End Sub

    Private Sub Suprimento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LigarNoMono(Me)
        ' Today is used as both start and end, so only this machine's register rows for today are
        ' bound. The text boxes then show the current row of that result.
        Me.TAB_CAIXA1TableAdapter.FillDataDiariaComputador(Me._OBSATODataSet.TAB_CAIXA1, Date.Today, Date.Today, My.Computer.Name)

        Label2.Text = StatusCaixa1TextBox.Text
        ' When no row was found, the opening number starts at "1".
        If NrAberturaCaixa1TextBox.Text = "" Then
            NrAberturaCaixa1TextBox.Text = "1"
        End If

        If StatusCaixa1TextBox.Text = "FECHADO" Then

            ' The result is kept in TextBoxnAbertura, and Abrir_Tab_CAIXA1 later copies it into
            ' the new row.
            TextBoxnAbertura.Text = Sequencia.GerarSeq(CInt(NrAberturaCaixa1TextBox.Text))
        End If
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub
    ''' <summary>
    ''' UpdateAll saves every changed table in the dataset. Abrir_Tab_CAIXA1 saves only TAB_CAIXA1.
    ''' </summary>
    Sub SALVARCAIXA1()
        Me.Validate()
        Me.TAB_CAIXA1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
    End Sub

    Sub Abrir_Tab_CAIXA1()

        ' AddNew makes the new row current, so the bound text boxes below write into it rather
        ' than into the loaded row.
        Me.TAB_CAIXA1BindingSource.AddNew()

        Me.DataAberCaixa1MaskedTextBox.Text = Date.Now.ToString("dd/MM/yyyy")
        Me.StatusCaixa1TextBox.Text = "ABERTO"
        Me.OperadorAberCaixa1TextBox.Text = PDV.Label9.Text
        Me.SuprimentoCaixa1TextBox.Text = TextBox1.Text
        Me.NrAberturaCaixa1TextBox.Text = TextBoxnAbertura.Text
        Me.ComputadorCaixa1TextBox.Text = My.Computer.Name

        Me.Validate()
        Me.TAB_CAIXA1BindingSource.EndEdit()
        Me.TAB_CAIXA1TableAdapter.Update(Me._OBSATODataSet.TAB_CAIXA1)

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown

        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The level text is compared with 3 through implicit conversion, so only level 3 or higher
        ' can reset.
        If PDV.NivelTextBox.Text < 3 Then
            MessageBox.Show("Sem permissão")
            Exit Sub
        End If

        Dim result As Integer = MessageBox.Show("Clicando aqui vc irá zerar todo suprimento lançada confirma?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If (result = DialogResult.Yes) Then
            SuprimentoCaixa1TextBox.Text = "0"
            SALVARCAIXA1()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Fonte7N As New System.Drawing.Font("Arial", 7, FontStyle.Bold)
        Dim Fonte10N As New System.Drawing.Font("Arial", 10, FontStyle.Bold)
        ' The lower block always starts at 190, independent of the header offset read from
        ' settings.
        Dim altura As Integer = 190


        ' The header's vertical position is taken from the user settings so it can be shifted per
        ' printer.
        Dim localcabeca As Integer = My.Settings.LocalTextoCabecalho



        e.Graphics.DrawString(PDV.NomeEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, localcabeca)
        e.Graphics.DrawString(PDV.LogradouroEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, localcabeca + 10)
        e.Graphics.DrawString("BAIRRO: " + PDV.BairroEmitenteTextBox.Text + "Nº.: " + PDV.NumeroEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, localcabeca + 20)
        e.Graphics.DrawString(PDV.MunicipioEmitenteTextBox.Text + " FONE: " + PDV.Fone1EmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, localcabeca + 30)
        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, 5, localcabeca + 35)

        e.Graphics.DrawString("Operador: " + PDV.UsuarioVendaTextBox.Text, Fonte10N, Brushes.Black, 5, localcabeca + 45)
        e.Graphics.DrawString("COMPUTADOR: " + My.Computer.Name, Fonte10N, Brushes.Black, 5, localcabeca + 75)


        altura = altura + 10
        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, 5, altura)

        altura = altura + 10
        e.Graphics.DrawString(" Comprovante ", Fonte10N, Brushes.Black, 5, altura)
        altura = altura + 15

        ' FormatNumber shows the typed amount with the default number of decimals.
        e.Graphics.DrawString("SUPRIMENTO:  " + FormatNumber(TextBox1.Text), Fonte10N, Brushes.Black, 5, altura)
        altura = altura + 15
        e.Graphics.DrawString("Desc: " + TextBox2.Text, Fonte10N, Brushes.Black, 5, altura)

        altura = altura + 25
        e.Graphics.DrawString("Ass________________________________________", Fonte10N, Brushes.Black, 5, altura)
        altura = altura + 15
        ' The fonts are created anew for each page and released here.
        Fonte7N.Dispose()
        Fonte10N.Dispose()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)

        Abrir_Tab_CAIXA1()
    End Sub

    Private Sub Salvarpag()
        Me.Validate()
        Me.TAB_VENDA_PAGAMENTOSBindingSource.EndEdit()
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.Update(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS)
    End Sub
    ''' <summary>
    ''' Builds a DINHEIRO payment row of type SUPRIMENTO for the typed amount and saves it through
    ''' Salvarpag.
    ''' </summary>
    Private Sub AdicionaPag()
        Me.TAB_VENDA_PAGAMENTOSBindingSource.AddNew()
        Me.DescricaoPagTextBox.Text = "DINHEIRO"
        Me.ValorEntraPagTextBox.Text = Me.TextBox1.Text
        Me.HistoricoTextBox.Text = "LANCAMENTO DE SUPRIMENTO"
        Me.TipoOperacaoPagTextBox.Text = "SUPRIMENTO"
        Me.ValorSaiPagTextBox.Text = "0"
        ' Outflow and discounts are zero, so the balance equals the entry.
        Me.ValorSaldoPagTextBox.Text = ValorEntraPagTextBox.Text
        Me.DescontosPagTextBox.Text = "0"
        Me.DataPagMaskedTextBox.Text = Date.Now.ToString("dd/MM/yyyy")
        Me.StatusVendaPagTextBox.Text = "CONCLUIDA"
        Me.PedidoVendaPagTextBox.Text = "0"
        Me.MaquinaPagTextBox.Text = (My.Computer.Name)
        Me.SituacaoPagTextBox.Text = "ABERTO"
        Me.GeraContaPagCheckBox.Checked = False
        Salvarpag()
    End Sub
End Class
