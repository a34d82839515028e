' XmlSerializer mapping of a retConsStatServ reply; versao is an attribute, the rest child
' elements.
Imports System.Xml.Serialization

<XmlRoot("retConsStatServ", Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string")>
Public Class retConsStatServ

    <XmlAttribute>
    Public Property versao As String

    Public Property tpAmb As String
    Public Property verAplic As String
    ''' <summary>
    ''' Typed Int32 here, so non-numeric cStat text makes deserialization throw.
    ''' </summary>
    Public Property cStat As Int32
    Public Property xMotivo As String
    Public Property cUF As String
End Class
