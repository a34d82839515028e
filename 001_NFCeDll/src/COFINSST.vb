''' <summary>
''' Five decimal amounts with no CST field and no behaviour.
''' </summary>
Public Class COFINSST
    Public Property vBC As Decimal
    Public Property pCOFINS As Decimal
    Public Property qBCProd As Decimal
    Public Property vAliqProd As Decimal
    Public Property vCOFINS As Decimal

End Class
