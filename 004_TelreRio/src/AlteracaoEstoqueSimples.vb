''' <summary>
''' Lets a user search stock rows into a grid, edit them and write the changes back to the database.
''' Searching runs through Button1, which Enter in the search box also triggers, and clearing the
''' box reloads every row. Saving goes through salvar, either after a Yes on Button2's prompt or,
''' when CheckBox1 is ticked, on every grid selection change.
''' </summary>
Public Class AlteracaoEstoqueSimples
    Private Sub salvar()
        Me.Validate()
        ' Commits the grid's pending edit into the DataTable first, otherwise the row being edited
        ' would be left out of UpdateAll.
        Me.TAB_ESTOQUEBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim opt As Integer = MessageBox.Show("Fazer alterações no estoque?", "Mensagem!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Answering No keeps the form open and saves nothing.
        If opt = DialogResult.Yes Then
            salvar()
            Me.Close()
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' An empty box loads the whole table, and any other text becomes the filtered query's
            ' parameter.
            If TextBox1.Text = "" Then
                Me.TAB_ESTOQUETableAdapter.Fill(Me._OBSATODataSet.TAB_ESTOQUE)
            Else
                Me.TAB_ESTOQUETableAdapter.FillNomeLikeCodBarras(Me._OBSATODataSet.TAB_ESTOQUE, TextBox1.Text)
            End If
        Catch ex As Exception
            ' Query failures are shown in the label rather than raised.
            LabelErro.Text = ex.Message
        End Try
    End Sub
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Return Then
            Button1.PerformClick()
        End If
    End Sub
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text = "" Then
            Me.TAB_ESTOQUETableAdapter.Fill(Me._OBSATODataSet.TAB_ESTOQUE) 'agiliza a digitação do gerente.
        End If
    End Sub
    Private Sub AlteracaoEstoqueSimples_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Focus()
    End Sub
    Private Sub TAB_ESTOQUEDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles TAB_ESTOQUEDataGridView.CellContentClick
    End Sub
    Private Sub TAB_ESTOQUEDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles TAB_ESTOQUEDataGridView.SelectionChanged
        If CheckBox1.Checked = True Then
            ' This save runs without the confirmation prompt.
            salvar()
        End If
    End Sub
End Class
