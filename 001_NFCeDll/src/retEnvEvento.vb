Imports System.Xml.Serialization

''' <summary>
''' Answer to envEvento: the lot's status and one retEvento per event sent.
''' </summary>
<XmlRoot("retEnvEvento", Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string")>
Public Class retEnvEvento
    <XmlAttribute()>
    Public Property versao As String
    Public Property idLote As String
    Public Property tpAmb As String
    Public Property verAplic As String
    Public Property cOrgao As String
    Public Property cStat As String
    Public Property xMotivo As String
    <XmlElement("retEvento")>
    Public Property retEvento As List(Of retEvento)
End Class
