' Shows a report of the current sale in print layout, filling company, sale and sale-item tables
' from the order number on the PDV form. The buttons either hand off to FrmNotaFiscal or render
' the report to a PDF named by the NFe key, in a per-CNPJ, per-month folder, then open it.
Imports System.IO

Public Class TabDanfeNFe

	Private Sub TabDanfeNFe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)

		ReportViewer1.ZoomPercent = 100

		' All three fills must finish before RefreshReport so the report binds to loaded data;
		' both sale fills use the same order number.
		Me.TAB_EMPRESATableAdapter.Fill(Me._OBSATODataSet.TAB_EMPRESA)
		Me.TAB_VENDATableAdapter.FillPedido(Me._OBSATODataSet.TAB_VENDA, PDV.PedidoVendaTextBox.Text)
        Me.TAB_VENDA_PRODUTOSTableAdapter.FillPedidoVenda(Me._OBSATODataSet.TAB_VENDA_PRODUTOS, PDV.PedidoVendaTextBox.Text)

        ReportViewer1.RefreshReport()


	End Sub

	Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

		FrmNotaFiscal.TransformaXmlToPdfNaWebDanfe()

	End Sub

	Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

		Dim resposta = MessageBox.Show("Salvar PDF na Pasta?", "Mensagem!",
		MessageBoxButtons.YesNo, MessageBoxIcon.Question)

		If resposta = DialogResult.Yes Then
			ExportarPDF_FenvoNia()
		End If

		' The form closes whether or not the user chose to save.
		Me.Close()

	End Sub

	Private Sub ExportarPDF_FenvoNia()

		Dim MES As String = DateTime.Now.ToString("MM")
		Dim ano As String = DateTime.Now.ToString("yyyy")
		' For March, MesAno becomes "03-" plus the four-digit year, giving one folder per month.
		Dim MesAno As String = MES & "-" & ano

		Dim Cnpj As String = PDV.CnpjEmitenteTextBox.Text
		Dim Diretório As String = Directory.GetCurrentDirectory() & "\" & Cnpj & "\"
		Dim Pasta As String = Diretório & "PDF\NFe\Mês " & MesAno

		Try
			' The whole PDF is returned as one in-memory byte array.
			Dim Bytes As Byte() = ReportViewer1.LocalReport.Render(
				"PDF", "", Nothing, Nothing, Nothing, Nothing, Nothing)

			' FileMode.Create overwrites a PDF with the same key. The month folder is created when
			' missing.
			Directory.CreateDirectory(Pasta)
			Using Stream As FileStream = New FileStream(
			Pasta &
			"\" &
			PDV.ID_ChaveNFeVendaTextBox.Text &
			".Pdf", FileMode.Create)

				Stream.Write(Bytes, 0, Bytes.Length)

				Dim Arq As String = Pasta & "\" & PDV.ID_ChaveNFeVendaTextBox.Text & ".Pdf"

				Process.Start(Arq)

				Me.Close()

			End Using
		Catch ex As Exception
			' Any failure in rendering, folder creation, writing or opening only shows its
			' message, so Button3 leaves the form open.
			MessageBox.Show(ex.Message)
		End Try

	End Sub

	Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

		ExportarPDF_FenvoNia()

	End Sub

End Class
