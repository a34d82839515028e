''' <summary>
''' Aviso de espera mostrado enquanto as consultas demoradas rodam (texto em Label1).
''' </summary>
Public Class TabProcessamento

End Class
