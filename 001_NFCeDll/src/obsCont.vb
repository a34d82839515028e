''' <summary>
''' Pairs two strings, xCampo and xTexto, with no logic; either one left Nothing is omitted when
''' serialized by XmlSerializer.
''' </summary>
Public Class obsCont
    Public Property xCampo() As String
        Get
            Return _xCampo
        End Get
        Set(value As String)
            _xCampo = value
        End Set
    End Property

    Private _xCampo As String

    Public Property xTexto() As String
        Get
            Return _xTexto
        End Get
        Set(value As String)
            _xTexto = value
        End Set
    End Property

    Private _xTexto As String
End Class
