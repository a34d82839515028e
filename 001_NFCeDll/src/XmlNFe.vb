Public Class XmlNFe

	Public Shared Function GerarNFe(IdeNFe As ide, nfRef As NFref, Emitente As emit, Destinatario As dest, ListItemNF As List(Of det), Totais As total, Transp As transp, listPag As List(Of pag), infoAdicinal As infAdic) As NFe

		Dim cUF As String = String.Empty
		Dim AAMM As String = String.Empty
		Dim CNPJ As String = String.Empty
		Dim Modelo As String = String.Empty
		Dim Serie As String = String.Empty
		Dim nNF As String = String.Empty
		Dim cNF As String = String.Empty
		Dim Chave As String = String.Empty
		Dim cDV As Integer = 0
		Dim NFe As New NFe()
		' Copied in early because the access key below reads the CNPJ from infNFe.emit before
		' Emitente replaces emit.
		NFe.infNFe.versao = "4.00"

		NFe.infNFe.emit.CNPJ = Emitente.CNPJ

		NFe.infNFe.ide = New ide
		NFe.infNFe.ide = IdeNFe

		' Pegando a UF
		cUF = NFe.infNFe.ide.cUF
		'----------------------

		' Gerando a AAMM (Ano e mês)
		AAMM = NFe.infNFe.ide.dhEmi.Substring(2, 2) + NFe.infNFe.ide.dhEmi.Substring(5, 2)
		'----------------------

		' Pegando o CNPJ do emitente
		CNPJ = NFe.infNFe.emit.CNPJ
		'----------------------

		' Pegando o modelo
		Modelo = NFe.infNFe.ide.mod
		'----------------------

		' Pegando a série
		Serie = String.Format("{0:000}", Integer.Parse(NFe.infNFe.ide.serie))
		'----------------------

		' Pegando o número da NF
		nNF = String.Format("{0:000000000}", Integer.Parse(NFe.infNFe.ide.nNF))
		'----------------------


		' Pegando o código da NF
		cNF = String.Format("{0:00000000}", Integer.Parse(NFe.infNFe.ide.cNF))
		'----------------------

		' Fazendo a chave.
		Chave = cUF + AAMM + CNPJ + Modelo + Serie + nNF + NFe.infNFe.ide.tpEmis + cNF
		' The key joins cUF, AAMM, CNPJ, model, series padded to 3, nNF padded to 9, tpEmis and
		' cNF padded to 8, so series "1" gives "001". Integer.Parse throws on an empty or
		' non-numeric series, number or code. AAMM comes from the emission date in ide.dhEmi.
		cDV = FuncoesNFe.Modulo11(Chave)
		' The same check digit goes into ide and onto the end of Id, so the two must stay equal.
		NFe.infNFe.ide.cDV = cDV.ToString()

		'Preechendo a tag do Chave
		NFe.infNFe.Id = "NFe" + Chave + cDV.ToString()

		'Trecho para geração de NFe referente a notas de devolução
		If nfRef IsNot Nothing Then

			' This passes only when finNFe is "2", "3" or "4"; any other purpose drops nfRef.
			If Not (IdeNFe.finNFe <> "2" AndAlso IdeNFe.finNFe <> "3") OrElse IdeNFe.finNFe = "4" Then
				NFe.infNFe.ide.NFref = New NFref
				NFe.infNFe.ide.NFref = nfRef
			End If

		End If

		'Preechendo a tag do Emitente
		NFe.infNFe.emit = New emit
		' Emitente replaces emit entirely, so the CNPJ set earlier only fed the key.
		NFe.infNFe.emit = Emitente

		'Preechendo a tag do Destinatario
		If Destinatario IsNot Nothing Then

			'preenchendo a tag ide da tag do destinatario
			Dim IEDestinatario As String = String.Empty
			If Not (Destinatario.IE <> "0" AndAlso Destinatario.IE <> String.Empty) OrElse Destinatario.IE = "ISENTO" Then
				IEDestinatario = Nothing
			Else
				IEDestinatario = Extension.ValuesNumeric(Destinatario.IE)
			End If
			Destinatario.IE = IEDestinatario

			If Destinatario.xNome = "" Then

			Else
				NFe.infNFe.dest = New dest
				NFe.infNFe.dest = Destinatario
			End If

		Else
			NFe.infNFe.dest = Nothing
		End If

		'Adicionando a lista de itens
		NFe.infNFe.det = New List(Of det)
		' The caller's list is used as is, and a Nothing list leaves det Nothing.
		NFe.infNFe.det = ListItemNF

		' Adicionando o total da nota
		NFe.infNFe.total = New total
		NFe.infNFe.total = Totais

		'preenchendo a tag do Transportadora
		NFe.infNFe.transp = New transp
		NFe.infNFe.transp = Transp

		NFe.infNFe.pag = listPag

		'preenchendo a tag do infoAdicinal
		NFe.infNFe.infAdic = New infAdic
		NFe.infNFe.infAdic = infoAdicinal

		Return NFe

	End Function

End Class
