''' <summary>
''' Holds the recipient data that GerarNFe copies into infNFe.dest, and only when xNome is not
''' empty. Each ShouldSerialize method follows the XmlSerializer convention: when it returns False,
''' the matching element is left out of the XML.
''' </summary>
Public Class dest
	Private _CNPJ As String
	''' <summary>
	''' CNPJ and CPF are dropped only when Nothing, so an empty string still produces an empty
	''' element.
	''' </summary>
	Public Function ShouldSerializeCNPJ() As Boolean
		Return CNPJ IsNot Nothing
	End Function
	Public Property CNPJ() As String
		Get
			Return _CNPJ
		End Get
		Set(ByVal value As String)
			_CNPJ = value
		End Set
	End Property

	Private _CPF As String
	Public Function ShouldSerializeCPF() As Boolean
		Return CPF IsNot Nothing
	End Function
	Public Property CPF() As String
		Get
			Return _CPF
		End Get
		Set(ByVal value As String)
			_CPF = value
		End Set
	End Property

	Private _xNome As String
	Public Property xNome() As String
		Get
			Return _xNome
		End Get
		Set(ByVal value As String)
			_xNome = value
		End Set
	End Property

	Private _ISUF As String
	Public Property ISUF() As String
		Get
			Return _ISUF
		End Get
		Set(ByVal value As String)
			_ISUF = value
		End Set
	End Property

	Private _enderDest As enderDest
	Public Property enderDest() As enderDest
		Get
			Return _enderDest
		End Get
		Set(ByVal value As enderDest)
			_enderDest = value
		End Set
	End Property

	Private _indIEDest As String
	''' <summary>
	''' indIEDest, IE and email are dropped when Nothing or empty, unlike CNPJ and CPF.
	''' </summary>
	Public Function ShouldSerializeindIEDest() As Boolean
		Return indIEDest IsNot Nothing AndAlso indIEDest <> String.Empty
	End Function
	Public Property indIEDest() As String
		Get
			Return _indIEDest
		End Get
		Set(ByVal value As String)
			_indIEDest = value
		End Set
	End Property

	Private _IE As String
	''' <summary>
	''' GerarNFe sets IE to Nothing when it is "0", empty or "ISENTO", so the element disappears in
	''' those cases. Any other value is replaced by the result of Extension.ValuesNumeric.
	''' </summary>
	Public Function ShouldSerializeIE() As Boolean
		Return IE IsNot Nothing AndAlso IE <> String.Empty
	End Function
	Public Property IE() As String
		Get
			Return _IE
		End Get
		Set(ByVal value As String)
			_IE = value
		End Set
	End Property

	Private _email As String
	Public Function ShouldSerializeemail() As Boolean
		Return email IsNot Nothing AndAlso email <> String.Empty
	End Function
	Public Property email() As String
		Get
			Return _email
		End Get
		Set(ByVal value As String)
			_email = value
		End Set
	End Property

End Class
