''' <summary>
''' Serializes Algorithm as an XML attribute instead of a child element.
''' </summary>
Public Class CanonicalizationMethod
    <Xml.Serialization.XmlAttributeAttribute()> Public Property Algorithm As String
End Class
