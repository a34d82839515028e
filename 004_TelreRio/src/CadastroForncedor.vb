''' <summary>
''' Fills the TAB_FORNECEDOR table when the form loads; the save button writes edits back through
''' TableAdapterManager.
''' </summary>
Public Class CadastroForncedor
    Private Sub TAB_FORNECEDORBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TAB_FORNECEDORBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Commits the row being edited into the dataset; without this, UpdateAll would skip the
        ' current change.
        Me.TAB_FORNECEDORBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)

    End Sub

    Private Sub CadastroForncedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TAB_FORNECEDORTableAdapter.Fill(Me._OBSATODataSet.TAB_FORNECEDOR)

    End Sub

End Class
