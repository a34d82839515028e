''' <summary>
''' Wraps one X509Data, which the constructor creates at once, so a new KeyInfo starts with it set
''' rather than Nothing.
''' </summary>
Public Class KeyInfo
    Public Property X509Data() As X509Data
        Get
            Return _X509Data
        End Get
        Set(value As X509Data)
            _X509Data = value
        End Set
    End Property

    Private _X509Data As X509Data


    Public Sub New()

        MyBase.New()
        Me.X509Data = New X509Data()

    End Sub
End Class
