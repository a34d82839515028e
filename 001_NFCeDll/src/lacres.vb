''' <summary>
''' Holds a single string nLacre and has no logic.
''' </summary>
Public Class lacres
    Public Property nLacre() As String
        Get
            Return _nLacre
        End Get
        Set(value As String)
            _nLacre = value
        End Set
    End Property

    Private _nLacre As String
End Class
