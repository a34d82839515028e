' Pairs one evento with its list of retEvento replies; versao is written as an XML attribute.
Imports System.Xml.Serialization

Public Class procEventoNFe

    <XmlAttribute()> _
    Public Property versao As String

    Public Property evento() As evento

    Public Property retEvento() As List(Of retEvento)

End Class
