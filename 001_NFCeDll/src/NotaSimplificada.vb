''' <summary>
''' Holds plain data in two classes, adi and arma, whose properties are all Strings backed by
''' private fields, with no validation or conversion in either getter or setter. Values stay exactly
''' as the text the caller assigns, so any numeric or coded formatting is decided before assignment.
''' A fresh instance has every property set to Nothing until the caller fills it.
''' </summary>
Public Class adi
    Private _nAdicao As String
    Public Property nAdicao() As String
        Get
            Return Me._nAdicao
        End Get
        Set(ByVal value As String)
            Me._nAdicao = value
        End Set
    End Property

    Private _nSeqAdic As String
    Public Property nSeqAdic() As String
        Get
            Return Me._nSeqAdic
        End Get
        Set(ByVal value As String)
            Me._nSeqAdic = value
        End Set
    End Property

    Private _cFabricante As String
    Public Property cFabricante() As String
        Get
            Return Me._cFabricante
        End Get
        Set(ByVal value As String)
            Me._cFabricante = value
        End Set
    End Property

    ''' <summary>
    ''' vDescDI is a String, not a number, so no culture conversion happens when it is set or read.
    ''' </summary>
    Private _vDescDI As String
    Public Property vDescDI() As String
        Get
            Return Me._vDescDI
        End Get
        Set(ByVal value As String)
            Me._vDescDI = value
        End Set
    End Property

    Private _xPed As String
    Public Property xPed() As String
        Get
            Return Me._xPed
        End Get
        Set(ByVal value As String)
            Me._xPed = value
        End Set
    End Property

    Private _nItemPed As String
    Public Property nItemPed() As String
        Get
            Return Me._nItemPed
        End Get
        Set(ByVal value As String)
            Me._nItemPed = value
        End Set
    End Property


End Class
''' <summary>
''' Follows the same pattern as adi: four String properties with plain get and set, none required or
''' checked, so an unset one stays Nothing.
''' </summary>
Public Class arma
    Private _tpArma As String
    Public Property tpArma() As String
        Get
            Return Me._tpArma
        End Get
        Set(ByVal value As String)
            Me._tpArma = value
        End Set
    End Property

    Private _nSerie As String
    Public Property nSerie() As String
        Get
            Return Me._nSerie
        End Get
        Set(ByVal value As String)
            Me._nSerie = value
        End Set
    End Property

    Private _nCano As String
    Public Property nCano() As String
        Get
            Return Me._nCano
        End Get
        Set(ByVal value As String)
            Me._nCano = value
        End Set
    End Property

    Private _descr As String
    Public Property descr() As String
        Get
            Return Me._descr
        End Get
        Set(ByVal value As String)
            Me._descr = value
        End Set
    End Property
End Class
