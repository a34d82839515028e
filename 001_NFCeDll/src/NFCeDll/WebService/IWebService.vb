' Contract for a client of the tax authority services. Each function takes a request XmlDocument
' and returns a typed response from NFeLib.RetAutorizacao. Implementers also expose an XmlDocument
' property that can be read and set, a read-only error string, and a write-only Timeout that
' callers set but cannot read back.
Imports System.Xml
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports NFeLib.RetAutorizacao

Namespace NFCeDll.WebService
Public Interface IWebService
    Function NFeAutorizacao(ByVal xmlDoc As XmlDocument) As retEnviNFe
    Function NFeRetAutorizacao(ByVal xmlDoc As XmlDocument) As retConsReciNFe
    Function NFeConsultaProtocolo(ByVal xmlDoc As XmlDocument) As retConsSitNFe
    Function RecepcaoEvento(ByVal xmlDoc As XmlDocument) As retEnvEvento
    Function NFeStatusServico(ByVal xmlDoc As XmlDocument) As retConsStatServ
    Function NFeConsultaCadastro(ByVal xmlDoc As XmlDocument) As retConsCad
    Function NFeInutilizacao(ByVal xmlDoc As XmlDocument) As retInutNFe
    Function NFeDownloadNF(ByVal xmlDoc As XmlDocument) As retDownloadNFe
    Property XmlRetornoSefaz() As XmlDocument
    ReadOnly Property GetErros() As String
    WriteOnly Property Timeout() As Integer

End Interface
End Namespace
