''' <summary>
''' The constructor creates Cide, so a new instance already has a CIDE to fill in.
''' </summary>
Public Class comb

    Sub New()
        Cide = New CIDE
    End Sub

    Public Property Cide As CIDE

    Public Property cProdANP As String
    Public Property CODIF As String
    Public Property qTemp As Decimal

End Class
