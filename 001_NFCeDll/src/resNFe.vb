' Seven string properties with no logic; with no serialization attributes, XmlSerializer would use
' the property names as element names.
Imports System.Xml.Serialization

Public Class resNFe
    Public Property chNFe As String
    Public Property CNPJ As String
    Public Property CPF As String
    Public Property UF As String
    Public Property vNF As String
    Public Property vICMS As String
    Public Property vST As String
End Class
