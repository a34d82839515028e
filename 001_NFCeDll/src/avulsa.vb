''' <summary>
''' Eleven string properties and no logic; every field, including any numeric or date-like value, is
''' kept as text without validation.
''' </summary>
Public Class avulsa
    Public Property CNPJ As String
    Public Property xOrgao As String

    Public Property matr As String
    Public Property xAgente As String
    Public Property fone As String
    Public Property UF As String
    Public Property nDAR As String
    Public Property dEmi As String
    Public Property vDAR As String
    Public Property repEmi As String
    Public Property dPag As String
End Class
