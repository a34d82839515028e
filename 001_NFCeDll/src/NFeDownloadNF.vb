' Requests the download of one NF-e by access key and company CNPJ, using the same
' validate-then-send flow as the other BaseEnvioSefaz subclasses and the DynamicWS wrapper. The
' reply is copied into RetornoSefaz and XmlRetornoSefaz as returned, with no check that a result
' came back.
Imports System.Xml

Public Class NFeDownloadNF
    Inherits BaseEnvioSefaz(Of retDownloadNFe)

    Private chaveNFe As String = String.Empty
    Private cnpjEmpresa As String = String.Empty

    Public Sub New(ByVal chaveNFe As String, ByVal cnpjEmpresa As String)
        Me.chaveNFe = chaveNFe
        Me.cnpjEmpresa = cnpjEmpresa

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

            ' tpAmb follows ConfigServico.TpAmb, so every request names the configured
            ' environment.
            Dim pedDownload As New downloadNFe With {.versao = Me.ConfigServico.Versao, .tpAmb = Me.ConfigServico.TpAmb,
                                                     .xServ = "DOWNLOAD NFE", .CNPJ = cnpjEmpresa, .chNFe = chaveNFe}

            ' Serializar turns the XmlRoot-annotated downloadNFe object into the request document.
            Dim xmlPedido As XmlDocument = FuncoesNFe.Serializar(pedDownload, Nothing)

            Dim ws As NFCeDll.WebService.IWebService

            ws = New NFCeDll.WebService.DynamicWS(Me.ConfigServico, Me.CertDigital)
            ws.Timeout = If(Me.Timeout = 0, 20000, Me.Timeout)

            Me.RetornoSefaz = ws.NFeDownloadNF(xmlPedido)
            Me.XmlRetornoSefaz = ws.XmlRetornoSefaz
            ' GetErros is replaced by the wrapper's text, so an empty string here means the call
            ' reported no error.
            Me.GetErros = ws.GetErros

        Catch ex As Exception
            Me.GetErros = ex.Message
        End Try
    End Sub

End Class
