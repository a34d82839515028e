' XmlSerializer shape for the retInutNFe reply: the version attribute, the infInut result block,
' and an XML digital signature in the xmldsig namespace.
Imports System.Xml.Serialization

<XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe", ElementName:="retInutNFe", DataType:="string")>
Public Class retInutNFe
    <XmlAttribute>
    Public Property versao() As String
    Public Property infInut() As infInutRet
    <XmlElement(Namespace:="http://www.w3.org/2000/09/xmldsig#")>
    Public Property Signature() As Signature
End Class

Public Class infInutRet
    <XmlAttribute>
    Public Property Id() As String
    Public Property tpAmb() As String
    Public Property verAplic() As String
    Public Property cStat() As Integer
    Public Property xMotivo() As String
    Public Property cUF() As String
    ''' <summary>
    ''' The nullable numbers and the nullable date stay Nothing when their element is absent, while
    ''' cStat, a plain Integer, reads as 0 in that case.
    ''' </summary>
    Public Property ano() As Integer?
    Public Property CNPJ() As String
    Public Property [mod]() As String
    Public Property serie() As Integer?
    Public Property nNFIni() As Integer?
    Public Property nNFFin() As Integer?
    Public Property dhRecbto() As Date?
    Public Property nProt() As String
End Class
