' Maps a retEnviNFe reply in the portalfiscal nfe namespace for XmlSerializer, nesting infRec and
' protNFe.
Imports System.Xml.Serialization

<XmlRoot("retEnviNFe", Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string")>
Public Class retEnviNFe

    <XmlAttribute>
    Public Property versao As String

    Public Property tpAmb As String
    Public Property verAplic As String
    Public Property cStat As String
    Public Property xMotivo As String
    Public Property cUF As String
    ''' <summary>
    ''' DateTime, so dhRecbto text must parse as an XML dateTime or deserialization throws.
    ''' </summary>
    Public Property dhRecbto As DateTime
    Public Property infRec As infRec

    <XmlElement("")>
    Public Property protNFe As protNFe

	''' <summary>
	''' XmlSerializer runs this first, so infRec and protNFe stay non-null even when the XML lacks
	''' them, and serializing then writes their elements.
	''' </summary>
	Public Sub New()
		infRec = New infRec
		protNFe = New protNFe
	End Sub
End Class
