''' <summary>
''' Payment data for XML serialization. XmlSerializer calls ShouldSerializecard, so the card element
''' is written only when card is set.
''' </summary>
Public Class pag

    Public Property detPag() As DetPag

    Public Property vTroco() As Decimal

    Public Property tPag() As String

    Public Property card() As card
    Public Function ShouldSerializecard() As Boolean
        Return card IsNot Nothing
    End Function

End Class

Public Class card

    Public Property CNPJ() As String
    Public Property tBand() As String
    Public Property cAut() As String

End Class
