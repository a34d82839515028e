Partial Public Class TabProdutosTributacao
    Inherits System.Windows.Forms.Form

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
    Private Sub salvarestoque()
        ' Validate and EndEdit push the text box values into the current row first; otherwise
        ' UpdateAll would miss the pending edit.
        Me.Validate()
        Me.TAB_ESTOQUEBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
    End Sub

    Private Sub TabProdutosTributacao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Mono: the bindings do what .NET's do (LigarNoMono), and a null photo (DBNull) would stop the
        ' stock's grid and boxes: an empty image stands for it.
        LigarNoMono(Me)
        FotoProdutoEstoquePictureBox.DataBindings("Image").NullValue = New Bitmap(1, 1)
        Me.TAB_PRODUTOS_SUBSTTableAdapter.Fill(Me._OBSATODataSet.TAB_PRODUTOS_SUBST)


        Me.TAB_ESTOQUETableAdapter.Fill(Me._OBSATODataSet.TAB_ESTOQUE)

    End Sub

    Private Sub Atualiza()
        ' Refills the substitution table by the current product; a non-empty description is taken
        ' as a match, and only then is the item changed.
        Me.TAB_PRODUTOS_SUBSTTableAdapter.FillLikeProd(Me._OBSATODataSet.TAB_PRODUTOS_SUBST, Me.ProdutoEstoqueTextBox.Text)
        ' Mono: a box bound to a list left empty keeps the last text (.NET empties it).
        If Me.TAB_PRODUTOS_SUBSTBindingSource.Count = 0 Then DescricaoPSTextBox.Text = ""
        If DescricaoPSTextBox.Text <> "" Then
            SituacaoTrbEstoqueTextBox.Text = "500"
            CFOPSaidaPdEstoqueTextBox.Text = "5405"
            Me.LabelInfo.Text = "Produtos foram corrigidos " & ProdutoEstoqueTextBox.Text
            salvarestoque()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The grid needs focus because each tick sends its keystroke to the focused control.
        Me.Timer1.Enabled = True
        Me.TAB_ESTOQUEDataGridView.Focus()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The Enter key goes to the focused grid and moves it to the next row, so each tick works
        ' on the following stock item.
        SendKeys.Send("{ENTER}")
        Atualiza()
        If Me.TAB_ESTOQUEBindingSource.Position >= Me.TAB_ESTOQUEBindingSource.Count - 1 Then
            Me.Timer1.Enabled = False
        End If
        ' Mono: SendKeys goes to the window a window manager made active; with none it reaches no
        ' window, and the grid moves to the next row here.
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso ActiveForm Is Nothing Then TAB_ESTOQUEBindingSource.MoveNext()
    End Sub
End Class
