''' <summary>
''' Nine string properties with no logic: CNPJ and CPF, then fields from xLgr to UF, none marked
''' required.
''' </summary>
Public Class retirada
    Public Property CNPJ As String
    Public Property CPF As String

    Public Property xLgr As String
    Public Property nro As String
    Public Property xCpl As String
    Public Property xBairro As String
    Public Property cMun As String
    Public Property xMun As String
    Public Property UF As String
End Class
