''' <summary>
''' Versao serializes as an attribute; the five string fields become child elements, and
''' XmlSerializer omits any left Nothing.
''' </summary>
Public Class detEvento
    <Xml.Serialization.XmlAttributeAttribute()>
    Public Property versao As String

    Public Property descEvento As String

    Public Property nProt As String

    Public Property xJust As String

    Public Property xCorrecao As String

    Public Property xCondUso As String

End Class
