''' <summary>
''' Returns the given number plus one, so 41 yields 42.
''' </summary>
Public Class NumeracaoNFe
    Public Shared Function GerarNumeroNFe(NumeroNFe As Integer) As Integer

        Return NumeroNFe + 1

    End Function

End Class
