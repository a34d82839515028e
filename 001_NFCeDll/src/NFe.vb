' XmlSerializer root for an NFe element, holding the infNFe body and a Signature.
Imports System.Xml.Serialization

<XmlRoot([Namespace]:="http://www.portalfiscal.inf.br/nfe", DataType:="string", ElementName:="NFe")>
Public Class NFe

    Public Property infNFe() As infNFe
        Get
            Return Me._infNFe
        End Get
        Set(value As infNFe)
            Me._infNFe = value
        End Set
    End Property

    Public Property Signature() As Signature
        Get
            Return Me._Signature
        End Get
        Set(value As Signature)
            Me._Signature = value
        End Set
    End Property
    Private _infNFe As infNFe
    Private _Signature As Signature

    ''' <summary>
    ''' Creating infNFe, whose own constructor fills ide, emit and det, leaves a new NFe ready to
    ''' fill; Signature stays Nothing and is omitted until set.
    ''' </summary>
    Public Sub New()
        Me.infNFe = New infNFe
    End Sub
End Class
