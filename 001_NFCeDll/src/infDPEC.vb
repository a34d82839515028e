Imports System.Xml.Serialization

''' <summary>
''' infDPEC of envDPEC (prior declaration in contingency); Id is the URI the signature references.
''' </summary>
Public Class infDPEC
    <XmlAttribute()>
    Public Property Id As String
End Class
