''' <summary>
''' Builds a Payload1 from a transaction id, merchant and URL, leaving PixKey unset; amount defaults
''' to Nothing, description to empty and UniquePayment to False.
''' </summary>
Public Class DynamicPayload
    Inherits Payload1

    Public Sub New(_txId As String, _merchant As Merchant, _url As String, Optional _uniquePayment As Boolean = False, Optional _amount As String = Nothing, Optional _description As String = "")
        MyBase.New()
        Description = _description
        Merchant = _merchant
        TxId = _txId
        Amount = _amount
        Url = _url
        UniquePayment = _uniquePayment
    End Sub
End Class
