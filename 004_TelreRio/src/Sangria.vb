Imports System.Data.SqlClient
Imports System.Data.OleDb
''' <summary>
''' Withdrawal screen: prints a receipt, then adds the typed amount to today's SangriaCaixa1 for
''' this computer and saves.
''' </summary>
Public Class Sangria
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The match is exact, so an empty status from a missing row also blocks the entry.
        If StatusCaixa1TextBox.Text <> "ABERTO" Then
            MessageBox.Show("Caixa Fechado entre no Sistema RM e abra o Caixa!")
            Exit Sub
        End If
        If PDV.UsuarioVendaTextBox.Text <> OperadorAberCaixa1TextBox.Text Then
            MessageBox.Show("Operador de abertura não é o mesmo de lançamento!")
            Exit Sub
        End If
        ' StandardPrintController prints without showing the progress dialog.
        PrintDocument1.PrintController = New Printing.StandardPrintController()
        PrintDocument1.Print()
        ' Adding comes after printing, so an exception while printing leaves the total as it was
        ' and Ok again adds the amount once.
        lancarsangria()
        SALVATAB_CAIXA1()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button1.PerformClick()
        End If
    End Sub
    Private Sub SALVATAB_CAIXA1()
        Me.Validate()
        ' EndEdit commits the bound text boxes into the row. Without it UpdateAll would miss the
        ' pending edit.
        Me.TAB_CAIXA1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)

    End Sub
    Public Sub lancarsangria()
        If SangriaCaixa1TextBox.Text = "" Then
            ' An empty box here means the stored column is null. It starts from 0 so the sum below
            ' works.
            SangriaCaixa1TextBox.Text = 0
        End If
        ' CDbl reads the amount in the current culture, so "12,50" adds 12.5. The string plus Double
        ' gives a numeric sum.
        SangriaCaixa1TextBox.Text = SangriaCaixa1TextBox.Text + CDbl(TextBox1.Text)

    End Sub

    Private Sub Sangria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LigarNoMono(Me)
        ' Loads only the row for today's date and this machine's name. Both date bounds are
        ' today's date.
        TAB_CAIXA1TableAdapter.FillDataComputador(Me._OBSATODataSet.TAB_CAIXA1, Date.Today, Date.Today, My.Computer.Name)

        Label2.Text = StatusCaixa1TextBox.Text
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Levels below 3 cannot reset.
        If PDV.NivelTextBox.Text < 3 Then
            MessageBox.Show("Sem permissão")
            Exit Sub

        End If
        Dim resposta As Integer
        resposta = MessageBox.Show("Clicando aqui vc irá zerar toda sangria lançada confirma?", "Mensagem!", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        If resposta = vbOK Then
            SangriaCaixa1TextBox.Text = "0"
            SALVATAB_CAIXA1()
            MessageBox.Show("Sangrias zeradas com sucesso!")


        End If

    End Sub
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim c1 As New Font("Arial", 4, FontStyle.Bold)
        Dim Fonte7N As New Font("Arial", 7, FontStyle.Bold)
        Dim Fonte10N As New Font("Arial", 10, FontStyle.Bold)
        ' The body starts from its own fixed position at 190 and is not shifted by the settings
        ' offsets.
        Dim l As Integer = 190
        Dim dloc As Integer = My.Settings.DistanciaTextoY
        Dim local As Integer = My.Settings.LocalTextoCabecalho
        e.Graphics.DrawString(PDV.NomeEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, local) ' normal j! ao mudar tamanho refaca local ...
        e.Graphics.DrawString(PDV.LogradouroEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, local + 10)
        e.Graphics.DrawString("BAIRRO: " & PDV.BairroEmitenteTextBox.Text & "Nº.: " & PDV.NumeroEmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, local + 20)
        e.Graphics.DrawString(PDV.MunicipioEmitenteTextBox.Text & " FONE: " & PDV.Fone1EmitenteTextBox.Text, Fonte7N, Brushes.Black, 5, local + 30)
        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, 5, local + 35)

        e.Graphics.DrawString("Operador: " & PDV.UsuarioVendaTextBox.Text, Fonte10N, Brushes.Black, 5, local + 45) ' normal j! ao mudar tamanho refaca local ...
        e.Graphics.DrawString("COMPUTADOR: " & My.Computer.Name, Fonte10N, Brushes.Black, 5, local + 75) ' normal j! ao mudar tamanho refaca local ...


        l = l + 10
        e.Graphics.DrawString("------------------------------", Fonte7N, Brushes.Black, 5, l)

        l += 10
        e.Graphics.DrawString(" Comprovante " & Date.Now.ToString("dd/MM/yyyy"), Fonte10N, Brushes.Black, 5, l) ' normal j! ao mudar tamanho refaca local ...



        l += 15
        e.Graphics.DrawString("SANGRIA:  " & FormatNumber(TextBox1.Text), Fonte10N, Brushes.Black, 5, l) ' normal j! ao mudar tamanho refaca local ...

        l += 15



        c1.Dispose()
        Fonte7N.Dispose()
        Fonte10N.Dispose()
    End Sub
End Class
