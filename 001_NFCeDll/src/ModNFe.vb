' Declares plain data classes that XmlSerializer turns into and reads back from XML elements:
' carrier details, vehicle details, transport tax retention, totals and an XML digital signature
' block. Each property is a public get/set pair over a private field with no checks, so whatever
' is assigned is exactly what gets written. transp gathers the transporta, retTransp, veicTransp,
' reboque and vol objects as its child elements, and total groups three totals objects the same
' way. Only transporta controls which of its elements appear, through ShouldSerialize methods the
' serializer calls before writing each property.
#Region "VENDA NFe"

''' <summary>
''' Each ShouldSerializeX method here follows the XmlSerializer naming pattern for a property X. The
''' serializer calls it before writing X and leaves the element out when it returns False, so an
''' unset field never shows up as an element.
''' </summary>
Public Class transporta
    Public Property CNPJ As String
        Get
            Return m_CNPJ
        End Get
        Set(value As String)
            m_CNPJ = value
        End Set
    End Property
    Private m_CNPJ As String

    ''' <summary>
    ''' A CNPJ that is Nothing is left out. An empty string still passes the check and is written as
    ''' an empty CNPJ element. The CPF check below works the same way.
    ''' </summary>
    Public Function ShouldSerializeCNPJ() As Boolean
        Return Not CNPJ Is Nothing
    End Function

    Public Property CPF As String
        Get
            Return m_CPF
        End Get
        Set(value As String)
            m_CPF = value
        End Set
    End Property
    Private m_CPF As String

    Public Function ShouldSerializeCPF() As Boolean
        Return Not CPF Is Nothing
    End Function

    Public Property xNome As String
        Get
            Return m_xNome
        End Get
        Set(value As String)
            m_xNome = value
        End Set
    End Property
    Private m_xNome As String

    Public Function ShouldSerializexNome() As Boolean
        Return Not xNome Is Nothing
    End Function

    Public Property IE As String
        Get
            Return m_IE
        End Get
        Set(value As String)
            m_IE = value
        End Set
    End Property
    Private m_IE As String

    ''' <summary>
    ''' IE is the only property in this class that is also dropped when empty. With IE = "" this
    ''' returns False and no IE element is written, while xNome = "" would still produce an empty
    ''' xNome element. A caller that fills IE from a blank input field therefore gets no IE element
    ''' at all.
    ''' </summary>
    Public Function ShouldSerializeIE() As Boolean
        Return Not IE Is Nothing AndAlso IE <> String.Empty
    End Function

    Public Property xEnder As String
        Get
            Return m_xEnder
        End Get
        Set(value As String)
            m_xEnder = value
        End Set
    End Property
    Private m_xEnder As String

    ''' <summary>
    ''' xEnder, xMun and UF use the same null-only check as xNome, so an empty string is written as
    ''' an empty element.
    ''' </summary>
    Public Function ShouldSerializexEnder() As Boolean
        Return Not xEnder Is Nothing
    End Function

    Public Property xMun As String
        Get
            Return m_xMun
        End Get
        Set(value As String)
            m_xMun = value
        End Set
    End Property
    Private m_xMun As String

    Public Function ShouldSerializexMun() As Boolean
        Return Not xMun Is Nothing
    End Function

    Public Property UF As String
        Get
            Return m_UF
        End Get
        Set(value As String)
            m_UF = value
        End Set
    End Property
    Private m_UF As String

    Public Function ShouldSerializeUF() As Boolean
        Return Not UF Is Nothing
    End Function
End Class

''' <summary>
''' Has no ShouldSerialize methods, so the serializer writes each string property whenever it has a
''' value, and an empty string becomes an empty element.
''' </summary>
Public Class veicTransp
    Public Property placa As String
        Get
            Return m_placa
        End Get
        Set(value As String)
            m_placa = value
        End Set
    End Property
    Private m_placa As String

    Public Property UF As String
        Get
            Return m_UF
        End Get
        Set(value As String)
            m_UF = value
        End Set
    End Property
    Private m_UF As String

    Public Property RNTC As String
        Get
            Return m_RNTC
        End Get
        Set(value As String)
            m_RNTC = value
        End Set
    End Property
    Private m_RNTC As String
End Class

''' <summary>
''' The Decimal properties cannot be Nothing and have no ShouldSerialize methods, so all four are
''' always written once a retTransp is attached to transp. An amount that was never set is written
''' as 0.
''' </summary>
Public Class retTransp
    Public Property vServ As Decimal
        Get
            Return m_vServ
        End Get
        Set(value As Decimal)
            m_vServ = value
        End Set
    End Property
    Private m_vServ As Decimal

    Public Property vBCRet As Decimal
        Get
            Return m_vBCRet
        End Get
        Set(value As Decimal)
            m_vBCRet = value
        End Set
    End Property
    Private m_vBCRet As Decimal

    Public Property pICMSRet As Decimal
        Get
            Return m_pICMSRet
        End Get
        Set(value As Decimal)
            m_pICMSRet = value
        End Set
    End Property
    Private m_pICMSRet As Decimal

    Public Property vICMSRet As Decimal
        Get
            Return m_vICMSRet
        End Get
        Set(value As Decimal)
            m_vICMSRet = value
        End Set
    End Property
    Private m_vICMSRet As Decimal

    ''' <summary>
    ''' CFOP and cMunFG are strings, so unlike the amounts above they can be left unset.
    ''' </summary>
    Public Property CFOP As String
        Get
            Return m_CFOP
        End Get
        Set(value As String)
            m_CFOP = value
        End Set
    End Property
    Private m_CFOP As String

    Public Property cMunFG As String
        Get
            Return m_cMunFG
        End Get
        Set(value As String)
            m_cMunFG = value
        End Set
    End Property
    Private m_cMunFG As String
End Class


''' <summary>
''' The root attribute only takes effect when a Signature is serialized as the top-level object. In
''' that case the outer element is named Signature and placed in the XML signature namespace given
''' here.
''' </summary>
<System.Xml.Serialization.XmlRootAttribute(ElementName:="Signature", [Namespace]:="http://www.w3.org/2000/09/xmldsig#", DataType:="string")>
Public Class Signature
    Public Property SignedInfo As SignedInfo
        Get
            Return m_SignedInfo
        End Get
        Set(value As SignedInfo)
            m_SignedInfo = value
        End Set
    End Property
    Private m_SignedInfo As SignedInfo

    ''' <summary>
    ''' SignatureValue is a plain string, so the caller must supply the signature value already
    ''' encoded as text.
    ''' </summary>
    Public Property SignatureValue As String
        Get
            Return m_SignatureValue
        End Get
        Set(value As String)
            m_SignatureValue = value
        End Set
    End Property
    Private m_SignatureValue As String

    Public Property KeyInfo As KeyInfo
        Get
            Return m_KeyInfo
        End Get
        Set(value As KeyInfo)
            m_KeyInfo = value
        End Set
    End Property
    Private m_KeyInfo As KeyInfo
