''' <summary>
''' Plain data holders with no logic: IPI keeps several string codes and two alternative sub-blocks,
''' IPITrib with a CST and decimal amounts and IPINT with a CST alone. Both sub-blocks start as
''' Nothing, and XmlSerializer writes no element for a reference left Nothing, so whichever one the
''' caller assigns is the one that appears in the output.
''' </summary>
Public Class IPI
    Public Property clEnq() As String
        Get
            Return _clEnq
        End Get
        Set(value As String)
            _clEnq = value
        End Set
    End Property

    Private _clEnq As String

    Public Property CNPJProd() As String
        Get
            Return _CNPJProd
        End Get
        Set(value As String)
            _CNPJProd = value
        End Set
    End Property

    Private _CNPJProd As String

    Public Property cSelo() As String
        Get
            Return _cSelo
        End Get
        Set(value As String)
            _cSelo = value
        End Set
    End Property

    Private _cSelo As String

    Public Property qSelo() As String
        Get
            Return _qSelo
        End Get
        Set(value As String)
            _qSelo = value
        End Set
    End Property

    Private _qSelo As String

    Public Property cEnq() As String
        Get
            Return _cEnq
        End Get
        Set(value As String)
            _cEnq = value
        End Set
    End Property

    Private _cEnq As String

    Public Property IPITrib() As IPITrib
        Get
            Return _IPITrib
        End Get
        Set(value As IPITrib)
            _IPITrib = value
        End Set
    End Property

    Private _IPITrib As IPITrib

    ' *** Carregado apenas 1 ***
    Public Property IPINT() As IPINT
        Get
            Return _IPINT
        End Get
        Set(value As IPINT)
            _IPINT = value
        End Set
    End Property

    Private _IPINT As IPINT
End Class

Public Class IPINT
    Public Property CST() As String
        Get
            Return _CST
        End Get
        Set(value As String)
            _CST = value
        End Set
    End Property

    Private _CST As String
End Class

''' <summary>
''' Its three plain Decimal members vBC, pIPI and vIPI default to 0 and are always written, so an
''' unset value serializes as 0 rather than being left out.
''' </summary>
Public Class IPITrib

    Public Property CST() As String
        Get
            Return _CST
        End Get
        Set(value As String)
            _CST = value
        End Set
    End Property

    Private _CST As String

    Public Property vBC() As Decimal
        Get
            Return _vBC
        End Get
        Set(value As Decimal)
            _vBC = value
        End Set
    End Property

    Private _vBC As Decimal

    Public Property qUnid() As Nullable(Of Decimal)
        Get
            Return _qUnid
        End Get
        Set(value As Nullable(Of Decimal))
            _qUnid = value
        End Set
    End Property

    Private _qUnid As Nullable(Of Decimal)

    ''' <summary>
    ''' XmlSerializer checks this before writing qUnid; returning False when the value is Nothing
    ''' keeps the element out entirely, where otherwise an element marked xsi:nil would be written.
    ''' Example: with qUnid = Nothing and vUnid = 2.5, vUnid is written and qUnid is not.
    ''' </summary>
    Public Function ShouldSerializeqUnid() As Boolean
        Return qUnid.HasValue
    End Function

    Public Property vUnid() As Nullable(Of Decimal)
        Get
            Return _vUnid
        End Get
        Set(value As Nullable(Of Decimal))
            _vUnid = value
        End Set
    End Property

    Private _vUnid As Nullable(Of Decimal)

    ''' <summary>
    ''' The same rule applies to vUnid: the element appears only once a value has been assigned, and
    ''' an explicit 0 counts as a value.
    ''' </summary>
    Public Function ShouldSerializevUnid() As Boolean
        Return vUnid.HasValue
    End Function

    Public Property pIPI() As Decimal
        Get
            Return _pIPI
        End Get
        Set(value As Decimal)
            _pIPI = value
        End Set
    End Property
    Private _pIPI As Decimal

    Public Property vIPI() As Decimal
        Get
            Return _vIPI
        End Get
        Set(value As Decimal)
            _vIPI = value
        End Set
    End Property

    Private _vIPI As Decimal

End Class
