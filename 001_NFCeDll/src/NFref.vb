''' <summary>
''' Holds up to three kinds of reference, a refNFe string plus refNF and refECF objects, with no
''' check that only one is set; any member left Nothing is omitted when serialized.
''' </summary>
Public Class NFref
    Public Property refNFe() As String
        Get
            Return _refNFe
        End Get
        Set(value As String)
            _refNFe = value
        End Set
    End Property

    Private _refNFe As String

    Public Property refNF() As refNF
        Get
            Return _refNF
        End Get
        Set(value As refNF)
            _refNF = value
        End Set
    End Property

    Private _refNF As refNF

    Public Property refECF() As refECF
        Get
            Return _refECF
        End Get
        Set(value As refECF)
            _refECF = value
        End Set
    End Property

    Private _refECF As refECF
End Class
