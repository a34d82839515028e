''' <summary>
''' Three string properties with no logic or serialization attributes.
''' </summary>
Public Class compra
    Public Property xNEmp As String
    Public Property xPed As String
    Public Property xCont As String

End Class
