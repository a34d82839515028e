''' <summary>
''' Pairs a string nRec with an Integer tMed; tMed is 0 when not supplied.
''' </summary>
Public Class infRec
    Public Property nRec() As String
        Get
            Return _nRec
        End Get
        Set(value As String)
            _nRec = value
        End Set
    End Property

    Private _nRec As String

    Public Property tMed() As Integer
        Get
            Return _tMed
        End Get
        Set(value As Integer)
            _tMed = value
        End Set
    End Property

    Private _tMed As Integer
End Class
