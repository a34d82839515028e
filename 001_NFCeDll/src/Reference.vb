' Models a signature Reference element: URI serializes as an attribute, the rest as child
' elements.
#Region "Reference Signature"
Public Class Reference
    Public Property Transforms As List(Of Transform)
    Public Property DigestMethod As DigestMethod
    Public Property DigestValue As String
    <System.Xml.Serialization.XmlAttribute()> _
    Public Property URI As String
End Class
#End Region
