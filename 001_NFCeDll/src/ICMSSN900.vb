''' <summary>
''' Holds a set of string codes and decimal amounts with no logic of its own; the Decimal?
''' properties can be left as Nothing, while the plain Decimal properties default to zero when
''' unset.
''' </summary>
Public Class ICMSSN900
    Public Property orig As String
    Public Property CSOSN As String
    Public Property modBC As String
    Public Property pRedBC As Decimal?
    Public Property vBC As Decimal
    Public Property pICMS As Decimal
    Public Property vICMS As Decimal
    Public Property modBCST As String
    Public Property pMVAST As Decimal?
    Public Property pRedBCST As Decimal?
    Public Property vBCST As Decimal?
    Public Property pICMSST As Decimal?
    Public Property vICMSST As Decimal?
    Public Property pCredSN As Decimal
    Public Property vCredICMSSN As Decimal
End Class
