' XmlSerializer root for an inutNFe element, with versao as an attribute, an infInutEnv body and
' an optional Signature.
Imports System.Xml.Serialization

<System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.portalfiscal.inf.br/nfe", DataType:="string", ElementName:="inutNFe")> _
Public Class inutNFe

    Private _versao As String
    Private _infInut As infInutEnv
    Private _Signature As Signature

    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property versao() As String
        Get
            Return Me._versao
        End Get
        Set(value As String)
            Me._versao = value
        End Set
    End Property

    Public Property infInut() As infInutEnv
        Get
            Return Me._infInut
        End Get
        Set(value As infInutEnv)
            Me._infInut = value
        End Set
    End Property

    ''' <summary>
    ''' This attribute writes Signature in the XML-DSig namespace, while infInut stays in the root
    ''' namespace; if Signature is left Nothing, it is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>
    Public Property Signature() As Signature
        Get
            Return Me._Signature
        End Get
        Set(value As Signature)
            Me._Signature = value
        End Set
    End Property

    ''' <summary>
    ''' Only infInut is created here.
    ''' </summary>
    Public Sub New()
        Me.infInut = New infInutEnv
    End Sub
End Class