End Class

''' <summary>
''' Groups the canonicalization method, the signature method and the single Reference in the order
''' they are declared, below the Signature element.
''' </summary>
Public Class SignedInfo
    Public Property CanonicalizationMethod As CanonicalizationMethod
        Get
            Return m_CanonicalizationMethod
        End Get
        Set(value As CanonicalizationMethod)
            m_CanonicalizationMethod = value
        End Set
    End Property
    Private m_CanonicalizationMethod As CanonicalizationMethod

    Public Property SignatureMethod As SignatureMethod
        Get
            Return m_SignatureMethod
        End Get
        Set(value As SignatureMethod)
            m_SignatureMethod = value
        End Set
    End Property
    Private m_SignatureMethod As SignatureMethod

    Public Property Reference As Reference
        Get
            Return m_Reference
        End Get
        Set(value As Reference)
            m_Reference = value
        End Set
    End Property
    Private m_Reference As Reference
End Class

Public Class SignatureMethod
    ''' <summary>
    ''' XmlAttribute makes Algorithm an attribute on the SignatureMethod element instead of a child
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttribute()>
    Public Property Algorithm As String
        Get
            Return m_Algorithm
        End Get
        Set(value As String)
            m_Algorithm = value
        End Set
    End Property
    Private m_Algorithm As String
