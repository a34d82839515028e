Imports System.Xml.Serialization

''' <summary>
''' Answer to consReciNFe: the receipt's status and one protNFe per invoice of the lot.
''' </summary>
<XmlRoot("retConsReciNFe", Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string")>
Public Class retConsReciNFe
    <XmlAttribute()>
    Public Property versao As String
    Public Property tpAmb As String
    Public Property verAplic As String
    Public Property nRec As String
    Public Property cStat As String
    Public Property xMotivo As String
    Public Property cUF As String
    Public Property dhRecbto As String
    <XmlElement("protNFe")>
    Public Property protNFe As List(Of protNFe)
End Class
