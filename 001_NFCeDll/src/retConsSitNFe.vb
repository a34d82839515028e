' Maps a retConsSitNFe reply in the portalfiscal nfe namespace for XmlSerializer, with versao as
' an attribute and the rest as child elements.
Imports System.Xml.Serialization

<XmlRoot("retConsSitNFe", Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string")>
Public Class retConsSitNFe

    <XmlAttribute>
    Public Property versao As String

    Public Property tpAmb As String
    Public Property verAplic As String
    Public Property cStat As String
    Public Property xMotivo As String
    Public Property cUF As String
    Public Property chNFe As String
    Public Property protNFe As protNFe

    ''' <summary>
    ''' Without a wrapper element, each repeated procEventoNFe child becomes one item of this list.
    ''' </summary>
    <XmlElement("procEventoNFe")>
    Public Property procEventoNFe As List(Of procEventoNFe)
End Class
