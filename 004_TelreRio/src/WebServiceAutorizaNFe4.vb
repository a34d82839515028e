Imports System.Xml
Imports NFeLib.WebService
Imports NFCeDll.WebService

''' <summary>
''' Autorização da NF-e 4.00 (lote e consulta do recibo) nos endereços de ListaUrl, pela
''' WebRequestWS do NFCeDll, com o certificado do repositório de número de série serieCertificado.
''' Devolve o nó da resposta (retEnviNFe, retConsReciNFe), ou Nothing quando não houve resposta.
''' </summary>
Public Class WebServiceAutorizaNFe4

    Private ReadOnly urlWs As ListaUrl

    Public Sub New(ByVal urlWs As ListaUrl)
        Me.urlWs = urlWs
    End Sub

    Public Function NfeAutorizacaoLote(ByVal xmlEnvLote As XmlDocument, ByVal serieCertificado As String) As XmlNode
        Dim ws = Servico(urlWs.UrlNfeAutorizacao, "NFeAutorizacao4", serieCertificado)
        ws.NFeAutorizacao(xmlEnvLote)
        Return Resposta(ws)
    End Function

    Public Function NfeRetAutorizacaoLote(ByVal xmlConsReci As XmlDocument, ByVal serieCertificado As String) As XmlNode
        Dim ws = Servico(urlWs.UrlNfeRetAutorizacao, "NFeRetAutorizacao4", serieCertificado)
        ws.NFeRetAutorizacao(xmlConsReci)
        Return Resposta(ws)
    End Function

    Private Function Servico(ByVal url As String, ByVal nomeClasse As String, ByVal serieCertificado As String) As WebRequestWS
        Dim cfg As New ConfigServWeb With {.Url = url, .NomeClasse = nomeClasse, .CodUF = urlWs.CodigoUF, .Versao = urlWs.Versao}
        Return New WebRequestWS(cfg, CertificadoDigital.ListaCertificado().FirstOrDefault(Function(c) c.SerialNumber = serieCertificado))
    End Function

    Private Shared Function Resposta(ByVal ws As WebRequestWS) As XmlNode
        If ws.XmlRetornoSefaz Is Nothing Then Return Nothing
        Return ws.XmlRetornoSefaz.DocumentElement
    End Function

End Class