End Class

Public Class Transforms
    ''' <summary>
    ''' Because XmlElement is applied to a list, the serializer writes each item as its own sibling
    ''' element directly inside Transforms, with no extra wrapper element for the list. The list is
    ''' never created here, so the caller must assign one before adding items.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("")>
    Public Property Transform As List(Of Transform)
        Get
            Return m_Transform
        End Get
        Set(value As List(Of Transform))
            m_Transform = value
        End Set
    End Property
    Private m_Transform As List(Of Transform)
End Class

Public Class Transform
    ''' <summary>
    ''' Algorithm is written as an attribute of each Transform element, the same way as in
    ''' SignatureMethod.
    ''' </summary>
    <System.Xml.Serialization.XmlAttribute()>
    Public Property Algorithm As String
        Get
            Return m_Algorithm
        End Get
        Set(value As String)
            m_Algorithm = value
        End Set
    End Property
    Private m_Algorithm As String
End Class

''' <summary>
''' Holds three child objects that are written as elements only when they are assigned. A totals
''' object left as Nothing is simply absent from the output.
''' </summary>
Public Class total
    Public Property ICMSTot As ICMSTot
        Get
            Return m_ICMSTot
        End Get
        Set(value As ICMSTot)
            m_ICMSTot = value
        End Set
    End Property
    Private m_ICMSTot As ICMSTot

    Public Property ISSQNTot As ISSQNtot
        Get
            Return m_ISSQNtot
        End Get
        Set(value As ISSQNtot)
            m_ISSQNtot = value
        End Set
    End Property
    Private m_ISSQNtot As ISSQNtot

    Public Property RetTrib As retTrib
        Get
            Return m_retTrib
        End Get
        Set(value As retTrib)
            m_retTrib = value
        End Set
    End Property
    Private m_retTrib As retTrib
End Class

Public Class transp
    ''' <summary>
    ''' modFrete is kept as a string, so the serializer writes whatever text is assigned without
    ''' checking it.
    ''' </summary>
    Public Property modFrete As String
        Get
            Return m_modFrete
        End Get
        Set(value As String)
            m_modFrete = value
        End Set
    End Property
    Private m_modFrete As String

    ''' <summary>
    ''' Each nested object property in transp has the same name as its type, so the child element
    ''' takes that name. One left as Nothing produces no element, which is how a document without,
    ''' for example, vehicle data is built.
    ''' </summary>
    Public Property transporta As transporta
        Get
            Return m_transporta
        End Get
        Set(value As transporta)
            m_transporta = value
        End Set
    End Property
    Private m_transporta As transporta

    Public Property retTransp As retTransp
        Get
            Return m_retTransp
        End Get
        Set(value As retTransp)
            m_retTransp = value
        End Set
    End Property
    Private m_retTransp As retTransp

    Public Property veicTransp As veicTransp
        Get
            Return m_veicTransp
        End Get
        Set(value As veicTransp)
            m_veicTransp = value
        End Set
    End Property
    Private m_veicTransp As veicTransp

    Public Property reboque As reboque
        Get
            Return m_reboque
        End Get
        Set(value As reboque)
            m_reboque = value
        End Set
    End Property
    Private m_reboque As reboque

    Public Property vol As vol
        Get
            Return m_vol
        End Get
        Set(value As vol)
            m_vol = value
        End Set
    End Property
    Private m_vol As vol
End Class
#End Region
