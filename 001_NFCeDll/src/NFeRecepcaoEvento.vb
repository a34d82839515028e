Imports System.Xml

#Region "Evento"
''' <summary>
''' Sends one event. ConfigServico must be set before calling CancelamentoNFe, CCeNFe or ManifDest,
''' because they read it, and one of them must run before EnviarSefaz.
''' </summary>
Public Class NFeRecepcaoEvento
    Inherits BaseEnvioSefaz(Of retEnvEvento)

    Private eventoNFe As evento = Nothing
    Private pathSchema As String = String.Empty
    Private validarShema As Boolean = True
    Private xmlAssDig As XmlElement = Nothing
    Private xmlAssinado As XmlDocument = Nothing

    Public Sub New()
        Me.RetornoSefaz = Nothing
        Me.GetErros = String.Empty
    End Sub

#Region "Cancelamento"
    Public Sub CancelamentoNFe(seqEvento As String, chaveNFe As String, cnpjEmpresa As String, numProtAutNFe As String, motivoCanc As String)
        ' nProt and xJust are filled in after the event is generated, since GerarEventoNFe does
        ' not receive them.
        Me.eventoNFe = FuncoesNFe.GerarEventoNFe(Me.ConfigServico.Versao, ConfigServico.TpAmb, seqEvento, chaveNFe, ConfigServico.CodUF, cnpjEmpresa, "Cancelamento", TipoEvento.CancelamentoNFe)
        Me.eventoNFe.infEvento.detEvento.nProt = numProtAutNFe
        Me.eventoNFe.infEvento.detEvento.xJust = motivoCanc
        ' Schema used by EnviarSefaz to validate the signed cancellation.
        Me.pathSchema = System.Environment.CurrentDirectory & "\SchemaNFe\EventoCancNFe\" & "eventoCancNFe_v1.00.xsd"
    End Sub
#End Region

#Region "CCe"
    Public Sub CCeNFe(seqEvento As String, chaveNFe As String, cnpjEmpresa As String, textoCorrecao As String)
        Dim funcao As New FuncoesNFe
        Me.eventoNFe = FuncoesNFe.GerarEventoNFe(Me.ConfigServico.Versao, ConfigServico.TpAmb, seqEvento, chaveNFe, ConfigServico.CodUF, cnpjEmpresa, "Carta de Correção", TipoEvento.CartaCorrecao)
        Me.eventoNFe.infEvento.detEvento.xCorrecao = textoCorrecao.LimparTexto
        Me.eventoNFe.infEvento.detEvento.xCondUso = "A Carta de Correção é disciplinada pelo § 1º-A do art. 7º do Convênio S/N, de 15 de dezembro de 1970 e pode ser utilizada para regularização de erro ocorrido na emissão de documento fiscal, desde que o erro não esteja relacionado com: I - as variáveis que determinam o valor do imposto tais como: base de cálculo, alíquota, diferença de preço, quantidade, valor da operação ou da prestação; II - a correção de dados cadastrais que implique mudança do remetente ou do destinatário; III - a data de emissão ou de saída."
        ' Schema used by EnviarSefaz to validate the signed correction letter.
        Me.pathSchema = System.Environment.CurrentDirectory & "\SchemaNFe\CCe\CCe_v1.00.xsd"
    End Sub
#End Region

#Region "Manifestação"
    ''' <summary>
    ''' Enviar manifestação do Destinatário
    ''' </summary>
    ''' <remarks>Dependendo do tipo de evento, ele pode ser enviado fora de lote,
    ''' por isso o atributo "validarShema" foi criado e sempre informado como true,
    ''' já que exceto 210220 todos os outros podem ser enviados em lotes, porém iremos deixar fora por enquanto.</remarks>
    Public Sub ManifDest(seqEvento As String, chaveNFe As String, cnpjEmpresa As String, tipoEvento As TipoEvento, descEvento As String)
        Me.eventoNFe = FuncoesNFe.GerarEventoNFe(Me.ConfigServico.Versao, ConfigServico.TpAmb, seqEvento, chaveNFe, ConfigServico.CodUF, cnpjEmpresa, descEvento, tipoEvento)
        ' Uses the enum's numeric code in the schema file name: a value N gives "eN_v1.00.xsd".
        Dim idEvento As Integer = CInt(tipoEvento)
        Me.pathSchema = System.Environment.CurrentDirectory & "\SchemaNFe\EventoManifDest\e" & idEvento.ToString & "_v1.00.xsd"
        ' Turns off schema validation, so the path above is not used by EnviarSefaz. Nothing sets
        ' the flag back to True, so later events sent on the same instance are also not validated.
        Me.validarShema = False
    End Sub
#End Region

    Public Overrides Sub EnviarSefaz()
        Try
            Dim msgRetorno As String = String.Empty
            'Valida
            If ValidaDados(msgRetorno) Then
                ' A True result from ValidaDados is a failure, and nothing is signed or sent.
                Me.GetErros = msgRetorno
            Else
                'Serializar
                Dim xmlDoc As XmlDocument = FuncoesNFe.Serializar(Of evento)(Me.eventoNFe, Nothing)
                'Assinar
                Me.xmlAssinado = New CertificadoDigital().Assinar(xmlDoc, "infEvento", Me.CertDigital, Me.xmlAssDig)
                ' Exposes the signature element so callers can read it after sending.
                Me.XmlAssinaturaDigital = Me.xmlAssDig
                If validarShema Then
                    'Validar o XML contra o Schema.
                    Dim msgErros As String = ValidaXML.Validar(Me.xmlAssinado, pathSchema)
                    If String.IsNullOrEmpty(msgErros) Then
                        'Enviar para Sefaz passando o XML assinado
                        ProcEnvioSefaz()
                    Else
                        Me.GetErros = "ERROS NA VALIDAÇÃO DO SCHEMA XML. " & _
                            "VERIFIQUE A MENSAGEM ABAIXO: " & msgErros
                    End If
                Else
                    'Evento modelo Manifestação pode ser enviado fora de lote, configurando esse comportamento permite-nos enviar sem a necessidade de validar aqui, pois o Envio já faz isso.
                    ProcEnvioSefaz()
                End If
            End If
        Catch ex As Exception
            Me.GetErros = ex.Message
        End Try
    End Sub

#Region "Métodos Privados"
    Private Sub ProcEnvioSefaz()

        Try
            'Envelopar o XML dentro do cabeçalho (envEvento), inserindo tb a versão do XML
            Dim xDocLoteEvento As XmlDocument = FuncoesNFe.GerarLoteEventoNFe(Me.xmlAssinado, 1)
            'Enviar para Sefaz passando o xmlDoc
            Dim wsProxy As NFCeDll.WebService.IWebService = New NFCeDll.WebService.DynamicWS(Me.ConfigServico, Me.CertDigital)
            ' 0 means unset and falls back to 20000 ms.
            wsProxy.Timeout = If(Me.Timeout = 0, 20000, Me.Timeout)
            Me.RetornoSefaz = wsProxy.RecepcaoEvento(xDocLoteEvento)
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
