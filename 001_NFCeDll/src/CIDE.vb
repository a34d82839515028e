''' <summary>
''' Holds three decimal amounts and no logic; comb creates one in its constructor.
''' </summary>
Public Class CIDE
    Public Property qBCProd As Decimal
    Public Property vAliqProd As Decimal
    Public Property vCIDE As Decimal

End Class
