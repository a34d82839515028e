''' <summary>
''' Carries one certificate value as text in a single property.
''' </summary>
Public Class X509Data
    Public Property X509Certificate() As String
End Class
