' Maps a retEvento reply for XmlSerializer: a versao attribute, an infEventoRet under the name
' infEvento, and a Signature.
Imports System.Xml.Serialization

<XmlRoot("retEvento", Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string")>
Public Class retEvento

    <XmlAttribute>
    Public Property versao As String

    Public Property infEvento As infEventoRet
    Public Property Signature As Signature
    ''' <summary>
    ''' The constructor assigns a Signature, so this is False only after Signature is set to
    ''' Nothing.
    ''' </summary>
    Private Function ShouldSerializeSignature() As Boolean
        Return (Me.Signature IsNot Nothing)
    End Function

	''' <summary>
	''' Deserializing XML that lacks either child still leaves non-null objects.
	''' </summary>
	Public Sub New()
		infEvento = New infEventoRet
		Signature = New Signature
	End Sub
End Class
