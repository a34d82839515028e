''' <summary>
''' Lets the user edit the payment-method table, choose one method and hand it to the PDV form. On
''' load, the table is filled and the last selection and the "fix" flag are restored from settings.
''' Picking in the combo box copies the description into the text box. Confirming writes that text
''' to PDV's payment button and keeps it in settings.
''' </summary>
Public Class TabCriaFormas
    Private Sub TAB_FORMA_PAG_RECBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TAB_FORMA_PAG_RECBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TAB_FORMA_PAG_RECBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
    End Sub

    Private Sub TabCriaFormas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono: the bindings do what .NET's do (LigarNoMono).
        LigarNoMono(Me)
        Me.TAB_FORMA_PAG_RECTableAdapter.Fill(Me._OBSATODataSet.TAB_FORMA_PAG_REC)
        TextBox1.Text = My.Settings.PagamentoSelecionado
        CheckBox1.Checked = My.Settings.FixaFormaPag
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Validate and EndEdit come first so that pending edits reach the dataset before UpdateAll
        ' writes it.
        Me.Validate()
        Me.TAB_FORMA_PAG_RECBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
        ' Nothing here enables the button again after a save.
        Button1.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PDV.ButtonFromaPag.Text = TextBox1.Text
        ' When checked, the choice is written to disk. Otherwise it is only set in memory and not
        ' saved here.
        If CheckBox1.Checked = True Then
            My.Settings.PagamentoSelecionado = TextBox1.Text
            My.Settings.Save()
            My.Settings.Reload()
        Else
            My.Settings.PagamentoSelecionado = TextBox1.Text
        End If
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox1.Text = DescricaoFormaPagTextBox.Text
    End Sub

    Private Sub SAIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SAIRToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TabCriaFormas_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' This also fires when Load sets Checked to a different value, so it saves the flag again.
        My.Settings.FixaFormaPag = CheckBox1.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub
End Class
