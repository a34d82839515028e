Public Class NumeracaoNFe
    Public Shared Function GerarNumeroNFe(NumeroNFe As Integer) As Integer

        Dim NumNumeracao As Integer
        ' For example, 41 gives 42; Integer.MaxValue throws OverflowException when overflow checks
        ' are on.
        NumNumeracao = NumeroNFe + 1
        Return NumNumeracao

    End Function

End Class
