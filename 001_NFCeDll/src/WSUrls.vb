''' <summary>
''' Holds eleven plain String properties, among them a URL and a SOAP action, on top of what
''' DataCommand supplies; none has validation or a default.
''' </summary>
Public Class WSUrls
    Inherits DataCommand
    Public Property Servico() As String
    Public Property Versao() As String
    Public Property Url() As String
    Public Property SefazAut() As String
    Public Property CodUF() As String
    Public Property UF() As String
    Public Property TpAmb() As String
    Public Property ModNF() As String
    Public Property NomeClasse() As String
    Public Property TagResultSoap() As String
    Public Property SoapAction() As String
End Class
