' Closes the cash register for this computer and user. Load fills the user, today's register row
' and the payment forms, then totals them. Button1_Click reloads payments for the picker date
' range and this computer's name, checks the access level, asks for confirmation, and calls
' FechaCaixa. It then marks and saves every payment row as FECHADO, prints, saves the register row
' as FECHADO, and returns to login. The falhaFechamento flag, set by AplicaFechamento, decides
' whether Button1_Click goes on after that save.
Imports System.Drawing.Printing
Partial Public Class InformaValorFechamento
    Inherits System.Windows.Forms.Form

    Public Sub SalvarPagamento()
        Validate()
        ' EndEdit moves any pending grid edit into the DataTable, so Update also sends the row
        ' still being edited.
        Me.TAB_VENDA_PAGAMENTOSBindingSource.EndEdit()
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.Update(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS)
    End Sub

    Private falhaFechamento As Boolean

    ''' <summary>
    ''' Errors are only shown in a message box and not rethrown; Button1_Click checks
    ''' falhaFechamento and stops before printing and closing if this save failed.
    ''' </summary>
    Public Sub AplicaFechamento()
        ' Reset on each call so an earlier failure does not block a later close.
        falhaFechamento = False
        Try
            For Each l As DataGridViewRow In TAB_VENDA_PAGAMENTOSDataGridView.Rows
                ' Only grid rows are marked, so the rows saved are the ones the last fill loaded.
                l.Cells(12).Value = "FECHADO"
            Next

            SalvarPagamento()
        Catch ex As Exception
            falhaFechamento = True
            MessageBox.Show(ex.Message, "Aplica Fechamento")
        End Try
    End Sub
    Public Sub AplicaAbertura()
        Try
            For Each B As DataGridViewRow In TAB_VENDA_PAGAMENTOSDataGridView.Rows
                B.Cells(12).Value = "ABERTO"
            Next
            ' Unlike AplicaFechamento, a failure here sets no flag, so callers cannot detect it.
            SalvarPagamento()
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Aplica ABERTURA")
        End Try
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' This fill runs before the permission check and decides which payment rows
        ' AplicaFechamento later marks.
        Me.TAB_VENDA_PAGAMENTOSTableAdapter.FillComputadorData(Me._OBSATODataSet.TAB_VENDA_PAGAMENTOS, DateTimePicker1.Text, DateTimePicker2.Text, My.Computer.Name)


        ' The text is converted to a number for this comparison, and levels below 1 are refused.
        If PDV.NivelTextBox.Text < 1 Then
            MessageBox.Show("Nível de acesso sem permissão!")
            Exit Sub
        End If

        Dim msg As DialogResult

        msg = MessageBox.Show("Confirma o fechamento do caixa?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If msg = DialogResult.Yes Then


            Dim Sql As New SqlServer2014

            Sql.FechaCaixa()

            AplicaFechamento()
            If falhaFechamento Then
                ' Nothing has been printed or set to FECHADO on the register row at this point.
                Exit Sub
            End If

            Try
                ' StandardPrintController prints without showing the progress dialog.
                PrintDocument1.PrintController = New StandardPrintController
                PrintDocument1.Print()


            Catch ex As Exception
                ' A print error is only shown, and the close still continues.
                MessageBox.Show(ex.Message)
            End Try
            StatusCaixa1TextBox.Text = "FECHADO"


            ' This uses the same Validate, EndEdit and Update order as SalvarPagamento, here
            ' saving the TAB_CAIXA1 row that was filled at load.
            Validate()
            TAB_CAIXA1BindingSource.EndEdit()
            TAB_CAIXA1TableAdapter.Update(Me._OBSATODataSet.TAB_CAIXA1)

            Me.Close()
            PDV.Close()

            Login.Show()
            VoltarAoLoginNoMono(Me, False)
        End If
    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
    Private Sub Panel1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Panel1.KeyUp

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub SALVARfORMA()
        Validate()
        Me.TAB_FORMA_PAG_RECBindingSource.EndEdit()

        ' UpdateAll saves every table in the dataset that has pending changes, not just the
        ' payment forms.
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)
    End Sub
    Private Sub InformaValorFechamento_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        LigarNoMono(Me)
        LabelStatuscaixa.Text = My.Settings.StatusCaixa

        If (My.Settings.StatusCaixa = "ABERTO") And (My.Settings.habilitaTrocaTurno = True) Then
            ' With shift change on and the register open, the start date is yesterday. The later
            ' fill then also picks up payments from before midnight.
            DateTimePicker1.Text = DateTime.Now.AddDays(-1)
        End If


        TAB_USUARIOSTableAdapter.FillUsuario(Me._OBSATODataSet.TAB_USUARIOS, PDV.UsuarioVendaTextBox.Text)
        ComboBox2.Text = My.Computer.Name
        ' Start and end are both today's date, so only today's register row for this user is
        ' loaded.
        TAB_CAIXA1TableAdapter.FillDataCaixaMaisUsuario(Me._OBSATODataSet.TAB_CAIXA1, Date.Today, Date.Today, PDV.UsuarioVendaTextBox.Text)
        Me.TAB_FORMA_PAG_RECTableAdapter.Fill(Me._OBSATODataSet.TAB_FORMA_PAG_REC)
        TAB_FORMA_PAG_RECDataGridView.Columns(1).DefaultCellStyle.Format = "N2"
        CalculaFormas()

        SomarPagamentos()
        CheckBox1.Checked = My.Settings.SomarCaixaTodasFormas
        CheckBox2.Checked = My.Settings.CalculardiferencaDinheiro
        CheckBoxSomarDaTabelaPag.Checked = My.Settings.SomarDaTabelaPag
        CheckBox3.Checked = My.Settings.habilitaTrocaTurno
        Try
            ' FormatNumber throws if the label text is not numeric, so the label falls back to 0
            ' formatted.
            Label9.Text = FormatNumber(Label9.Text)
        Catch ex As Exception
            Label9.Text = FormatNumber(0)
        End Try
        Try
            Label10.Text = FormatNumber(Label10.Text)
        Catch ex As Exception
            Label10.Text = FormatNumber(0)
        End Try

    End Sub


    Private Sub InformaValorFechamento_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
