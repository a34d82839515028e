''' <summary>
''' Holds tPag, a decimal vPag and an optional card, which XmlSerializer leaves out of the XML when
''' card is Nothing, via ShouldSerializecard.
''' </summary>
Public Class DetPag
	Public Property tPag As String
	Public Property vPag As Decimal

	Private _card As card
	Public Property card() As card
		Get
			Return _card
		End Get
		Set(ByVal value As card)
			_card = value
		End Set
	End Property
	Public Function ShouldSerializecard() As Boolean
		Return card IsNot Nothing
	End Function

End Class
