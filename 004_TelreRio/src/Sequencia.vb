''' <summary>
''' Returns NumeroNFe plus one, so 41 yields 42.
''' </summary>
Public Class Sequencia
    Shared Function GerarSeq(NumeroNFe As Integer) As Integer
        Return NumeroNFe + 1
    End Function

End Class
