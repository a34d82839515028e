''' <summary>
''' Totais referentes ao ICMS (grupo W02). The property order is the element order of the layout.
''' </summary>
Public Class ICMSTot
    Public Property vBC As Decimal
    Public Property vICMS As Decimal
    Public Property vICMSDeson As Decimal
    Public Property vBCST As Decimal
    Public Property vST As Decimal
    Public Property vProd As Decimal
    Public Property vFrete As Decimal
    Public Property vSeg As Decimal
    Public Property vDesc As Decimal
    Public Property vII As Decimal
    Public Property vIPI As Decimal
    Public Property vPIS As Decimal
    Public Property vCOFINS As Decimal
    Public Property vOutro As Decimal
    Public Property vNF As Decimal
    Public Property vTotTrib As Decimal
End Class
