Imports System.IO
Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Xml

Namespace NFCeDll.WebService
    ''' <summary>
    ''' Posts its own SOAP 1.2 envelope (nfeCabecMsg header, nfeDadosMsg body, both in the namespace
    ''' http://www.portalfiscal.inf.br/nfe/wsdl/ + NomeClasse) with HttpWebRequest, and reads back the
    ''' element named after the answer's class (retConsCad, ...). Failures go into GetErros and the
    ''' call returns Nothing.
    ''' </summary>
    Public Class WebRequestWS
        Implements IWebService

        ''' <summary>
        ''' Supplies Url, NomeClasse (the namespace suffix), CodUF, Versao and SoapAction to every
        ''' envelope and request.
        ''' </summary>
        Private ReadOnly nfeConfig As ConfigServWeb
        ''' <summary>
        ''' Added to each request's ClientCertificates, so the certificate is offered for TLS client
        ''' authentication.
        ''' </summary>
        Private ReadOnly certDig As X509Certificate2
        ''' <summary>
        ''' Milliseconds; the default of 30000 is 30 seconds.
        ''' </summary>
        Private _timeout As Integer = 30000
        ''' <summary>
        ''' Set only on the failure paths. A successful call leaves it as it was.
        ''' </summary>
        Private msgErros As String = String.Empty

        Public Sub New(nfeConfig As ConfigServWeb, certificadoDigital As X509Certificate2)
            Me.nfeConfig = nfeConfig
            Me.certDig = certificadoDigital
        End Sub

        ''' <summary>
        ''' Reset to Nothing when each call starts. It is filled only when the expected answer
        ''' element is found.
        ''' </summary>
        Public Property XmlRetornoSefaz As XmlDocument Implements IWebService.XmlRetornoSefaz

        Public ReadOnly Property GetErros As String Implements IWebService.GetErros
            Get
                Return msgErros
            End Get
        End Property

        ''' <summary>
        ''' Write-only. It takes effect from the next request.
        ''' </summary>
        Public WriteOnly Property Timeout As Integer Implements IWebService.Timeout
            Set(value As Integer)
                _timeout = value
            End Set
        End Property

        ''' <summary>
        ''' The eight operations differ only in T: its class name is both the element looked for in
        ''' the answer and the type deserialised.
        ''' </summary>
        Public Function NFeAutorizacao(xmlDoc As XmlDocument) As retEnviNFe Implements IWebService.NFeAutorizacao
            Return EnviarSefaz(Of retEnviNFe)(xmlDoc)
        End Function

        Public Function NFeRetAutorizacao(xmlDoc As XmlDocument) As retConsReciNFe Implements IWebService.NFeRetAutorizacao
            Return EnviarSefaz(Of retConsReciNFe)(xmlDoc)
        End Function

        Public Function NFeConsultaProtocolo(xmlDoc As XmlDocument) As retConsSitNFe Implements IWebService.NFeConsultaProtocolo
            Return EnviarSefaz(Of retConsSitNFe)(xmlDoc)
        End Function

        Public Function RecepcaoEvento(xmlDoc As XmlDocument) As retEnvEvento Implements IWebService.RecepcaoEvento
            Return EnviarSefaz(Of retEnvEvento)(xmlDoc)
        End Function

        Public Function NFeStatusServico(xmlDoc As XmlDocument) As retConsStatServ Implements IWebService.NFeStatusServico
            Return EnviarSefaz(Of retConsStatServ)(xmlDoc)
        End Function

        Public Function NFeConsultaCadastro(xmlDoc As XmlDocument) As retConsCad Implements IWebService.NFeConsultaCadastro
            Return EnviarSefaz(Of retConsCad)(xmlDoc)
        End Function

        Public Function NFeInutilizacao(xmlDoc As XmlDocument) As retInutNFe Implements IWebService.NFeInutilizacao
            Return EnviarSefaz(Of retInutNFe)(xmlDoc)
        End Function

        Public Function NFeDownloadNF(xmlDoc As XmlDocument) As retDownloadNFe Implements IWebService.NFeDownloadNF
            Return EnviarSefaz(Of retDownloadNFe)(xmlDoc)
        End Function

        ''' <summary>
        ''' T must be a class so that Nothing can be returned on failure. Its constructor constraint
        ''' serves the deserialiser call.
        ''' </summary>
        Private Function EnviarSefaz(Of T As {Class, New})(xmlDoc As XmlDocument) As T
            Try
                XmlRetornoSefaz = Nothing
                ' For example, NomeClasse "NFeStatusServico4" gives .../nfe/wsdl/NFeStatusServico4
                ' as the default namespace of both nfeCabecMsg and nfeDadosMsg.
                Dim ns As String = "http://www.portalfiscal.inf.br/nfe/wsdl/" & nfeConfig.NomeClasse
                Dim envelope As New StringBuilder()
                envelope.Append("<?xml version=""1.0"" encoding=""utf-8""?>")
                envelope.Append("<soap12:Envelope xmlns:soap12=""http://www.w3.org/2003/05/soap-envelope""><soap12:Header>")
                ' CodUF and Versao are concatenated without escaping, so they must not contain XML
                ' markup characters.
                envelope.Append("<nfeCabecMsg xmlns=""" & ns & """><cUF>" & nfeConfig.CodUF & "</cUF><versaoDados>" & nfeConfig.Versao & "</versaoDados></nfeCabecMsg>")
                envelope.Append("</soap12:Header><soap12:Body><nfeDadosMsg xmlns=""" & ns & """>")
                ' Only the document element is embedded, so any XML declaration of xmlDoc is left
                ' out, as a declaration cannot appear inside the body.
                envelope.Append(xmlDoc.DocumentElement.OuterXml)
                envelope.Append("</nfeDadosMsg></soap12:Body></soap12:Envelope>")
                Dim bytes As Byte() = Encoding.UTF8.GetBytes(envelope.ToString())

                Dim request As HttpWebRequest = CType(WebRequest.Create(nfeConfig.Url), HttpWebRequest)
                request.Method = "POST"
                ' SOAP 1.2 carries the action as a Content-Type parameter. A Nothing SoapAction
                ' gives action="".
                request.ContentType = "application/soap+xml; charset=utf-8; action=""" & If(nfeConfig.SoapAction, "") & """"
                request.Timeout = _timeout
                request.ClientCertificates.Add(certDig)
                ' The length counts UTF-8 bytes, not characters, since accented text takes more
                ' than one byte per character.
                request.ContentLength = bytes.Length
                Using reqStream As Stream = request.GetRequestStream()
                    reqStream.Write(bytes, 0, bytes.Length)
                End Using

                Dim resposta As New XmlDocument()
                Using resp As WebResponse = request.GetResponse(), respStream As Stream = resp.GetResponseStream()
                    resposta.Load(respStream)
                End Using

                ' The first element whose name equals T's name, at any depth of the envelope. For
                ' example, T = retConsCad finds the first retConsCad element.
                Dim retorno As XmlNode = resposta.GetElementsByTagName(GetType(T).Name).Item(0)
                If retorno Is Nothing Then
                    msgErros = "Retorno sem " & GetType(T).Name & ": " & resposta.InnerText
                    Return Nothing
                End If
                ' Reloaded as its own document, so XmlRetornoSefaz holds only the answer, without
                ' the SOAP envelope.
                XmlRetornoSefaz = New XmlDocument()
                XmlRetornoSefaz.LoadXml(retorno.OuterXml)
                Return FuncoesNFe.DeserializarNFe(Of T)(retorno.OuterXml)
            Catch ex As WebException When ex.Response IsNot Nothing
                Using sr As New StreamReader(ex.Response.GetResponseStream())
                    msgErros = ex.Message & " " & sr.ReadToEnd()
                End Using
                Return Nothing
            Catch ex As Exception
                msgErros = ex.Message
                Return Nothing
            End Try
        End Function

    End Class
End Namespace
