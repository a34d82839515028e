Public Class StaticPayload
    Inherits Payload1

    Public Sub New(_pixKey As String, _txId As String, _merchant As Merchant, Optional _amount As String = Nothing, Optional _description As String = "")
        MyBase.New()
        PixKey = _pixKey
        Description = _description
        Merchant = _merchant
        TxId = _txId
        Amount = _amount
    End Sub

End Class
