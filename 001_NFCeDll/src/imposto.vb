''' <summary>
''' Tributos incidentes no item (grupo M). vTotTrib is written only when not zero.
''' </summary>
Public Class imposto
    Public Property vTotTrib As Decimal
    Public Property ICMS As ICMS
    Public Property IPI As IPI
    Public Property PIS As PIS
    Public Property PISST As PISST
    Public Property COFINS As COFINS
    Public Property COFINSST As COFINSST
    Public Property ISSQN As ISSQN

    Public Function ShouldSerializevTotTrib() As Boolean
        Return vTotTrib <> 0
    End Function

    ''' <summary>
    ''' ICMS exists from the start, since FuncoesNFe.GetIcms reads its groups without a null check.
    ''' </summary>
    Public Sub New()
        Me.ICMS = New ICMS
    End Sub
End Class
