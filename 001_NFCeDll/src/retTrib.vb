''' <summary>
''' Retenções de tributos (grupo W23), inside total.
''' </summary>
Public Class retTrib
    Public Property vRetPIS As Decimal
    Public Property vRetCOFINS As Decimal
    Public Property vRetCSLL As Decimal
    Public Property vBCIRRF As Decimal
    Public Property vIRRF As Decimal
    Public Property vBCRetPrev As Decimal
    Public Property vRetPrev As Decimal
End Class
