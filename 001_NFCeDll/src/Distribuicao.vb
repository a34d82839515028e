' Maps the protNFe and procEvento XML roots of the portalfiscal namespace to classes for
' XmlSerializer; each writes versao as an attribute, and procEvento nests an evento beside its
' retEvento.
Imports System.Xml.Serialization

<XmlRoot(ElementName:="protNFe", [Namespace]:="http://www.portalfiscal.inf.br/nfe", DataType:="string")> _
Public Class protNFe
    <XmlAttribute()> _
    Public Property versao As String
    Public Property infProt As infProt
End Class
<XmlRoot(ElementName:="procEvento", [Namespace]:="http://www.portalfiscal.inf.br/nfe", DataType:="string")> _
Public Class procEvento
    <XmlAttribute()> _
    Public Property versao As String
    Public Property evento As evento
    Public Property retEvento As retEvento
End Class
