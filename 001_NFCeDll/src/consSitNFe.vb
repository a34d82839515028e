''' <summary>
''' Serializes as the consSitNFe root request; versao becomes an attribute, other properties child
''' elements.
''' </summary>
<Xml.Serialization.XmlRootAttribute(Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string", ElementName:="consSitNFe")>
Public Class consSitNFe

    <Xml.Serialization.XmlAttributeAttribute()>
    Public Property versao As String

    Public Property tpAmb As String

    ''' <summary>
    ''' Preset to CONSULTAR, so it is serialized even if callers never assign it.
    ''' </summary>
    Public Property xServ As String = "CONSULTAR"

    Public Property chNFe As String

End Class
