' XmlSerializer shapes for the download request and its reply, both in the portalfiscal NF-e
' namespace. versao is written as an attribute and the other properties as child elements.
Imports System.Xml.Serialization

<XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe", ElementName:="retDownloadNFe", DataType:="string")>
Public Class retDownloadNFe
    <XmlAttribute()>
    Property versao() As String
    Property tpAmb() As String
    Property verAplic() As String
    Property cStat() As String
    Property xMotivo() As String
    Property dhResp() As String

    ''' <summary>
    ''' With an empty element name on a list, each retNFe is written as a repeated element directly
    ''' under the root, with no wrapper element.
    ''' </summary>
    <XmlElement("")>
    Property retNFe() As List(Of retNFe)

End Class

<XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe", ElementName:="downloadNFe", DataType:="string")>
Public Class downloadNFe

    <XmlAttribute()>
    Property versao() As String
    Property tpAmb() As String
    Property xServ() As String = "DOWNLOAD NFE"
    Property CNPJ() As String
    Property chNFe() As String

End Class
