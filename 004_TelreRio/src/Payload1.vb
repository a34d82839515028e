''' <summary>
''' Holds the values of a payment payload: merchant, key, transaction id, URL, a single-use flag,
''' amount and description. Most setters are Protected, so subclass constructors such as
''' StaticPayload and DynamicPayload fill them and other callers can only read them. Description and
''' Amount are auto-properties with public setters. Amount is kept as text, not as a number.
''' </summary>
Public Class Payload1

    Private _Merchant As Merchant
    Private _PixKey As String
    Private _TxId As String
    Private _Url As String
    Private _UniquePayment As Boolean

    Public Property Merchant As Merchant
        Get
            Return _Merchant
        End Get
        Protected Set(value As Merchant)
            _Merchant = value
        End Set
    End Property

    Public Property PixKey As String
        Get
            Return _PixKey
        End Get
        Protected Set(value As String)
            _PixKey = value
        End Set
    End Property

    Property Description As String

    Public Property TxId As String
        Get
            Return _TxId
        End Get
        Protected Set(value As String)
            _TxId = value
        End Set
    End Property

    Property Amount As String

    Public Property Url As String
        Get
            Return _Url
        End Get
        Protected Set(value As String)
            _Url = value
        End Set
    End Property

    Public Property UniquePayment As Boolean
        Get
            Return _UniquePayment
        End Get
        Protected Set(value As Boolean)
            _UniquePayment = value
        End Set
    End Property
End Class
