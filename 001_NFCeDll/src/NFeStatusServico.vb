#Region "Consultar Status do Servico"
''' <summary>
''' Queries service availability. The request is neither signed nor schema-validated.
''' </summary>
Public Class NFeStatusServico
    Inherits BaseEnvioSefaz(Of retConsStatServ)


    Public Sub New()
        Me.RetornoSefaz = Nothing
        Me.GetErros = String.Empty
    End Sub

    Public Overrides Sub EnviarSefaz()
        Try
            Dim msgRetorno As String = String.Empty
            'Valida
            If ValidaDados(msgRetorno) Then
                ' A True result from ValidaDados is a failure, and the request is not sent.
                Me.GetErros = msgRetorno
            Else
                'Enviar para Sefaz XML já serializado.
                ProcEnvioSefaz()
            End If
        Catch ex As Exception
            Me.GetErros = ex.Message
        End Try
    End Sub

#Region "Métodos Privados"
    ''' <summary>
    ''' The consStatServ document is sent exactly as serialized, with no signature.
    ''' </summary>
    Private Sub ProcEnvioSefaz()

        Try
            'Gerando o XML do tipo ConsStatServ
            Dim consStatServ As New consStatServ With {
                .versao = Me.ConfigServico.Versao,
                .tpAmb = Me.ConfigServico.TpAmb,
                .cUF = Me.ConfigServico.CodUF,
                .xServ = "STATUS"
            }
            'Serializando o XML para Consulta do tipo consStatServ
            Dim xmlDoc As Xml.XmlDocument = FuncoesNFe.Serializar(consStatServ, Nothing)
            'Enviar para Sefaz passando o xmlDoc
            Dim wsProxy As NFCeDll.WebService.IWebService = New NFCeDll.WebService.DynamicWS(Me.ConfigServico, Me.CertDigital)
            ' 0 means unset and falls back to 20000 ms.
            wsProxy.Timeout = If(Me.Timeout = 0, 20000, Me.Timeout)
            Me.RetornoSefaz = wsProxy.NFeStatusServico(xmlDoc)
            'pegando o retorno do Sefaz
            Me.XmlRetornoSefaz = wsProxy.XmlRetornoSefaz
            'Verifica se ocorreram erros
            Me.GetErros = wsProxy.GetErros
        Catch ex As Exception
            Me.GetErros = ex.Message
        End Try
    End Sub

#End Region

End Class
#End Region
