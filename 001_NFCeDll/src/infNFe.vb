''' <summary>
''' Holds the document body: Id and versao, followed by child blocks such as ide, emit, dest, det,
''' total, pag and infAdic, all as plain properties. The constructor creates ide, emit and an empty
''' det list so they can be filled without null checks. Every other block starts as Nothing and
''' stays out of the XML until the caller assigns it. The three list members are written inline, one
''' element per entry, and dup and pag also have ShouldSerialize methods tied to whether the list
''' exists.
''' </summary>
Public Class infNFe
    ''' <summary>
    ''' Because of XmlAttribute, Id is written on the infNFe start tag rather than as a child
    ''' element; infProt's Id has no such marker.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
Public Property Id() As String
        Get
            Return _Id
        End Get
        Set(value As String)
            _Id = value
        End Set
    End Property

    Private _Id As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
Public Property versao() As String
        Get
            Return _versao
        End Get
        Set(value As String)
            _versao = value
        End Set
    End Property

    Private _versao As String

    Public Property ide() As ide
        Get
            Return _ide
        End Get
        Set(value As ide)
            _ide = value
        End Set
    End Property

    Private _ide As ide

    Public Property emit() As emit
        Get
            Return _emit
        End Get
        Set(value As emit)
            _emit = value
        End Set
    End Property

    Private _emit As emit

    Public Property avulsa() As avulsa
        Get
            Return _avulsa
        End Get
        Set(value As avulsa)
            _avulsa = value
        End Set
    End Property

    Private _avulsa As avulsa

    Public Property dest() As dest
        Get
            Return _dest
        End Get
        Set(value As dest)
            _dest = value
        End Set
    End Property

    Private _dest As dest

    Public Property retirada() As retirada
        Get
            Return _retirada
        End Get
        Set(value As retirada)
            _retirada = value
        End Set
    End Property

    Private _retirada As retirada

    Public Property entrega() As entrega
        Get
            Return _entrega
        End Get
        Set(value As entrega)
            _entrega = value
        End Set
    End Property

    Private _entrega As entrega
    ''' <summary>
    ''' An XmlElement with an empty name makes XmlSerializer use the member name and write each
    ''' entry as its own det element directly under infNFe, with no wrapping container; a list of
    ''' two items gives two sibling det elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("")>
Public Property det() As List(Of det)
        Get
            Return _det
        End Get
        Set(value As List(Of det))
            _det = value
        End Set
    End Property

    Private _det As List(Of det)

    Public Property total() As total
        Get
            Return _total
        End Get
        Set(value As total)
            _total = value
        End Set
    End Property

    Private _total As total

    Public Property transp() As transp
        Get
            Return _transp
        End Get
        Set(value As transp)
            _transp = value
        End Set
    End Property

    Private _transp As transp

    Public Property cobr() As cobr
        Get
            Return _cobr
        End Get
        Set(value As cobr)
            _cobr = value
        End Set
    End Property

    Private _cobr As cobr
    <System.Xml.Serialization.XmlElementAttribute("")>
Public Property dup() As List(Of dup)
        Get
            Return _dup
        End Get
        Set(value As List(Of dup))
            _dup = value
        End Set
    End Property

    Private _dup As List(Of dup)

    ''' <summary>
    ''' XmlSerializer consults this before writing dup: a list that was never assigned yields False
    ''' and no dup elements, while an assigned but empty list also produces none because its entries
    ''' are written inline.
    ''' </summary>
    Public Function ShouldSerializedup() As Boolean
        Return dup IsNot Nothing
    End Function

    <System.Xml.Serialization.XmlElementAttribute("")>
Public Property pag() As List(Of pag)
        Get
            Return _pag
        End Get
        Set(value As List(Of pag))
            _pag = value
        End Set
    End Property

    Private _pag As List(Of pag)

    Public Function ShouldSerializepag() As Boolean
        Return pag IsNot Nothing
    End Function

    Public Property DetPag() As DetPag
        Get
            Return _DetPag
        End Get
        Set(value As DetPag)
            _DetPag = value
        End Set
    End Property

    Private _DetPag As DetPag

    Public Property infAdic() As infAdic
        Get
            Return _infAdic
        End Get
        Set(value As infAdic)
            _infAdic = value
        End Set
    End Property

    Private _infAdic As infAdic

    ''' <summary>
    ''' det starts as an empty list rather than Nothing, so callers can Add items straight away; if
    ''' nothing is added, no det element is written.
    ''' </summary>
    Public Sub New()
        ide = New ide
        emit = New emit
        det = New List(Of det)
    End Sub
End Class
