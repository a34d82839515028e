' Builds the set of tax-authority web service endpoints that the rest of the library calls,
' returned as an NFeLib.WebService.ListaUrl, for a given state abbreviation, environment and
' emission mode. InicializaURL is the entry point: in normal mode it switches on the state and
' either fills the endpoints inline or delegates to UrlsSefazVirtualRs or
' UrlsSefazVirtualNacional, which share state endpoints among several states; in mode "3" it fills
' one fixed national set. Each call builds a fresh ListaUrl, so no state is shared between calls.
' The helpers never set CodigoUF, so InicializaURL must set it after they return.
Imports System.Web.Services

Public Class WsAmbientesSefaz

	''' <summary>
	''' The constructor is private and every member is Shared, so the class cannot be instantiated
	''' and is only used through calls such as WsAmbientesSefaz.InicializaURL(...).
	''' </summary>
	Private Sub New()
	End Sub

	''' <summary>
	''' Para inicializar as URLs de cada estado conforme o ambiente de trabalho [PRODUCAO, HOMOLOGACAO]
	''' </summary>
	Public Shared Function InicializaURL(sigla As String, ambienteNFe As String, AutorizacaoNFe As String, RetAutorizacaoNFe As String, Optional tipoImpressao As String = "1", Optional codigoUF As String = "15") As NFeLib.WebService.ListaUrl
		' Starts as an empty ListaUrl. If tipoImpressao is neither "1" nor "3", or sigla matches
		' no Case below, this object is returned with no field set here, so callers get whatever
		' defaults ListaUrl gives its properties.
		Dim _listaUrl As New NFeLib.WebService.ListaUrl

		' Only the exact strings "1" and "3" are handled. The branch is chosen before the state,
		' so with "3" the sigla argument is ignored entirely and codigoUF decides the returned
		' state code instead.
		If tipoImpressao = "1" Then
			'Urls Oficiais dos Estados ou Sefaz Virtuais: AN, RS
			Select Case sigla
				' Select Case on a String is an exact, case-sensitive match, so sigla must be the
				' upper-case two-letter abbreviation: "am" matches nothing and yields an empty
				' list. States with their own servers are filled inline; the others are delegated
				' to a shared helper.
				Case "AM"
					' Any value whose upper-case form is not "PRODUCAO" falls to the Else branch,
					' so "HOMOLOGACAO", an empty string or a misspelling all select homologation
					' URLs. Calling ToUpper on a Nothing ambienteNFe throws
					' NullReferenceException, and every Case reaches such a call either here or
					' inside a helper.
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcaoEvento = "https://nfe.sefaz.am.gov.br/services2/services/RecepcaoEvento"
						_listaUrl.UrlNfeRecepcao = "https://nfe.sefaz.am.gov.br/services2/services/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://nfe.sefaz.am.gov.br/services2/services/NfeRetRecepcao2"
						' The cancellation endpoint is set to an empty string in both AM branches,
						' while the event endpoint on the line above is filled.
						_listaUrl.UrlNfeCancelamento = ""
						_listaUrl.UrlNfeInutilizacao = "https://nfe.sefaz.am.gov.br/services2/services/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfe.sefaz.am.gov.br/services2/services/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://nfe.sefaz.am.gov.br/services2/services/NfeStatusServico2"
						_listaUrl.UrlNfeAutorizacao = "https://nfe.sefaz.am.gov.br/services2/services/NfeAutorizacao"
						_listaUrl.UrlNfeRetAutorizacao = "https://nfe.sefaz.am.gov.br/services2/services/NfeRetAutorizacao"
					Else
						_listaUrl.UrlNfeRecepcaoEvento = "https://homnfe.sefaz.am.gov.br/services2/services/RecepcaoEvento"
						_listaUrl.UrlNfeRecepcao = "https://homnfe.sefaz.am.gov.br/services2/services/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://homnfe.sefaz.am.gov.br/services2/services/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = ""
						_listaUrl.UrlNfeInutilizacao = "https://homnfe.sefaz.am.gov.br/services2/services/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://homnfe.sefaz.am.gov.br/services2/services/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://homnfe.sefaz.am.gov.br/services2/services/NfeStatusServico2"
						_listaUrl.UrlNfeAutorizacao = "https://homnfe.sefaz.am.gov.br/services2/services/NfeAutorizacao"
						_listaUrl.UrlNfeRetAutorizacao = "https://homnfe.sefaz.am.gov.br/services2/services/NfeRetAutorizacao"
					End If
					' Setting CodigoUF after the If keeps it the same for both environments.
					' Inline states never use the AutorizacaoNFe and RetAutorizacaoNFe arguments;
					' only delegated states take those two URLs from the caller.
					_listaUrl.CodigoUF = "13"
				Case "AC"
					' The helper returns a new ListaUrl that replaces the one built above.
					' CodigoUF must be assigned after this line, because a value set before the
					' call would be lost with the discarded object.
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "12"
				Case "AL"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "27"
				Case "AP"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "16"
				' BA never assigns UrlNfeRecepcaoEvento in either branch, so that property keeps
				' its ListaUrl default. Its authorization services use a different path prefix
				' from the older nfenw services.
				Case "BA"
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcao = "https://nfe.sefaz.ba.gov.br/webservices/nfenw/NfeRecepcao2.asmx"
						_listaUrl.UrlNfeRetRecepcao = "https://nfe.sefaz.ba.gov.br/webservices/nfenw/NfeRetRecepcao2.asmx"
						_listaUrl.UrlNfeCancelamento = "https://nfe.sefaz.ba.gov.br/webservices/nfenw/NfeCancelamento2.asmx"
						_listaUrl.UrlNfeInutilizacao = "https://nfe.sefaz.ba.gov.br/webservices/nfenw/NfeInutilizacao2.asmx"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfe.sefaz.ba.gov.br/webservices/nfenw/NfeConsulta2.asmx"
						_listaUrl.UrlNfeStatusServico = "https://nfe.sefaz.ba.gov.br/webservices/nfenw/NfeStatusServico2.asmx"
						_listaUrl.UrlNfeAutorizacao = "https://nfe.sefaz.ba.gov.br/webservices/NfeAutorizacao/NfeAutorizacao.asmx"
						_listaUrl.UrlNfeRetAutorizacao = "https://nfe.sefaz.ba.gov.br/webservices/NfeRetAutorizacao/NfeRetAutorizacao.asmx"
					Else
						_listaUrl.UrlNfeRecepcao = "https://hnfe.sefaz.ba.gov.br/webservices/nfenw/NfeRecepcao2.asmx"
						_listaUrl.UrlNfeRetRecepcao = "https://hnfe.sefaz.ba.gov.br/webservices/nfenw/NfeRetRecepcao2.asmx"
						_listaUrl.UrlNfeCancelamento = "https://hnfe.sefaz.ba.gov.br/webservices/nfenw/NfeCancelamento2.asmx"
						_listaUrl.UrlNfeInutilizacao = "https://hnfe.sefaz.ba.gov.br/webservices/nfenw/NfeInutilizacao2.asmx"
						_listaUrl.UrlNfeConsultaProtocolo = "https://hnfe.sefaz.ba.gov.br/webservices/nfenw/NfeConsulta2.asmx"
						_listaUrl.UrlNfeStatusServico = "https://hnfe.sefaz.ba.gov.br/webservices/nfenw/NfeStatusServico2.asmx"
						_listaUrl.UrlNfeAutorizacao = "https://hnfe.sefaz.ba.gov.br/webservices/NfeAutorizacao/NfeAutorizacao.asmx"
						_listaUrl.UrlNfeRetAutorizacao = "https://hnfe.sefaz.ba.gov.br/webservices/NfeRetAutorizacao/NfeRetAutorizacao.asmx"
					End If
					_listaUrl.CodigoUF = "29"
				Case "CE"
					' In production every CE endpoint is set to an empty string. In homologation
					' only the authorization pair is blank, and UrlNfeRecepcaoEvento is never
					' assigned in either branch.
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcao = ""
						_listaUrl.UrlNfeRetRecepcao = ""
						_listaUrl.UrlNfeCancelamento = ""
						_listaUrl.UrlNfeInutilizacao = ""
						_listaUrl.UrlNfeConsultaProtocolo = ""
						_listaUrl.UrlNfeStatusServico = ""
						_listaUrl.UrlNfeAutorizacao = ""
						_listaUrl.UrlNfeRetAutorizacao = ""
					Else
						_listaUrl.UrlNfeRecepcao = "https://nfeh.sefaz.ce.gov.br/nfe2/services/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://nfeh.sefaz.ce.gov.br/nfe2/services/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = "https://nfeh.sefaz.ce.gov.br/nfe2/services/NfeCancelamento2"
						_listaUrl.UrlNfeInutilizacao = "https://nfeh.sefaz.ce.gov.br/nfe2/services/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfeh.sefaz.ce.gov.br/nfe2/services/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://nfeh.sefaz.ce.gov.br/nfe2/services/NfeStatusServico2"
						_listaUrl.UrlNfeAutorizacao = ""
						_listaUrl.UrlNfeRetAutorizacao = ""
					End If
					_listaUrl.CodigoUF = "23"
				' DF follows the same pattern as AC: shared RS helper, then its own code "53".
				Case "DF"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "53"
				' ES, MA, PI and RN use the national helper instead of the RS one. Both helpers
				' take the same arguments, but they return different hosts.
				Case "ES"
					_listaUrl = UrlsSefazVirtualNacional(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "32"
				Case "GO"
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcaoEvento = "https://nfe.sefaz.go.gov.br/nfe/services/v2/RecepcaoEvento"
						_listaUrl.UrlNfeRecepcao = "https://nfe.sefaz.go.gov.br/nfe/services/v2/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://nfe.sefaz.go.gov.br/nfe/services/v2/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = "https://nfe.sefaz.go.gov.br/nfe/services/v2/NfeCancelamento2"
						_listaUrl.UrlNfeInutilizacao = "https://nfe.sefaz.go.gov.br/nfe/services/v2/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfe.sefaz.go.gov.br/nfe/services/v2/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://nfe.sefaz.go.gov.br/nfe/services/v2/NfeStatusServico2"
						_listaUrl.UrlNfeAutorizacao = "https://nfe.sefaz.go.gov.br/nfe/services/v2/NfeAutorizacao"
						_listaUrl.UrlNfeRetAutorizacao = "https://nfe.sefaz.go.gov.br/nfe/services/v2/NfeRetAutorizacao"
					Else
						' Unlike the GO production event URL, the homologation one ends in
						' "?wsdl". The string is stored as written and passed on with its query
						' part.
						_listaUrl.UrlNfeRecepcaoEvento = "https://homolog.sefaz.go.gov.br/nfe/services/v2/RecepcaoEvento?wsdl"
						_listaUrl.UrlNfeRecepcao = "https://homolog.sefaz.go.gov.br/nfe/services/v2/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://homolog.sefaz.go.gov.br/nfe/services/v2/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = "https://homolog.sefaz.go.gov.br/nfe/services/v2/NfeCancelamento2"
						_listaUrl.UrlNfeInutilizacao = "https://homolog.sefaz.go.gov.br/nfe/services/v2/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://homolog.sefaz.go.gov.br/nfe/services/v2/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://homolog.sefaz.go.gov.br/nfe/services/v2/NfeStatusServico2"
						_listaUrl.UrlNfeAutorizacao = "https://homolog.sefaz.go.gov.br/nfe/services/v2/NfeAutorizacao"
						_listaUrl.UrlNfeRetAutorizacao = "https://homolog.sefaz.go.gov.br/nfe/services/v2/NfeRetAutorizacao"
					End If
					_listaUrl.CodigoUF = "52"
				Case "MA"
					_listaUrl = UrlsSefazVirtualNacional(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "21"
				' MG also leaves UrlNfeRecepcaoEvento unassigned. Its status service path ends in
				' NfeStatus2 rather than NfeStatusServico2 like most other states.
				Case "MG"
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcao = "https://nfe.fazenda.mg.gov.br/nfe2/services/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://nfe.fazenda.mg.gov.br/nfe2/services/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = "https://nfe.fazenda.mg.gov.br/nfe2/services/NfeCancelamento2"
						_listaUrl.UrlNfeInutilizacao = "https://nfe.fazenda.mg.gov.br/nfe2/services/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfe.fazenda.mg.gov.br/nfe2/services/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://nfe.fazenda.mg.gov.br/nfe2/services/NfeStatus2"
						_listaUrl.UrlNfeAutorizacao = "https://nfe.fazenda.mg.gov.br/nfe2/services/NfeAutorizacao"
						_listaUrl.UrlNfeRetAutorizacao = "https://nfe.fazenda.mg.gov.br/nfe2/services/NfeRetAutorizacao"
					Else
						_listaUrl.UrlNfeRecepcao = "https://hnfe.fazenda.mg.gov.br/nfe2/services/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://hnfe.fazenda.mg.gov.br/nfe2/services/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = "https://hnfe.fazenda.mg.gov.br/nfe2/services/NfeCancelamento2"
						_listaUrl.UrlNfeInutilizacao = "https://hnfe.fazenda.mg.gov.br/nfe2/services/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://hnfe.fazenda.mg.gov.br/nfe2/services/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://hnfe.fazenda.mg.gov.br/nfe2/services/NfeStatus2"
						_listaUrl.UrlNfeAutorizacao = "https://hnfe.fazenda.mg.gov.br/nfe2/services/NfeAutorizacao"
						_listaUrl.UrlNfeRetAutorizacao = "https://hnfe.fazenda.mg.gov.br/nfe2/services/NfeRetAutorizacao"
					End If
					_listaUrl.CodigoUF = "31"
				Case "MS"
					' In MS production the cancellation endpoint is blank, but in homologation it
					' is filled. Production and homologation also use different host names and
					' path segments ("producao" vs "homologacao").
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcaoEvento = "https://nfe.fazenda.ms.gov.br/producao/services2/RecepcaoEvento"
						_listaUrl.UrlNfeRecepcao = "https://nfe.fazenda.ms.gov.br/producao/services2/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://nfe.fazenda.ms.gov.br/producao/services2/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = ""
						_listaUrl.UrlNfeInutilizacao = "https://nfe.fazenda.ms.gov.br/producao/services2/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfe.fazenda.ms.gov.br/producao/services2/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://nfe.fazenda.ms.gov.br/producao/services2/NfeStatusServico2"
						_listaUrl.UrlNfeAutorizacao = "https://nfe.fazenda.ms.gov.br/producao/services2/NfeAutorizacao"
						_listaUrl.UrlNfeRetAutorizacao = "https://nfe.fazenda.ms.gov.br/producao/services2/NfeRetAutorizacao"
					Else
						_listaUrl.UrlNfeRecepcaoEvento = "https://homologacao.nfe.ms.gov.br/homologacao/services2/RecepcaoEvento"
						_listaUrl.UrlNfeRecepcao = "https://homologacao.nfe.ms.gov.br/homologacao/services2/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://homologacao.nfe.ms.gov.br/homologacao/services2/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = "https://homologacao.nfe.ms.gov.br/homologacao/services2/NfeCancelamento2"
						_listaUrl.UrlNfeInutilizacao = "https://homologacao.nfe.ms.gov.br/homologacao/services2/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://homologacao.nfe.ms.gov.br/homologacao/services2/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://homologacao.nfe.ms.gov.br/homologacao/services2/NfeStatusServico2"
						_listaUrl.UrlNfeAutorizacao = "https://homologacao.nfe.ms.gov.br/homologacao/services2/NfeAutorizacao"
						_listaUrl.UrlNfeRetAutorizacao = "https://homologacao.nfe.ms.gov.br/homologacao/services2/NfeRetAutorizacao"
					End If
					_listaUrl.CodigoUF = "50"
				Case "MT"
					' Every MT production URL carries "?wsdl". In homologation, only the event and
					' authorization URLs use the v2/services path with "?wsdl", while the rest use
					' the shorter nfews path without it.
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcaoEvento = "https://nfe.sefaz.mt.gov.br/nfews/v2/services/RecepcaoEvento?wsdl"
						_listaUrl.UrlNfeRecepcao = "https://nfe.sefaz.mt.gov.br/nfews/v2/services/NfeRecepcao2?wsdl"
						_listaUrl.UrlNfeRetRecepcao = "https://nfe.sefaz.mt.gov.br/nfews/v2/services/NfeRetRecepcao2?wsdl"
						_listaUrl.UrlNfeCancelamento = ""
						_listaUrl.UrlNfeInutilizacao = "https://nfe.sefaz.mt.gov.br/nfews/v2/services/NfeInutilizacao2?wsdl"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfe.sefaz.mt.gov.br/nfews/v2/services/NfeConsulta2?wsdl"
						_listaUrl.UrlNfeStatusServico = "https://nfe.sefaz.mt.gov.br/nfews/v2/services/NfeStatusServico2?wsdl"
						_listaUrl.UrlNfeAutorizacao = "https://nfe.sefaz.mt.gov.br/nfews/v2/services/NfeAutorizacao?wsdl"
						_listaUrl.UrlNfeRetAutorizacao = "https://nfe.sefaz.mt.gov.br/nfews/v2/services/NfeRetAutorizacao?wsdl"
					Else
						_listaUrl.UrlNfeRecepcaoEvento = "https://homologacao.sefaz.mt.gov.br/nfews/v2/services/RecepcaoEvento?wsdl"
						_listaUrl.UrlNfeRecepcao = "https://homologacao.sefaz.mt.gov.br/nfews/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://homologacao.sefaz.mt.gov.br/nfews/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = "https://homologacao.sefaz.mt.gov.br/nfews/NfeCancelamento2"
						_listaUrl.UrlNfeInutilizacao = "https://homologacao.sefaz.mt.gov.br/nfews/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://homologacao.sefaz.mt.gov.br/nfews/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://homologacao.sefaz.mt.gov.br/nfews/NfeStatusServico2"
						_listaUrl.UrlNfeAutorizacao = "https://homologacao.sefaz.mt.gov.br/nfews/v2/services/NfeAutorizacao?wsdl"
						_listaUrl.UrlNfeRetAutorizacao = "https://homologacao.sefaz.mt.gov.br/nfews/v2/services/NfeRetAutorizacao?wsdl"
					End If
					_listaUrl.CodigoUF = "51"
				' PA maps to code "15", the same string as the default of the codigoUF parameter.
				' That default, however, is only read in the "3" branch.
				Case "PA"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "15"
				Case "PI"
					_listaUrl = UrlsSefazVirtualNacional(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "22"
				Case "PB"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "25"
				' RJ, like PB before it and RO, RS, SC, SE and TO after it, takes its whole
				' endpoint set from UrlsSefazVirtualRs and differs only in CodigoUF.
				Case "RJ"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "33"
				Case "RO"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "11"
				Case "RN"
					_listaUrl = UrlsSefazVirtualNacional(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "24"
				Case "RS"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "43"
				Case "SC"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "42"
				Case "SE"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "28"
				Case "SP"
					' SP authorization endpoints live under /ws/ while the other SP services live
					' under /nfeweb/services/ or /eventosWEB/services/. Host names differ only by
					' the "homologacao." prefix.
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcaoEvento = "https://nfe.fazenda.sp.gov.br/eventosWEB/services/RecepcaoEvento.asmx"
						_listaUrl.UrlNfeRecepcao = "https://nfe.fazenda.sp.gov.br/nfeweb/services/nferecepcao2.asmx"
						_listaUrl.UrlNfeRetRecepcao = "https://nfe.fazenda.sp.gov.br/nfeweb/services/nferetrecepcao2.asmx"
						_listaUrl.UrlNfeCancelamento = "https://nfe.fazenda.sp.gov.br/nfeweb/services/nfecancelamento2.asmx"
						_listaUrl.UrlNfeInutilizacao = "https://nfe.fazenda.sp.gov.br/nfeweb/services/nfeinutilizacao2.asmx"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfe.fazenda.sp.gov.br/nfeweb/services/nfeconsulta2.asmx"
						_listaUrl.UrlNfeStatusServico = "https://nfe.fazenda.sp.gov.br/nfeweb/services/nfestatusservico2.asmx"
						_listaUrl.UrlNfeAutorizacao = "https://nfe.fazenda.sp.gov.br/ws/nfeautorizacao.asmx"
						_listaUrl.UrlNfeRetAutorizacao = "https://nfe.fazenda.sp.gov.br/ws/nferetautorizacao.asmx"
					Else
						_listaUrl.UrlNfeRecepcaoEvento = "https://homologacao.nfe.fazenda.sp.gov.br/eventosWEB/services/RecepcaoEvento.asmx"
						_listaUrl.UrlNfeRecepcao = "https://homologacao.nfe.fazenda.sp.gov.br/nfeweb/services/NfeRecepcao2.asmx"
						_listaUrl.UrlNfeRetRecepcao = "https://homologacao.nfe.fazenda.sp.gov.br/nfeweb/services/NfeRetRecepcao2.asmx"
						_listaUrl.UrlNfeCancelamento = "https://homologacao.nfe.fazenda.sp.gov.br/nfeweb/services/NfeCancelamento2.asmx"
						_listaUrl.UrlNfeInutilizacao = "https://homologacao.nfe.fazenda.sp.gov.br/nfeweb/services/NfeInutilizacao2.asmx"
						_listaUrl.UrlNfeConsultaProtocolo = "https://homologacao.nfe.fazenda.sp.gov.br/nfeweb/services/NfeConsulta2.asmx"
						_listaUrl.UrlNfeStatusServico = "https://homologacao.nfe.fazenda.sp.gov.br/nfeweb/services/NfeStatusServico2.asmx"
						_listaUrl.UrlNfeAutorizacao = "https://homologacao.nfe.fazenda.sp.gov.br/ws/nfeautorizacao.asmx"
						_listaUrl.UrlNfeRetAutorizacao = "https://homologacao.nfe.fazenda.sp.gov.br/ws/nferetautorizacao.asmx"
					End If
					_listaUrl.CodigoUF = "35"
				Case "PR"
					' In PR production both the cancellation and authorization endpoints are
					' blank. In homologation the authorization pair is filled with "3"-suffixed
					' services on the host homologacao.nfe.fazenda.pr.gov.br, not the nfe2 host
					' used by the other PR services.
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcaoEvento = "https://nfe2.fazenda.pr.gov.br/nfe-evento/NFeRecepcaoEvento?wsdl"
						_listaUrl.UrlNfeRecepcao = "https://nfe2.fazenda.pr.gov.br/nfe/NFeRecepcao2?wsdl"
						_listaUrl.UrlNfeRetRecepcao = "https://nfe2.fazenda.pr.gov.br/nfe/NFeRetRecepcao2?wsdl"
						_listaUrl.UrlNfeCancelamento = ""
						_listaUrl.UrlNfeInutilizacao = "https://nfe2.fazenda.pr.gov.br/nfe/NFeInutilizacao2?wsdl"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfe2.fazenda.pr.gov.br/nfe/NFeConsulta2?wsdl"
						_listaUrl.UrlNfeStatusServico = "https://nfe2.fazenda.pr.gov.br/nfe/NFeStatusServico2?wsdl"
						_listaUrl.UrlNfeAutorizacao = ""
						_listaUrl.UrlNfeRetAutorizacao = ""
					Else
						_listaUrl.UrlNfeRecepcaoEvento = "https://homologacao.nfe2.fazenda.pr.gov.br/nfe-evento/NFeRecepcaoEvento?wsdl"
						_listaUrl.UrlNfeRecepcao = "https://homologacao.nfe2.fazenda.pr.gov.br/nfe/NFeRecepcao2?wsdl"
						_listaUrl.UrlNfeRetRecepcao = "https://homologacao.nfe2.fazenda.pr.gov.br/nfe/NFeRetRecepcao2?wsdl"
						_listaUrl.UrlNfeCancelamento = ""
						_listaUrl.UrlNfeInutilizacao = "https://homologacao.nfe2.fazenda.pr.gov.br/nfe/NFeInutilizacao2?wsdl"
						_listaUrl.UrlNfeConsultaProtocolo = "https://homologacao.nfe2.fazenda.pr.gov.br/nfe/NFeConsulta2?wsdl"
						_listaUrl.UrlNfeStatusServico = "https://homologacao.nfe2.fazenda.pr.gov.br/nfe/NFeStatusServico2?wsdl"
						_listaUrl.UrlNfeAutorizacao = "https://homologacao.nfe.fazenda.pr.gov.br/nfe/NFeAutorizacao3?wsdl"
						_listaUrl.UrlNfeRetAutorizacao = "https://homologacao.nfe.fazenda.pr.gov.br/nfe/NFeRetAutorizacao3?wsdl"
					End If
					_listaUrl.CodigoUF = "41"
				Case "PE"
					' PE puts "?wsdl" only on the production authorization URLs. In homologation,
					' every filled URL carries it, and cancellation is blank in both branches.
					If ambienteNFe.ToUpper = "PRODUCAO" Then
						_listaUrl.UrlNfeRecepcaoEvento = "https://nfe.sefaz.pe.gov.br/nfe-service/services/RecepcaoEvento"
						_listaUrl.UrlNfeRecepcao = "https://nfe.sefaz.pe.gov.br/nfe-service/services/NfeRecepcao2"
						_listaUrl.UrlNfeRetRecepcao = "https://nfe.sefaz.pe.gov.br/nfe-service/services/NfeRetRecepcao2"
						_listaUrl.UrlNfeCancelamento = ""
						_listaUrl.UrlNfeInutilizacao = "https://nfe.sefaz.pe.gov.br/nfe-service/services/NfeInutilizacao2"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfe.sefaz.pe.gov.br/nfe-service/services/NfeConsulta2"
						_listaUrl.UrlNfeStatusServico = "https://nfe.sefaz.pe.gov.br/nfe-service/services/NfeStatusServico2"
						_listaUrl.UrlNfeAutorizacao = "https://nfe.sefaz.pe.gov.br/nfe-service/services/NfeAutorizacao?wsdl"
						_listaUrl.UrlNfeRetAutorizacao = "https://nfe.sefaz.pe.gov.br/nfe-service/services/NfeRetAutorizacao?wsdl"
					Else
						_listaUrl.UrlNfeRecepcaoEvento = "https://nfehomolog.sefaz.pe.gov.br/nfe-service/services/RecepcaoEvento?wsdl"
						_listaUrl.UrlNfeRecepcao = "https://nfehomolog.sefaz.pe.gov.br/nfe-service/services/NfeRecepcao2?wsdl"
						_listaUrl.UrlNfeRetRecepcao = "https://nfehomolog.sefaz.pe.gov.br/nfe-service/services/NfeRetRecepcao2?wsdl"
						_listaUrl.UrlNfeCancelamento = ""
						_listaUrl.UrlNfeInutilizacao = "https://nfehomolog.sefaz.pe.gov.br/nfe-service/services/NfeInutilizacao2?wsdl"
						_listaUrl.UrlNfeConsultaProtocolo = "https://nfehomolog.sefaz.pe.gov.br/nfe-service/services/NfeConsulta2?wsdl"
						_listaUrl.UrlNfeStatusServico = "https://nfehomolog.sefaz.pe.gov.br/nfe-service/services/NfeStatusServico2?wsdl"
						_listaUrl.UrlNfeAutorizacao = "https://nfehomolog.sefaz.pe.gov.br/nfe-service/services/NfeAutorizacao?wsdl"
						_listaUrl.UrlNfeRetAutorizacao = "https://nfehomolog.sefaz.pe.gov.br/nfe-service/services/NfeRetAutorizacao?wsdl"
					End If
					_listaUrl.CodigoUF = "26"
				' TO is the last Case; there is no Case Else, so an unknown sigla leaves _listaUrl
				' as created at the top.
				Case "TO"
					_listaUrl = UrlsSefazVirtualRs(ambienteNFe, AutorizacaoNFe, RetAutorizacaoNFe)
					_listaUrl.CodigoUF = "17"
			End Select
		ElseIf tipoImpressao = "3" Then
			'urls sefaz svc-an

			If ambienteNFe.ToUpper = "PRODUCAO" Then
				' Mode "3" uses one set of national endpoints for every state. UrlNfeCancelamento
				' is never assigned on this path and UrlNfeInutilizacao is blank in both
				' environments.
				_listaUrl.UrlNfeRecepcaoEvento = "https://www.svc.fazenda.gov.br/RecepcaoEvento/RecepcaoEvento.asmx"
				_listaUrl.UrlNfeRecepcao = "https://www.svc.fazenda.gov.br/NfeRecepcao2/NfeRecepcao2.asmx"
				_listaUrl.UrlNfeRetRecepcao = "https://www.svc.fazenda.gov.br/NfeRetRecepcao2/NfeRetRecepcao2.asmx"
				_listaUrl.UrlNfeInutilizacao = ""
				_listaUrl.UrlNfeConsultaProtocolo = "https://www.svc.fazenda.gov.br/NfeConsulta2/NfeConsulta2.asmx"
				_listaUrl.UrlNfeStatusServico = "https://www.svc.fazenda.gov.br/NfeStatusServico2/NfeStatusServico2.asmx"
				_listaUrl.UrlNfeAutorizacao = "https://www.svc.fazenda.gov.br/NfeAutorizacao/NfeAutorizacao.asmx"
				_listaUrl.UrlNfeRetAutorizacao = "https://www.svc.fazenda.gov.br/NfeRetAutorizacao/NfeRetAutorizacao.asmx"
			Else
				_listaUrl.UrlNfeRecepcaoEvento = "https://hom.svc.fazenda.gov.br/RecepcaoEvento/RecepcaoEvento.asmx"
				_listaUrl.UrlNfeRecepcao = "https://hom.svc.fazenda.gov.br/NfeRecepcao2/NfeRecepcao2.asmx"
				_listaUrl.UrlNfeRetRecepcao = "https://hom.svc.fazenda.gov.br/NfeRetRecepcao2/NfeRetRecepcao2.asmx"
				_listaUrl.UrlNfeInutilizacao = ""
				_listaUrl.UrlNfeConsultaProtocolo = "https://hom.svc.fazenda.gov.br/NfeConsulta2/NfeConsulta2.asmx"
				_listaUrl.UrlNfeStatusServico = "https://hom.svc.fazenda.gov.br/NfeStatusServico2/NfeStatusServico2.asmx"
				_listaUrl.UrlNfeAutorizacao = "https://hom.svc.fazenda.gov.br/NfeAutorizacao/NfeAutorizacao.asmx"
				_listaUrl.UrlNfeRetAutorizacao = "https://hom.svc.fazenda.gov.br/NfeRetAutorizacao/NfeRetAutorizacao.asmx"
			End If
			' Here the state code comes from the caller. For example, InicializaURL("XX",
			' "homologacao", a, r, "3", "35") returns the hom.svc URLs with CodigoUF "35", and
			' omitting the last argument gives "15".
			_listaUrl.CodigoUF = codigoUF
		End If


		' The only exit point. Each call returns either the object created at the top or one
		' freshly built by a helper, so callers may modify the result without affecting later
		' calls.
		Return _listaUrl
	End Function

	''' <summary>
	''' Para criar as Urls da Sefaz Virtual RS
	''' </summary>
	Public Shared Function UrlsSefazVirtualRs(ambienteNFe As String, Autorizacao As String, RetAutoriza As String) As NFeLib.WebService.ListaUrl
		' Not meant to be the final result on its own. InicializaURL assigns CodigoUF afterwards,
		' because this helper never sets it.
		Dim _listaUrls As New NFeLib.WebService.ListaUrl

		' Same environment test as InicializaURL. A Nothing ambienteNFe throws here, and any value
		' other than "PRODUCAO" after upper-casing selects homologation.
		If ambienteNFe.ToUpper = "PRODUCAO" Then
			' Reception, reception-return and cancellation go to the nfe.sefazvirtual host, while
			' inutilization, protocol query, status and event services below go to the nfce.svrs
			' host.
			_listaUrls.UrlNfeRecepcao = "https://nfe.sefazvirtual.rs.gov.br/ws/nferecepcao/NfeRecepcao2.asmx"
			_listaUrls.UrlNfeRetRecepcao = "https://nfe.sefazvirtual.rs.gov.br/ws/nferetrecepcao/NfeRetRecepcao2.asmx"

			_listaUrls.UrlNfeCancelamento = "https://nfe.sefazvirtual.rs.gov.br/ws/nfecancelamento/NfeCancelamento2.asmx"
			_listaUrls.UrlNfeInutilizacao = "https://nfce.svrs.rs.gov.br/ws/nfeinutilizacao/nfeinutilizacao2.asmx"
			_listaUrls.UrlNfeConsultaProtocolo = "https://nfce.svrs.rs.gov.br/ws/NfeConsulta/NfeConsulta2.asmx"
			_listaUrls.UrlNfeStatusServico = "https://nfce.svrs.rs.gov.br/ws/NfeStatusServico/NfeStatusServico2.asmx"
			_listaUrls.UrlNfeRecepcaoEvento = "https://nfce.svrs.rs.gov.br/ws/recepcaoevento/recepcaoevento.asmx"

			' The two authorization URLs are copied from the arguments unchanged, so for every
			' state routed here the caller decides them. An empty or Nothing argument ends up in
			' the list as given.
			_listaUrls.UrlNfeAutorizacao = Autorizacao
			_listaUrls.UrlNfeRetAutorizacao = RetAutoriza
		Else
			' The homologation branch mirrors production with "homologacao." or
			' "nfce-homologacao." hosts. It uses the same split between the two host families and
			' the same pass-through of the authorization URLs.
			_listaUrls.UrlNfeRecepcao = "https://homologacao.nfe.sefazvirtual.rs.gov.br/ws/nferecepcao/NfeRecepcao2.asmx"
			_listaUrls.UrlNfeRetRecepcao = "https://homologacao.nfe.sefazvirtual.rs.gov.br/ws/nferetrecepcao/NfeRetRecepcao2.asmx"

			_listaUrls.UrlNfeCancelamento = "https://homologacao.nfe.sefazvirtual.rs.gov.br/ws/nfecancelamento/NfeCancelamento2.asmx"
			_listaUrls.UrlNfeInutilizacao = "https://nfce-homologacao.svrs.rs.gov.br/ws/nfeinutilizacao/nfeinutilizacao2.asmx"
			_listaUrls.UrlNfeConsultaProtocolo = "https://nfce-homologacao.svrs.rs.gov.br/ws/NfeConsulta/NfeConsulta2.asmx"
			_listaUrls.UrlNfeStatusServico = "https://nfce-homologacao.svrs.rs.gov.br/ws/NfeStatusServico/NfeStatusServico2.asmx"
			_listaUrls.UrlNfeRecepcaoEvento = "https://nfce-homologacao.svrs.rs.gov.br/ws/recepcaoevento/recepcaoevento.asmx"

			_listaUrls.UrlNfeAutorizacao = Autorizacao
			_listaUrls.UrlNfeRetAutorizacao = RetAutoriza
		End If

		' For example, UrlsSefazVirtualRs("Producao", a, r) returns the nfe.sefazvirtual/nfce.svrs
		' production hosts with UrlNfeAutorizacao = a and UrlNfeRetAutorizacao = r, and CodigoUF
		' is still untouched.
		Return _listaUrls
	End Function

	''' <summary>
	''' Builds the endpoint set for states that InicializaURL routes to the national shared servers
	''' (ES, MA, PI, RN). It works like UrlsSefazVirtualRs: it picks the environment, fills the
	''' fixed services and copies the caller's two authorization URLs unchanged. It leaves CodigoUF
	''' for the caller to set.
	''' </summary>
	Public Shared Function UrlsSefazVirtualNacional(ambienteNFe As String, Autorizacao As String, RetAutoriza As String) As NFeLib.WebService.ListaUrl
		Dim _listaUrls As New NFeLib.WebService.ListaUrl

		If ambienteNFe.ToUpper = "PRODUCAO" Then
			_listaUrls.UrlNfeRecepcaoEvento = "https://www.sefazvirtual.fazenda.gov.br/RecepcaoEvento/RecepcaoEvento.asmx"
			_listaUrls.UrlNfeRecepcao = "https://www.sefazvirtual.fazenda.gov.br/NfeRecepcao2/NfeRecepcao2.asmx"
			_listaUrls.UrlNfeRetRecepcao = "https://www.sefazvirtual.fazenda.gov.br/NFeRetRecepcao2/NFeRetRecepcao2.asmx"
			_listaUrls.UrlNfeCancelamento = "https://www.sefazvirtual.fazenda.gov.br/NFeCancelamento2/NFeCancelamento2.asmx"
			_listaUrls.UrlNfeInutilizacao = "https://www.sefazvirtual.fazenda.gov.br/NFeInutilizacao2/NFeInutilizacao2.asmx"
			' The protocol query path is lower-case while most other paths use NFe or Nfe
			' capitalisation. The strings are used exactly as written.
			_listaUrls.UrlNfeConsultaProtocolo = "https://www.sefazvirtual.fazenda.gov.br/nfeconsulta2/nfeconsulta2.asmx"
			_listaUrls.UrlNfeStatusServico = "https://www.sefazvirtual.fazenda.gov.br/NFeStatusServico2/NFeStatusServico2.asmx"

			' As in the RS helper, the authorization pair is not hard-coded, so whatever the
			' caller passed to InicializaURL as AutorizacaoNFe and RetAutorizacaoNFe ends up here.
			_listaUrls.UrlNfeAutorizacao = Autorizacao
			_listaUrls.UrlNfeRetAutorizacao = RetAutoriza
		Else
			' Any ambienteNFe other than "PRODUCAO" after upper-casing lands here, so an
			' unexpected environment string silently yields homologation endpoints.
			_listaUrls.UrlNfeRecepcaoEvento = "https://hom.sefazvirtual.fazenda.gov.br/RecepcaoEvento/RecepcaoEvento.asmx"
			_listaUrls.UrlNfeRecepcao = "https://hom.sefazvirtual.fazenda.gov.br/NfeRecepcao2/NfeRecepcao2.asmx"
			_listaUrls.UrlNfeRetRecepcao = "https://hom.sefazvirtual.fazenda.gov.br/NFeRetRecepcao2/NFeRetRecepcao2.asmx"
			_listaUrls.UrlNfeCancelamento = "https://hom.sefazvirtual.fazenda.gov.br/NFeCancelamento2/NFeCancelamento2.asmx"
			_listaUrls.UrlNfeInutilizacao = "https://hom.sefazvirtual.fazenda.gov.br/NFeInutilizacao2/NFeInutilizacao2.asmx"
			_listaUrls.UrlNfeConsultaProtocolo = "https://hom.sefazvirtual.fazenda.gov.br/nfeconsulta2/nfeconsulta2.asmx"
			_listaUrls.UrlNfeStatusServico = "https://hom.sefazvirtual.fazenda.gov.br/NfeStatusServico2/NfeStatusServico2.asmx"

			_listaUrls.UrlNfeAutorizacao = Autorizacao
			_listaUrls.UrlNfeRetAutorizacao = RetAutoriza
		End If

		' Returns a new object on each call. InicializaURL assigns it to its own variable and then
		' sets the state code on it.
		Return _listaUrls
	End Function

End Class
