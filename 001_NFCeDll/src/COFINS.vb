''' <summary>
''' Groups four variant record types as class-typed properties; all start as Nothing and nothing
''' here sets or checks them, so callers decide which to fill.
''' </summary>
Public Class COFINS
    Public Property COFINSAliq As COFINSAliq

    Public Property COFINSQtde As COFINSQtde

    Public Property COFINSNT As COFINSNT

    Public Property COFINSOutr As COFINSOutr

End Class
''' <summary>
''' COFINSAliq and COFINSOutr declare the same four members, a CST string plus three decimals.
''' </summary>
Public Class COFINSAliq
    Public Property CST As String
    Public Property vBC As Decimal
    Public Property pCOFINS As Decimal
    Public Property vCOFINS As Decimal

End Class

Public Class COFINSQtde
    Public Property CST As String
    Public Property qBCProd As Decimal
    Public Property vAliqProd As Decimal
    Public Property vCOFINS As Decimal

End Class

''' <summary>
''' Carries only a CST code, unlike the other variants, which also hold decimal amounts.
''' </summary>
Public Class COFINSNT
    Public Property CST As String

End Class
Public Class COFINSOutr

    Public Property CST As String
    Public Property vBC As Decimal
    Public Property pCOFINS As Decimal
    Public Property vCOFINS As Decimal

End Class
