''' <summary>
''' Plain data classes that XmlSerializer maps to and from XML elements, one class per element, with
''' nested classes forming the element tree; most members are strings written verbatim. Attributes
''' on members pick XML attributes, typed dates and decimals, namespaces and list flattening, and
''' root classes fix the root element name and namespace. enderEmit uses the serializer's
''' ShouldSerialize naming convention to drop an element conditionally.
''' </summary>
Public Class DI
    Public Property nDI As String
    Public Property dDI As String
    Public Property xLocDesemb As String
    Public Property UFDesemb As String
    Public Property dDesemb As String
    Public Property cExportador As String
    ''' <summary>
    ''' The XmlElement attribute writes each adi item as a repeated sibling adi element inside DI,
    ''' with no wrapping list element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("")>
    Public Property adi As List(Of adi)
End Class
Public Class DigestMethod
    ''' <summary>
    ''' Algorithm becomes an attribute of the DigestMethod element, not a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property Algorithm() As String
End Class
Public Class dup
    Public Property nDup As String

    ''' <summary>
    ''' The xs:date type writes only the date part, so any time portion of dVenc is dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Type:=GetType(Date), IsNullable:=False)>
    Public Property dVenc As Date

    <System.Xml.Serialization.XmlElementAttribute(DataType:="decimal", Type:=GetType(Decimal), IsNullable:=False)>
    Public Property vDup As Decimal
End Class
Public Class emit
    ''' <summary>
    ''' With no modifier, a VB property is Public, so CNPJ is serialized like the others.
    ''' </summary>
    Property CNPJ As String
    Public Property CPF As String
    Public Property xNome As String
    Public Property xFant As String
    Public Property enderEmit As enderEmit
    Public Property IE As String
    Public Property IEST As String
    Public Property IM As String
    Public Property CNAE As String
    Public Property CRT As String
End Class
Public Class enderEmit
    Public Property xLgr As String
    Public Property nro As String
    Public Property xCpl As String
    Public Property xBairro As String
    Public Property cMun As String
    Public Property xMun As String
    Public Property UF As String
    Public Property CEP As String
    Public Property cPais As String
    Public Property xPais As String
    Public Property fone As String

    ''' <summary>
    ''' XmlSerializer calls this by naming convention before writing fone. It omits the element when
    ''' fone is Nothing, empty or shorter than 8 characters. For example, "1234567" is omitted and
    ''' "12345678" is written.
    ''' </summary>
    Public Function ShouldSerializefone() As Boolean
        If Me.fone Is Nothing OrElse Me.fone = String.Empty OrElse Me.fone.Length < 8 Then
            Return False
        End If
        Return True
    End Function
End Class
Public Class entrega
    Public Property CNPJ As String
    Public Property CPF As String
    Public Property xLgr As String
    Public Property nro As String
    Public Property xCpl As String
    Public Property xBairro As String
    Public Property cMun As String
    Public Property xMun As String
    Public Property UF As String
End Class
<System.Xml.Serialization.XmlRoot(ElementName:="envDPEC", DataType:="string", Namespace:="http://www.portalfiscal.inf.br/nfe")>
Public Class envDPEC
    ''' <summary>
    ''' The backing field behind versao, written as an attribute of the envDPEC root.
    ''' </summary>
    Private _versao As String
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property versao() As String
        Get
            Return Me._versao
        End Get
        Set
            Me._versao = value
        End Set
    End Property
    Public Property infDPEC As infDPEC

End Class
<System.Xml.Serialization.XmlRoot("envEvento", Namespace:="http://www.portalfiscal.inf.br/nfe", DataType:="string")>
Public Class envEvento

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property versao() As String
    Public Property idLote() As String
    Public Property evento() As evento

    ''' <summary>
    ''' The constructor creates evento up front, so callers can set its members without creating it
    ''' first.
    ''' </summary>
    Public Sub New()
        evento = New evento
    End Sub

End Class
<System.Xml.Serialization.XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe", ElementName:="enviNFe", DataType:="string")>
Public Class enviNFe
    <System.Xml.Serialization.XmlAttributeAttribute(AttributeName:="versao")>
    Public Property versao() As String
    Public Property idLote() As String
    Public Property indSinc() As String
    <System.Xml.Serialization.XmlElement("NFe")>
    Public Property NFe() As List(Of NFe)
    ''' <summary>
    ''' NFe starts as an empty list, so items can be added straight away; each item is written as a
    ''' sibling NFe element.
    ''' </summary>
    Public Sub New()
        Me.NFe = New List(Of NFe)
    End Sub
End Class
<System.Xml.Serialization.XmlRoot(Namespace:="http://www.portalfiscal.inf.br/nfe", ElementName:="evento", DataType:="string")>
Public Class evento
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property versao() As String
    Public Property infEvento As infEventoEnv
    ''' <summary>
    ''' Signature is written in the XML digital signature namespace rather than in the namespace
    ''' inherited from the root.
    ''' </summary>
    <System.Xml.Serialization.XmlElement(Namespace:="http://www.w3.org/2000/09/xmldsig#")>
    Public Property Signature As Signature
End Class
Public Class exporta
    Public Property UFEmbarq As String
    Public Property xLocEmbarq As String
End Class
Public Class fat
    Public Property nFat As String
    <System.Xml.Serialization.XmlElementAttribute(DataType:="decimal", Type:=GetType(Decimal), IsNullable:=False)>
    Public Property vOrig As Decimal
    ''' <summary>
    ''' Unlike vOrig and vLiq, vDesc is a string, written as given and omitted when Nothing.
    ''' </summary>
    Public Property vDesc As String
    <System.Xml.Serialization.XmlElementAttribute(DataType:="decimal", Type:=GetType(Decimal), IsNullable:=False)>
    Public Property vLiq As Decimal
End Class
