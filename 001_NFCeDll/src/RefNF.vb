''' <summary>
''' Six plain string properties with no logic; [mod] is bracketed because Mod is a Visual Basic
''' keyword.
''' </summary>
Public Class refNF
    Public Property cUF As String
    Public Property AAMM As String
    Public Property CNPJ As String
    Public Property [mod] As String
    Public Property serie As String
    Public Property nNF As String
End Class
