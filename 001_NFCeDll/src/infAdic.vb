''' <summary>
''' Informações adicionais (grupo Z). Empty texts are not written.
''' </summary>
Public Class infAdic
    Public Property infAdFisco As String
    Public Property infCpl As String

    Public Function ShouldSerializeinfAdFisco() As Boolean
        Return Not String.IsNullOrWhiteSpace(infAdFisco)
    End Function
    Public Function ShouldSerializeinfCpl() As Boolean
        Return Not String.IsNullOrWhiteSpace(infCpl)
    End Function
End Class
