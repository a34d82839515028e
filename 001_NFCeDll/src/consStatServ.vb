''' <summary>
''' Serializes as the consStatServ root request; versao becomes an attribute, other properties child
''' elements.
''' </summary>
<Xml.Serialization.XmlRootAttribute(Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string", ElementName:="consStatServ")>
Public Class consStatServ

    <Xml.Serialization.XmlAttributeAttribute()>
    Public Property versao As String

    Public Property tpAmb As String

    Public Property cUF As String

    ''' <summary>
    ''' Preset to STATUS, so it is serialized even if callers never assign it.
    ''' </summary>
    Public Property xServ As String = "STATUS"

End Class
