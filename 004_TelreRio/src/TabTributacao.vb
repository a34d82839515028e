Public Class TabTributacao
    Private Sub TabTributacao_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Validate pushes the focused box's text into the row before EndEdit commits it.
        Me.Validate()
        Me.TAB_ESTOQUEBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
    End Sub

    Private Sub TabTributacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono: the bindings do what .NET's do (LigarNoMono); else an empty Origem, CFOP or CST box
        ' (Integer columns) fails validation, which holds the focus (Ok is not clicked) and cancels the close.
        LigarNoMono(Me)
        Try

            Me.TAB_ESTOQUETableAdapter.FillCodigo(Me._OBSATODataSet.TAB_ESTOQUE,
                                                      PDV.CodigoBarrasProdTextBox.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try


    End Sub
    Private Sub SalvarEstoque()
        Me.Validate()
        Me.TAB_ESTOQUEBindingSource.EndEdit()
        Me.TAB_ESTOQUETableAdapter.Update(Me._OBSATODataSet.TAB_ESTOQUE)

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SalvarEstoque()
        ' Close also runs FormClosing, which saves again; Update already accepted the rows, so
        ' nothing repeats.
        Me.Close()

    End Sub
End Class
