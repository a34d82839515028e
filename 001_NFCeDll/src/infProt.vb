''' <summary>
''' Holds string identifiers, a Date dhRecbto, an Integer cStat, a string xMotivo and an optional
''' Signature as plain properties with no logic.
''' </summary>
Public Class infProt
    ''' <summary>
    ''' Unlike the Id on infNFe, this Id carries no XmlAttribute marker, so XmlSerializer reads and
    ''' writes it as a child element, not as an attribute.
    ''' </summary>
    Public Property Id() As String
        Get
            Return _Id
        End Get
        Set(value As String)
            _Id = value
        End Set
    End Property

    Private _Id As String

    Public Property tpAmb() As String
        Get
            Return _tpAmb
        End Get
        Set(value As String)
            _tpAmb = value
        End Set
    End Property

    Private _tpAmb As String

    Public Property verAplic() As String
        Get
            Return _verAplic
        End Get
        Set(value As String)
            _verAplic = value
        End Set
    End Property

    Private _verAplic As String

    Public Property chNFe() As String
        Get
            Return _chNFe
        End Get
        Set(value As String)
            _chNFe = value
        End Set
    End Property

    Private _chNFe As String

    ''' <summary>
    ''' A plain Date that is not nullable, so an unset value is Date.MinValue and would still be
    ''' written; there is no way to mark it absent.
    ''' </summary>
    Public Property dhRecbto() As Date
        Get
            Return _dhRecbto
        End Get
        Set(value As Date)
            _dhRecbto = value
        End Set
    End Property

    Private _dhRecbto As Date

    Public Property nProt() As String
        Get
            Return _nProt
        End Get
        Set(value As String)
            _nProt = value
        End Set
    End Property

    Private _nProt As String

    Public Property digVal() As String
        Get
            Return _digVal
        End Get
        Set(value As String)
            _digVal = value
        End Set
    End Property

    Private _digVal As String

    ''' <summary>
    ''' An Integer that defaults to 0, so a freshly created object cannot be told apart from one
    ''' whose cStat was set to 0.
    ''' </summary>
    Public Property cStat() As Integer
        Get
            Return _cStat
        End Get
        Set(value As Integer)
            _cStat = value
        End Set
    End Property

    Private _cStat As Integer

    Public Property xMotivo() As String
        Get
            Return _xMotivo
        End Get
        Set(value As String)
            _xMotivo = value
        End Set
    End Property

    Private _xMotivo As String

    Public Property Signature() As Signature
        Get
            Return _Signature
        End Get
        Set(value As Signature)
            _Signature = value
        End Set
    End Property

    Private _Signature As Signature
End Class
