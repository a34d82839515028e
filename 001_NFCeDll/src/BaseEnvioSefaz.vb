' Holds the shared state for one SEFAZ request: certificate, service configuration, timeout, the
' typed result, the raw XML reply and the error text. Each subclass overrides EnviarSefaz and
' calls ValidaDados first. When ValidaDados reports a problem, the subclass puts its message in
' GetErros and stops. Otherwise it builds a request document, sends it through a web-service
' wrapper, and copies the wrapper's result, XML and errors back. NFeConsultaProtocolo follows this
' flow for a status query on one access key.
Imports System.Security.Cryptography.X509Certificates
Imports System.Windows.Forms
Imports System.Xml

Public Class BaseEnvioSefaz(Of T)

    Public Property Timeout As Integer

    Public Property GetErros As String

    Public Property ConfigServico As ConfigServWeb

    Public Property CertDigital As X509Certificate2

    Public Property XmlAssinaturaDigital As XmlElement

    Public Property RetornoSefaz As T

    Public Property XmlRetornoSefaz As XmlDocument

    Public Overridable Sub EnviarSefaz()

    End Sub

    ''' <summary>
    ''' Returns True when a problem was found, not when the data is valid. The checks run in order
    ''' (certificate missing, certificate expired, configuration missing), so only the first failure
    ''' is reported, and erros is cleared when all of them pass.
    ''' </summary>
    Public Function ValidaDados(ByRef erros As String) As Boolean

        Dim bTemErro As Boolean = False

        If Me.CertDigital Is Nothing Then
            bTemErro = True
            erros = "Certificado Digital inválido!!! "
        ElseIf Me.CertDigital.GetExpirationDateString.ToDateTime <= Date.Now Then
            erros = $"Certificado Digital expirado!!! Data Certificado {Me.CertDigital.GetEffectiveDateString.ToDateTime.ToString("dd/MM/yyyy")} validade {Me.CertDigital.GetExpirationDateString.ToDateTime.ToString("dd/MM/yyyy")}"
            bTemErro = True
        ElseIf Me.ConfigServico Is Nothing Then
            bTemErro = True
            erros = "Configuração Serviço NFe inválida!!! "
        Else
            erros = String.Empty
        End If

        Return bTemErro

    End Function

    Public Sub PrintErros(ByVal erros As String)

        Dim es As String = erros.QuebrarString(80)
        ' Splitting on each newline character separately leaves empty pieces between CR and LF.
        ' The length check below drops those, and also any line of five characters or fewer, and
        ' the kept lines are appended with no separator.
        Dim lErros = es.Split(Environment.NewLine.ToCharArray).ToList()
        For Each erro In lErros
            If erro.Length > 5 Then GetErros &= erro
        Next

    End Sub

End Class

Public Class NFeConsultaProtocolo
    Inherits BaseEnvioSefaz(Of retConsSitNFe)

    Private chaveNFe As String = String.Empty

    Public Sub New(ByVal chaveNFe As String)

        Me.chaveNFe = chaveNFe

        Me.RetornoSefaz = Nothing
        Me.GetErros = String.Empty

    End Sub

    Public Overrides Sub EnviarSefaz()
        Try

            Dim errosString As String = String.Empty

            If ValidaDados(errosString) Then
                Me.GetErros = errosString
                Exit Sub
            End If

            ProcEnvioSefaz()

        Catch ex As Exception
            Me.GetErros = ex.Message
        End Try
    End Sub

    Private Sub ProcEnvioSefaz()
        Try

            Application.DoEvents()

            ' As in the download request, the environment comes from the service configuration.
            Dim consSitNFe As New consSitNFe With {
                .versao = Me.ConfigServico.Versao,
                .tpAmb = Me.ConfigServico.TpAmb,
                .xServ = "CONSULTAR",
                .chNFe = chaveNFe
            }

            Dim xmlConsSitNFe As XmlDocument = FuncoesNFe.Serializar(consSitNFe, Nothing)

            Dim ws As NFCeDll.WebService.IWebService

            ws = New NFCeDll.WebService.DynamicWS(Me.ConfigServico, Me.CertDigital)
            ' A Timeout of zero is treated as unset and becomes 20000.
            ws.Timeout = If(Me.Timeout = 0, 20000, Me.Timeout)

            Me.RetornoSefaz = ws.NFeConsultaProtocolo(xmlConsSitNFe)
            Me.XmlRetornoSefaz = ws.XmlRetornoSefaz

            If RetornoSefaz IsNot Nothing AndAlso ws.GetErros.Length = 0 Then
                Me.XmlRetornoSefaz = ws.XmlRetornoSefaz
            End If
            Me.GetErros = ws.GetErros

        Catch ex As Exception
            Me.GetErros = ex.Message
        End Try
    End Sub

End Class
