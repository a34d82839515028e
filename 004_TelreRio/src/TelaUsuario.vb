''' <summary>
''' Shows users beside today's first cash-register row, lets one button mark the register open and
''' save it, and, once it is open, passes the chosen user to the PDV form, which saves.
''' </summary>
Public Class TelaUsuario
    Private Sub SalvarCaixa1()
        ' Validate and both EndEdit calls push pending control and row edits into the dataset, so
        ' UpdateAll also writes the current row's changes.
        Me.Validate()
        Me.TAB_USUARIOSBindingSource.EndEdit()
        Me.TAB_CAIXA1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
    End Sub


    Private Sub TelaUsuario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LigarNoMono(Me)
        ' Mono: a null photo (DBNull) throws and leaves the users' grid empty: an empty image stands for it.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then ImagemPictureBox.DataBindings("Image").NullValue = New Bitmap(1, 1)
        ' Today serves as both date arguments, together with this machine's name.
        Me.TAB_CAIXA1TableAdapter.FillDataComputador(Me._OBSATODataSet.TAB_CAIXA1, Date.Today, Date.Today, My.Computer.Name)
        Me.TAB_USUARIOSTableAdapter.Fill(Me._OBSATODataSet.TAB_USUARIOS)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If StatusCaixa1TextBox.Text = "ABERTO" Then
            My.Forms.PDV.OperadorAberCaixa1TextBox.Text = UsuarioComboBox.Text
            ' Saves through PDV's own method, not this form's SalvarCaixa1.
            My.Forms.PDV.SalvarCAixa1()

        Else
            MessageBox.Show("Caixa Fechado ou Usuário de abertura diferente")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub TelaUsuario_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Me.MouseDoubleClick
        ' Refills the same table for today's dates without the machine name.
        Me.TAB_CAIXA1TableAdapter.FillDATACAIXA(Me._OBSATODataSet.TAB_CAIXA1, Date.Today, Date.Today)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        StatusCaixa1TextBox.Text = "ABERTO"
        SalvarCaixa1()
    End Sub
End Class
