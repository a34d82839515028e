' Lets the user look up a client and copy the chosen client's data into the Pdv sale fields.
' Typing in TextBox1 and pressing Enter runs the same search as Button1, which fills
' _OBSATODataSet.TAB_CLIENTE and then moves focus to the grid. Enter in the grid, Button2 or a
' grid double-click copies the client detail text boxes into Pdv's controls and closes the form.
' Escape in the search box closes the form without copying and returns focus to Pdv's product box.
Partial Public Class TabConsultaClientes
    Inherits System.Windows.Forms.Form

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' Enter in the search box runs the search exactly as a click on Button1 would.
        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TabConsultaClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono: the bindings do what .NET's do (LigarNoMono).
        LigarNoMono(Me)
        ' Focus starts in the search box so the user can type a search term as soon as the form
        ' opens.
        TextBox1.Focus()

    End Sub

    Private Sub TAB_CLIENTEDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TAB_CLIENTEDataGridView.CellContentClick

    End Sub

    Private Sub TAB_CLIENTEDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles TAB_CLIENTEDataGridView.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Copies the values shown in the client detail text boxes into Pdv's sale controls,
            ' one field at a time.
            Pdv.CodNomeCliVendaTextBox.Text = CodigoClienteTextBox.Text
            Pdv.NomeCliVendaTextBox.Text = NomeClienteTextBox.Text
            Pdv.EnderecoVendaTextBox.Text = EnderecoClienteTextBox.Text
            Pdv.TelefoneVendaTextBox.Text = CelularClienteTextBox.Text
            Pdv.UFVendaTextBox.Text = EstadoClienteTextBox.Text
            Pdv.BairroVendaTextBox.Text = BairroClienteTextBox.Text
            Pdv.LabelClienteSelecionado.Text = CodigoClienteTextBox.Text & " " & NomeClienteTextBox.Text
            Pdv.CodMunCliVendaTextBox.Text = CodMunicipioClienteTextBox.Text
            Pdv.CidadeVendaTextBox.Text = CidadeClienteTextBox.Text
            Pdv.CEPVendaTextBox.Text = CepClienteTextBox.Text
            ' The three Replace calls strip dashes, dots and slashes so the document number
            ' reaches Pdv as digits only, e.g. "123.456.789-09" becomes "12345678909".
            Pdv.CPFCNPJVendaTextBox.Text = CpfClienteTextBox.Text.Replace("-", "")
            Pdv.CPFCNPJVendaTextBox.Text = Pdv.CPFCNPJVendaTextBox.Text.Replace(".", "")
            Pdv.CPFCNPJVendaTextBox.Text = Pdv.CPFCNPJVendaTextBox.Text.Replace("/", "")

            ' The CPF value is replaced only when Juridica is checked and Fisica is not. If both
            ' boxes or neither box is checked, the stripped CPF value stays in place.
            If JuridicaClienteCheckBox.Checked = True And FisicaClienteCheckBox.Checked = False Then
                Pdv.CPFCNPJVendaTextBox.Text = CGCClienteTextBox.Text.Replace("-", "")
                Pdv.CPFCNPJVendaTextBox.Text = Pdv.CPFCNPJVendaTextBox.Text.Replace(".", "")
                Pdv.CPFCNPJVendaTextBox.Text = Pdv.CPFCNPJVendaTextBox.Text.Replace("/", "")

            End If

            ' This path sets Pdv's control label as well as the control text box and the state
            ' registration that Button2 sets. Keep both confirm paths in step when fields change.
            Pdv.LabelControleCli.Text = ControleClienteTextBox.Text
            Pdv.ControleClienteTextBox.Text = ControleClienteTextBox.Text
            Pdv.DocRGVendaTextBox.Text = InscricaoEstadClienteTextBox.Text
            ' The form closes only after every Pdv field has been written.
            Me.Close()

        End If

    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp
        'fechar com ESC

        If e.KeyCode = Keys.Escape Then

            ' Escape is handled on KeyUp and only in the search box. The form closes, and Pdv's
            ' product box gets focus with its text selected, so the next typing replaces that
            ' text.
            Me.Close()
            Pdv.ProdutoTextBox.Focus()
            Pdv.ProdutoTextBox.SelectAll()

        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' The name search always runs. A checked CheckBox1 or CheckBox2 then runs another fill
            ' into the same table with the same text, and the control fill runs last.
            TAB_CLIENTETableAdapter.FillNomeLikeCliente(_OBSATODataSet.TAB_CLIENTE, TextBox1.Text)
            If CheckBox1.Checked = True Then
                TAB_CLIENTETableAdapter.FillCodigo(_OBSATODataSet.TAB_CLIENTE, TextBox1.Text)
            End If

            If CheckBox2.Checked = True Then
                ' Non-numeric text makes CInt throw here; the Catch reports the error and ends
                ' the search, and the grid keeps what the earlier fills loaded.
                TAB_CLIENTETableAdapter.FillControle(_OBSATODataSet.TAB_CLIENTE, CInt(TextBox1.Text))
            End If


        Catch ex As Exception
            ' On any fill error, the message is shown and focus returns to the search text. Return
            ' skips the move to the grid.
            MessageBox.Show(ex.Message)
            TextBox1.Focus()
            Return
        End Try
        ' Focus moves to the grid after a successful search, so Enter there confirms the current
        ' row.
        TAB_CLIENTEDataGridView.Focus()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Sets the same Pdv controls as the grid's Enter path, in a different order. The CPF/CNPJ
        ' box is the only target written more than once.
        Pdv.ControleClienteTextBox.Text = ControleClienteTextBox.Text

        Pdv.CodNomeCliVendaTextBox.Text = CodigoClienteTextBox.Text
        Pdv.NomeCliVendaTextBox.Text = NomeClienteTextBox.Text
        Pdv.EnderecoVendaTextBox.Text = EnderecoClienteTextBox.Text
        Pdv.TelefoneVendaTextBox.Text = CelularClienteTextBox.Text
        Pdv.UFVendaTextBox.Text = EstadoClienteTextBox.Text
        Pdv.BairroVendaTextBox.Text = BairroClienteTextBox.Text
        Pdv.LabelClienteSelecionado.Text = CodigoClienteTextBox.Text & " " & NomeClienteTextBox.Text
        Pdv.CodMunCliVendaTextBox.Text = CodMunicipioClienteTextBox.Text
        Pdv.CidadeVendaTextBox.Text = CidadeClienteTextBox.Text
        Pdv.CEPVendaTextBox.Text = CepClienteTextBox.Text
        ' The state registration goes into Pdv's RG document box.
        Pdv.DocRGVendaTextBox.Text = InscricaoEstadClienteTextBox.Text
        Pdv.CPFCNPJVendaTextBox.Text = CpfClienteTextBox.Text.Replace("-", "")
        Pdv.CPFCNPJVendaTextBox.Text = Pdv.CPFCNPJVendaTextBox.Text.Replace(".", "")
        Pdv.CPFCNPJVendaTextBox.Text = Pdv.CPFCNPJVendaTextBox.Text.Replace("/", "")

        ' Uses the same CNPJ-over-CPF rule as the Enter path.
        If JuridicaClienteCheckBox.Checked = True And FisicaClienteCheckBox.Checked = False Then
            Pdv.CPFCNPJVendaTextBox.Text = CGCClienteTextBox.Text.Replace("-", "")
            Pdv.CPFCNPJVendaTextBox.Text = Pdv.CPFCNPJVendaTextBox.Text.Replace(".", "")
            Pdv.CPFCNPJVendaTextBox.Text = Pdv.CPFCNPJVendaTextBox.Text.Replace("/", "")

        End If

        Me.Close()
    End Sub

    Private Sub TAB_CLIENTEDataGridView_Leave(sender As Object, e As EventArgs) Handles TAB_CLIENTEDataGridView.Leave
    End Sub

    Private Sub TAB_CLIENTEDataGridView_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles TAB_CLIENTEDataGridView.MouseDoubleClick
        ' A double-click confirms through Button2's copy, not through the grid's Enter handler.
        Button2.PerformClick()
    End Sub

    Private Sub TAB_CLIENTEDataGridView_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TAB_CLIENTEDataGridView.KeyPress

    End Sub
End Class
