Namespace NFeLib.WebService
    ''' <summary>
    ''' The addresses of one state's web services for one environment, filled by
    ''' WsAmbientesSefaz.InicializaURL, plus the state's code and the layout version.
    ''' </summary>
    Public Class ListaUrl
        Public Property UrlNfeRecepcaoEvento As String
        Public Property UrlNfeRecepcao As String
        Public Property UrlNfeRetRecepcao As String
        Public Property UrlNfeCancelamento As String
        Public Property UrlNfeInutilizacao As String
        Public Property UrlNfeConsultaProtocolo As String
        Public Property UrlNfeStatusServico As String
        Public Property UrlNfeAutorizacao As String
        Public Property UrlNfeRetAutorizacao As String
        Public Property CodigoUF As String
        Public Property Versao As String
    End Class
End Namespace
