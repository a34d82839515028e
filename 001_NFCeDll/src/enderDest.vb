''' <summary>
''' Holds the recipient address used by dest.enderDest. xCpl is written only when it is not Nothing,
''' and fone is written only when it has at least 8 characters.
''' </summary>
Public Class enderDest
	Public Property xLgr() As String
	Public Property nro() As String

	Private _xCpl As String
	Private Function ShouldSerializexCpl() As Boolean
		Return _xCpl IsNot Nothing
	End Function
	Public Property xCpl() As String
		Get
			Return _xCpl
		End Get
		Set(ByVal value As String)
			_xCpl = value
		End Set
	End Property

	Public Property xBairro() As String
	Public Property cMun() As String
	Public Property xMun() As String
	Public Property UF() As String
	Public Property CEP() As String
	Public Property cPais() As String
	Public Property xPais() As String

	''' <summary>
	''' Because fone starts as an empty string, an unset phone is never serialized. A 7-character
	''' value such as "3333123" is also left out, while "33331234" is written.
	''' </summary>
	Private _fone As String = String.Empty
	Public Function ShouldSerializefone() As Boolean
		Return _fone IsNot Nothing AndAlso _fone <> String.Empty AndAlso _fone.Length >= 8
	End Function
	Public Property fone() As String
		Get
			Return _fone
		End Get
		Set(ByVal value As String)
			_fone = value
		End Set
	End Property

End Class
