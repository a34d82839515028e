''' <summary>
''' A customer form opened from the PDV sale screen that works on the PDV form's text boxes. On load
''' it copies the sale's current customer fields into its own boxes, with "--" placeholders when the
''' sale has no customer name. The user can add a customer row or save the bound table, and can
''' enter a surcharge as a percentage or an amount. Selecting writes the customer fields, and the
''' surcharge if there is one, back to PDV before closing. LabelvALORnOTA holds the sale total plus
''' any surcharge and is the value pushed back as the new total.
''' </summary>
Public Class TabClientes

    Private Sub TabClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono: the bindings do what .NET's do (LigarNoMono).
        LigarNoMono(Me)
        ' A name already on the sale brings its address and district along. Without one,
        ' placeholders are used. The code box is set to 0 in both cases.
        If PDV.NomeCliVendaTextBox.Text <> "" Then
            CodigoClienteTextBox.Text = 0
            NomeClienteTextBox.Text = PDV.NomeCliVendaTextBox.Text
            NomeClienteTextBox.SelectAll()
            EnderecoClienteTextBox.Text = PDV.EnderecoVendaTextBox.Text
            BairroClienteTextBox.Text = PDV.BairroVendaTextBox.Text
        Else
            CodigoClienteTextBox.Text = 0
            NomeClienteTextBox.Text = "--"
            NomeClienteTextBox.SelectAll()
            EnderecoClienteTextBox.Text = "--"
            BairroClienteTextBox.Text = "--"
        End If
        ' These fields are copied whatever the name check found. The note total starts as the
        ' formatted amount PDV still has to collect.
        CepClienteTextBox.Text = PDV.CEPVendaTextBox.Text
        CGCClienteTextBox.Text = PDV.CPFCNPJVendaTextBox.Text
        CidadeClienteTextBox.Text = PDV.CidadeVendaTextBox.Text
        EstadoClienteComboBox.Text = PDV.UFVendaTextBox.Text
        CodMunicipioClienteTextBox.Text = PDV.CodMunCliVendaTextBox.Text
        LabelvALORnOTA.Text = FormatNumber(PDV.LabelTotalPagarNumero.Text)
        InscricaoEstadClienteTextBox.Text = PDV.DocRGVendaTextBox.Text
        If InscricaoEstadClienteTextBox.Text = "" Then
            InscricaoEstadClienteTextBox.Text = PDV.DocRGVendaTextBox.Text
        End If
        TextBox3.Text = PDV.ComplVendaTextBox.Text

        NomeClienteTextBox.Focus()
        ' Loads the stored preference. If this changes the box's state, CheckedChanged runs and
        ' saves the same value back.
        CheckBox1.Checked = My.Settings.UsuPDV

    End Sub
    Private Sub SairToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SairToolStripMenuItem.Click
        ' Focus returns to PDV's product box so the sale can go on after the form is gone.
        Me.Close()
        PDV.ProdutoTextBox.Focus()

    End Sub

    Private Sub ButtonSAlvar_Click(sender As Object, e As EventArgs) Handles ButtonSAlvar.Click
        ' Validate commits the edit in the focused control, and EndEdit moves the bound values
        ' into the current row. Only then does UpdateAll see the changes and write them.
        Me.Validate()
        Me.TAB_CLIENTEBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
        ButtonSAlvar.Enabled = False

    End Sub

    Private Sub ButtonNovo_Click(sender As Object, e As EventArgs) Handles ButtonNovo.Click
        ' Reloads the table so the bound control box shows the current row's value before AddNew
        ' blanks it.
        Me.TAB_CLIENTETableAdapter.FillDesc(Me._OBSATODataSet.TAB_CLIENTE)
        Dim Codigo As Integer

        ' Read before AddNew, because the new row moves the bound box to a blank control value. If
        ' the table is empty, Codigo stays 0.
        If ControleClienteTextBox.Text <> "" Then
            Codigo = ControleClienteTextBox.Text
        End If
        Label1.Text = Codigo
        Me.TAB_CLIENTEBindingSource.AddNew()
        ' The new code is the control value plus 1; a control of 57 gives 58, and an empty table
        ' gives 1.
        CodigoClienteTextBox.Text = Label1.Text + 1

        ' Default placeholders and location values for a new customer, which the user overwrites
        ' as needed.
        NomeClienteTextBox.Text = "--"
        NomeClienteTextBox.Focus()
        Me.NomeClienteTextBox.SelectAll()
        EnderecoClienteTextBox.Text = "--"
        BairroClienteTextBox.Text = "--"
        CidadeClienteTextBox.Text = "TAILANDIA"
        EstadoClienteComboBox.Text = "PA"
        CepClienteTextBox.Text = "68695000"
        CodMunicipioClienteTextBox.Text = "1507953"
        CGCClienteTextBox.Text = "12345678909"
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
        PDV.ProdutoTextBox.Focus()

    End Sub

    Private Sub ButtonSeleciona_Click(sender As Object, e As EventArgs) Handles ButtonSeleciona.Click

        ' The total is replaced only when a non-zero surcharge was entered. For example, a total
        ' of 100 with a surcharge of 10 makes the PDV total 110, and the surcharge is recorded
        ' separately.
        If TextBox2.Text <> "" AndAlso TextBox2.Text <> 0 Then
            PDV.TotalComDescVendaTextBox.Text = LabelvALORnOTA.Text
            PDV.AcrescimoVendaTextBox.Text = TextBox2.Text
            PDV.LabelTotalPagarNumero.Text = FormatNumber(LabelvALORnOTA.Text)
        End If

        ' Every visible customer field goes back to PDV, including a code of 0 when no stored
        ' customer was chosen.
        PDV.CodNomeCliVendaTextBox.Text = CodigoClienteTextBox.Text
        PDV.NomeCliVendaTextBox.Text = NomeClienteTextBox.Text
        PDV.EnderecoVendaTextBox.Text = EnderecoClienteTextBox.Text
        PDV.CidadeVendaTextBox.Text = CidadeClienteTextBox.Text
        PDV.TelefoneVendaTextBox.Text = TelefoneClienteTextBox.Text
        PDV.UFVendaTextBox.Text = EstadoClienteComboBox.Text
        PDV.CPFCNPJVendaTextBox.Text = CGCClienteTextBox.Text
        PDV.BairroVendaTextBox.Text = BairroClienteTextBox.Text
        PDV.CEPVendaTextBox.Text = CepClienteTextBox.Text
        PDV.CodMunCliVendaTextBox.Text = CodMunicipioClienteTextBox.Text
        PDV.DocRGVendaTextBox.Text = InscricaoEstadClienteTextBox.Text
        PDV.LabelClienteSelecionado.Text = CodigoClienteTextBox.Text + " " + NomeClienteTextBox.Text
        PDV.ComplVendaTextBox.Text = TextBox3.Text

        Me.Close()
        PDV.ProdutoTextBox.Focus()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TextBox1.Text <> "" Then
                ' The percentage is applied to the sale total. A total of 200 at 5 gives 10 here
                ' and 210 in the label. Setting TextBox2 also fires its TextChanged, which
                ' computes the same sum.
                TextBox2.Text = PDV.LabelTotalPagarNumero.Text * TextBox1.Text / 100
                LabelvALORnOTA.Text = CDbl(PDV.LabelTotalPagarNumero.Text) + CDbl(TextBox2.Text)
            End If
            TextBox2.Focus()
            TextBox2.SelectAll()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub SelecionarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelecionarToolStripMenuItem.Click
        ' The menu item runs the same path as the button.
        ButtonSeleciona.PerformClick()
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        ' Recomputes the label as the amount is typed. An empty or non-numeric amount makes CDbl
        ' throw, which is swallowed, so the label keeps its last value.
        Try
            LabelvALORnOTA.Text = CDbl(PDV.LabelTotalPagarNumero.Text) + CDbl(TextBox2.Text)
        Catch erro As Exception

        End Try

    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in the amount box confirms the whole selection.
            ButtonSeleciona.PerformClick()
        End If
    End Sub

    Private Sub NomeClienteTextBox_TextChanged(sender As Object, e As EventArgs) Handles NomeClienteTextBox.TextChanged

    End Sub

    Private Sub NomeClienteTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles NomeClienteTextBox.KeyDown
        ' Enter moves from the name to the percentage box, continuing a keyboard-only flow.
        If e.KeyCode = Keys.Enter Then
            TextBox1.Focus()
            TextBox1.SelectAll()
        End If
    End Sub

    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        ' The gold background marks which surcharge box has focus.
        TextBox1.BackColor = Color.Gold
    End Sub
    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
    End Sub

    Private Sub TextBox2_GotFocus(sender As Object, e As EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.Gold
    End Sub
    Private Sub TextBox2_LostFocus(sender As Object, e As EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Persists the choice immediately, so later loads of this form start with it.
        My.Settings.UsuPDV = CheckBox1.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub
End Class
