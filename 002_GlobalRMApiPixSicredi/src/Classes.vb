' Models Pix charge data as it arrives in JSON and turns it into a payload object. CobrancaStatica
' maps the API fields, with Valor1 holding the amount as text. The ToPayload extension copies the
' key, amount and payer request into a StaticPayloadStatico, together with a transaction id and
' Merchant supplied by the caller. In the payload classes most properties have protected setters,
' so their values are fixed in subclass constructors.
Imports Newtonsoft.Json

Public Class Merchant

    Private _Name As String
    Private _City As String

    Public Property Name As String
        Get
            Return _Name
        End Get
        Private Set(value As String)
            _Name = value
        End Set
    End Property

    Public Property City As String
        Get
            Return _City
        End Get
        Private Set(value As String)
            _City = value
        End Set
    End Property

    ''' <summary>
    ''' VB is case-insensitive, so inside this constructor the parameters _name and _city hide the
    ''' fields _Name and _City. Assigning through the properties is what reaches the fields.
    ''' </summary>
    Sub New(ByVal _name As String,
            ByVal _city As String)
        Name = _name
        City = _city
    End Sub

End Class

Public Class CobrancaStatica

    <JsonProperty("chave")>
    Public Property Chave As String

    <JsonProperty("solicitacaoPagador")>
    Public Property SolicitacaoPagador As String


    <JsonProperty("infoAdicionais")>
    Public Property InfoAdicionais As List(Of InfoAdicional)


    <JsonProperty("valor")>
    Public Property Valor As Valor1


    ''' <summary>
    ''' Only the key is set here. SolicitacaoPagador, InfoAdicionais and Valor stay Nothing until
    ''' assigned.
    ''' </summary>
    Sub New(ByVal _chave As String)
        Chave = _chave
    End Sub

End Class

Module CobrancaExtention

    ''' <summary>
    ''' Converte a resposta da API para seu payload correspondente.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Function ToPayload(ByVal cobranca As CobrancaStatica,
                       ByVal txId As String,
                       ByVal merchant As Merchant) As PayloadStatico

        ' When Valor is absent, the null-conditional access passes Nothing as the amount.
        ' SolicitacaoPagador is passed explicitly, so a missing payer request leaves Description
        ' as Nothing, not the constructor's default empty string.
        Return New StaticPayloadStatico(cobranca.Chave, txId, merchant, cobranca?.Valor?.Original, cobranca?.SolicitacaoPagador)

    End Function
End Module


Public Class InfoAdicional
    <JsonProperty("nome")>
    Public Property Nome As String

    <JsonProperty("valor")>
    Public Property Valor As String
End Class

Public Class PayloadStatico

    ''' <summary>
    ''' Outside code can read these protected-set properties, but only a derived class such as
    ''' StaticPayloadStatico can assign them.
    ''' </summary>
    Private _Merchant As Merchant

    Public Property Merchant As Merchant
        Get
            Return _Merchant
        End Get
        Protected Set(value As Merchant)
            _Merchant = value
        End Set
    End Property

    Private _PixKey As String

    Public Property PixKey As String
        Get
            Return _PixKey
        End Get
        Protected Set(value As String)
            _PixKey = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the neighbouring properties, Description and Amount have public setters, so callers
    ''' can change them after construction.
    ''' </summary>
    Public Property Description As String

    Private _TxId As String

    Public Property TxId As String
        Get
            Return _TxId
        End Get
        Protected Set(value As String)
            _TxId = value
        End Set
    End Property

    Public Property Amount As String

    Private _Url As String
    Public Property Url As String
        Get
            Return _Url
        End Get
        Protected Set(value As String)
            _Url = value
        End Set
    End Property


    Private _UniquePayment As Boolean

    Public Property UniquePayment As Boolean
        Get
            Return _UniquePayment
        End Get
        Protected Set(value As Boolean)
            _UniquePayment = value
        End Set
    End Property

    Sub New()

    End Sub

End Class

Public Class StaticPayloadStatico
    Inherits PayloadStatico
    ''' <summary>
    ''' If omitted, Amount defaults to Nothing and Description to an empty string. Url and
    ''' UniquePayment are not assigned here, so they keep Nothing and False.
    ''' </summary>
    Sub New(ByVal _pixKey As String,
            ByVal _txId As String,
            ByVal _merchant As Merchant,
            Optional ByVal _amount As String = Nothing,
            Optional ByVal _description As String = "")

        PixKey = _pixKey
        Description = _description
        Me.Merchant = _merchant
        TxId = _txId
        Amount = _amount
    End Sub
End Class

Public Class Valor1

    <JsonProperty("original")>
    Public Property Original As String

    <JsonIgnore>
    Public ReadOnly Property ToDecimal As Decimal
        Get
            ' Parses with the invariant culture, so Original uses a dot as decimal separator. Throws
            ' when Original is Nothing or not numeric.
            Return Decimal.Parse(Original, System.Globalization.CultureInfo.InvariantCulture)
        End Get
    End Property

    <JsonIgnore>
    Public ReadOnly Property Display As String
        Get
            ' Uses the current culture's currency pattern. For example, Original "1234.5" parses
            ' to 1234.5 and shows as "R$ 1.234,50" under pt-BR. Any parse exception from ToDecimal
            ' surfaces here too.
            Return ToDecimal.ToString("C") ' Transforma em Moeda
        End Get
    End Property

End Class

#Region "Payload"

''' <summary>
''' Has the same members and protected setters as PayloadStatico but does not derive from it, so one
''' cannot be used where the other is expected.
''' </summary>
Public Class Payload
    Private _Merchant As Merchant

    Public Property Merchant As Merchant
        Get
            Return _Merchant
        End Get
        Protected Set(value As Merchant)
            _Merchant = value
        End Set
    End Property

    Private _PixKey As String

    Public Property PixKey As String
        Get
            Return _PixKey
        End Get
        Protected Set(value As String)
            _PixKey = value
        End Set
    End Property

    Public Property Description As String

    Private _TxId As String

    Public Property TxId As String
        Get
            Return _TxId
        End Get
        Protected Set(value As String)
            _TxId = value
        End Set
    End Property

    Public Property Amount As String

    Private _Url As String
    Public Property Url As String
        Get
            Return _Url
        End Get
        Protected Set(value As String)
            _Url = value
        End Set
    End Property


    Private _UniquePayment As Boolean

    Public Property UniquePayment As Boolean
        Get
            Return _UniquePayment
        End Get
        Protected Set(value As Boolean)
            _UniquePayment = value
        End Set
    End Property

    Sub New()

    End Sub

End Class
#End Region
