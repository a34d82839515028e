Imports System.Xml.Serialization

''' <summary>
''' infInut of a sent inutNFe; Id is the URI the signature references.
''' </summary>
Public Class infInutEnv
    <XmlAttribute()>
    Public Property Id As String
    Public Property tpAmb As String
    Public Property xServ As String
    Public Property cUF As String
    Public Property ano As String
    Public Property CNPJ As String
    Public Property [mod] As String
    Public Property serie As String
    Public Property nNFIni As String
    Public Property nNFFin As String
    Public Property xJust As String
End Class
