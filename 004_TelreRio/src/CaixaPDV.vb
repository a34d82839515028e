' Totals the rows of a payment grid into summary labels and saves grid edits back to the database
' through a table adapter manager. Each summing method walks every grid row, picks rows by cell
' text (column 12 for the sale or receipt type, column 2 for opening descriptions) and adds column
' 3, or column 4 for outflows, into a Decimal. SomarCaixa subtracts the figure already shown in
' LabelSaida, so SomarCaixasaida must run first for the cash total to match the current outflows.
Imports System.Data.SqlClient

Partial Public Class CaixaPDV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters: Validate commits the focused control's edit and EndEdit pushes the grid's
    ''' pending row into _OBSATODataSet; without either, that change is left out of what UpdateAll
    ''' writes.
    ''' </summary>
    Private Sub TAB_VENDA_PAGAMENTOSBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TAB_VENDA_PAGAMENTOSBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._OBSATODataSet)

    End Sub

    Sub SomarVendas()
        Try
            ' An unassigned Decimal starts at zero.
            Dim TotalVendas As Decimal
            ' The labels start at zero; after an error they show the partial sum reached.
            Me.LabelVendas.Text = FormatNumber(TotalVendas)
            Me.LabelVenda2.Text = FormatNumber(TotalVendas)
            For Each row As DataGridViewRow In Me.TAB_VENDA_PAGAMENTOSDataGridView.Rows
                ' Only rows whose column 12 text equals "VENDA" add their column 3 amount.
                If row.Cells(12).Value = "VENDA" Then
                    TotalVendas += row.Cells(3).Value
                    Me.LabelVendas.Text = FormatNumber(TotalVendas)
                    Me.LabelVenda2.Text = FormatNumber(TotalVendas)

                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Vendas")
        End Try
    End Sub

    Sub SomarRec()
        Try
            Dim TotalRec As Decimal
            Me.LabelRec.Text = FormatNumber(TotalRec)
            For Each row As DataGridViewRow In Me.TAB_VENDA_PAGAMENTOSDataGridView.Rows
                ' Same pattern as SomarVendas, keyed on "RECEBIMENTO" in column 12.
                If row.Cells(12).Value = "RECEBIMENTO" Then
                    TotalRec += row.Cells(3).Value
                    Me.LabelRec.Text = FormatNumber(TotalRec)

                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Recebimento")
        End Try
    End Sub

    ''' <summary>
    ''' Sums column 4 of every row, whatever its type; any error stops the sum with no message.
    ''' </summary>
    Sub SomarCaixasaida()
        Try
            Dim Totalsai As Decimal
            Me.LabelSaida.Text = FormatNumber(Totalsai)
            For Each row As DataGridViewRow In Me.TAB_VENDA_PAGAMENTOSDataGridView.Rows
                ' A cell with no value or a null database value adds nothing and the loop goes on.
                If row.Cells(4).Value Is Nothing OrElse IsDBNull(row.Cells(4).Value) Then Continue For
                ' A value equal to zero is written back as a numeric 0, and EndEdit pushes that
                ' change into the bound data.
                If row.Cells(4).Value.ToString = 0 Then
                    row.Cells(4).Value = 0
                    Me.TAB_VENDA_PAGAMENTOSBindingSource.EndEdit()
                End If
                Totalsai += row.Cells(4).Value
                Me.LabelSaida.Text = FormatNumber(Totalsai)
            Next

        Catch ex As Exception

        End Try
    End Sub


    Sub SomarCaixa()
        Try
            Dim TotalCaixa As Decimal
            Me.LabelVCaixa.Text = FormatNumber(TotalCaixa)
            For Each row As DataGridViewRow In Me.TAB_VENDA_PAGAMENTOSDataGridView.Rows
                ' Every row counts here, with no type filter.
                TotalCaixa += row.Cells(3).Value
                ' Takes off the outflow total as shown in LabelSaida. For example, column 3 values
                ' 100 and 50 with LabelSaida showing 30 leave 120.
                Me.LabelVCaixa.Text = FormatNumber(TotalCaixa) - Me.LabelSaida.Text
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Recebimento")
        End Try
    End Sub

    Sub SomarCaixaAbertura()
        Try
            Dim TotalAbert As Decimal
            Me.LabelAbert.Text = FormatNumber(TotalAbert)
            For Each row As DataGridViewRow In Me.TAB_VENDA_PAGAMENTOSDataGridView.Rows
                ' Only these twelve exact spellings count as an opening entry, so any other
                ' wording is left out of the total.
                If (row.Cells(2).Value = "ABERTURA DE CX") Or (row.Cells(2).Value = "abertura de cx") Or (row.Cells(2).Value = "ABERTURA CX") Or (row.Cells(2).Value = "ABERTURA") Or (row.Cells(2).Value = "abertura") Or (row.Cells(2).Value = "ABERTURA DO CX") Or (row.Cells(2).Value = "ABERTURA DO CX 01") Or (row.Cells(2).Value = "ABERTURA DO CX 02") Or (row.Cells(2).Value = "abertura do cx 01") Or (row.Cells(2).Value = "abertura do cx 02") Or (row.Cells(2).Value = "abertura do caixa 01") Or (row.Cells(2).Value = "abertura do caixa 02") Then
                    TotalAbert += row.Cells(3).Value
                    Me.LabelAbert.Text = FormatNumber(TotalAbert)

                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Somar Recebimento")
        End Try
    End Sub

End Class
