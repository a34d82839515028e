' Serializes as the consReciNFe root in the nfe namespace; versao becomes an attribute, tpAmb and
' nRec child elements.
Imports System.Xml.Serialization

<XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string", ElementName:="consReciNFe")>
Public Class consReciNFe

    <XmlAttributeAttribute()>
    Public Property versao As String

    Public Property tpAmb As String

    Public Property nRec As String

End Class
