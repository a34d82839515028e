' Declares the XML shapes for an NFe cancellation request (cancNFe with its infCanc block) and a
' recipient consultation request (consNFeDest), for XmlSerializer in the portalfiscal namespace.
' versao is written as an attribute and the other properties as child elements.
Imports System.Xml.Serialization

Public Class infCanc

	Public Property Id As String

	Public Property tpAmb As String
	Public Property xServ As String
	Public Property chNFe As String
	Public Property nProt As String
	Public Property xJust As String
End Class

<XmlRoot(ElementName := "cancNFe", Namespace := "http://www.portalfiscal.inf.br/nfe", DataType := "string")>
Public Class cancNFe

	<XmlAttribute>
	Public Property versao As String

	Public Property infCanc As infCanc

	''' <summary>
	''' Creating infCanc here means a new cancNFe always serializes an infCanc element.
	''' </summary>
	Public Sub New()
		Me.infCanc = New infCanc()
	End Sub
End Class

<XmlRoot(ElementName := "consNFeDest", Namespace := "http://www.portalfiscal.inf.br/nfe", DataType := "string")>
Public Class consNFeDest
	<XmlAttribute>
	Public Property versao As String

	Public Property tpAmb As String

	Public Property xServ As String

	Public Property CNPJ As String

	Public Property indNFe As String

	Public Property indEmi As String

	Public Property ultNSU As String
End Class
