Public Class det
    <Xml.Serialization.XmlAttributeAttribute()>
    Public Property nItem As String

    Public Property prod As prod

    Public Property imposto As imposto

    Public Property infAdProd As String

    ''' <summary>
    ''' Both objects are created up front, so prod and imposto always serialize.
    ''' </summary>
    Public Sub New()
        Me.prod = New prod
        Me.imposto = New imposto
    End Sub

End Class
