' Describes one item of the det list: its prod and imposto children, optional infAdProd text, and
' nItem, which is written as an XML attribute.
Imports System.Xml.Serialization

Public Class det
	''' <summary>
	''' Creating both children here means a new det never starts with a Nothing prod or imposto, so
	''' callers can set their fields straight away.
	''' </summary>
	Public Sub New()
		Me.prod = New prod
		Me.imposto = New imposto
	End Sub

	Private _prod As prod
	Public Property prod() As prod
		Get
			Return _prod
		End Get
		Set(ByVal value As prod)
			_prod = value
		End Set
	End Property

	Private _imposto As imposto
	Public Property imposto() As imposto
		Get
			Return _imposto
		End Get
		Set(ByVal value As imposto)
			_imposto = value
		End Set
	End Property

	Private _infAdProd As String
	Public Property infAdProd() As String
		Get
			Return _infAdProd
		End Get
		Set(ByVal value As String)
			_infAdProd = value
		End Set
	End Property

	<XmlAttribute(AttributeName:="nItem")>
	Public Property nItem() As String
		Get
			Return _nItem
		End Get
		Set(ByVal value As String)
			_nItem = value
		End Set
	End Property
	<XmlIgnore()>
	Private _nItem As String
End Class
