''' <summary>
''' Holds a name and a city. Both setters are private and only the constructor writes them, so a
''' Merchant keeps its values after creation.
''' </summary>
Public Class Merchant
    Private _Name As String
    Private _City As String

    Public Sub New(_name As String, _city As String)
        Name = _name
        City = _city
    End Sub

    Public Property Name As String
        Get
            Return _Name
        End Get
        Private Set(value As String)
            _Name = value
        End Set
    End Property

    Public Property City As String
        Get
            Return _City
        End Get
        Private Set(value As String)
            _City = value
        End Set
    End Property
End Class
