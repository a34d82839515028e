' Builds, signs, schema-checks and sends a request to the web service that marks a range of
' invoice numbers as unused (xServ "INUTILIZAR"). The constructor only stores the raw strings.
' EnviarSefaz runs the checks in order: ValidaDados, then GerarDadosInut builds the inutNFe
' object, which is serialized, signed on its infInut element and validated against
' inutNFe_v3.10.xsd. Only a clean validation reaches ProcEnvioSefaz. Failures are reported through
' GetErros rather than thrown, so callers must read GetErros, RetornoSefaz and XmlRetornoSefaz
' after calling.
#Region "INUTILIZAÇÃO"
Public Class NFeInutilizacao
    Inherits BaseEnvioSefaz(Of retInutNFe)

    Private cnpjEmpresa As String = String.Empty
    Private modNF As String = String.Empty
    Private ano As String = String.Empty
    Private serie As String = String.Empty
    Private numNFIni As String = String.Empty
    Private numNFFin As String = String.Empty
    Private justificativa As String = String.Empty
    Private xmlAssDig As Xml.XmlElement = Nothing
    Private xmlAssinado As Xml.XmlDocument = Nothing
    Private envInutNFe As inutNFe = Nothing

    Public Sub New(cnpjEmpresa As String, modNF As String, ano As String, serie As String, numNFIni As String, numNFFin As String, justificativa As String)
        Me.cnpjEmpresa = cnpjEmpresa
        Me.modNF = modNF
        Me.ano = ano
        Me.serie = serie
        Me.numNFIni = numNFIni
        Me.numNFFin = numNFFin
        Me.justificativa = justificativa
        Me.RetornoSefaz = Nothing
        Me.GetErros = String.Empty
    End Sub

    Public Overrides Sub EnviarSefaz()
        Try
            Dim msgRetorno As String = String.Empty
            'Valida
            If ValidaDados(msgRetorno) Then
                ' ValidaDados returning True counts as failure here: its message becomes GetErros
                ' and nothing is built or sent.
                Me.GetErros = msgRetorno
            Else
                'GerarDadosInut 
                GerarDadosInut()
                'Serializar
                Dim xmlDoc As Xml.XmlDocument = FuncoesNFe.Serializar(Of inutNFe)(Me.envInutNFe, Nothing)
                'Assinar
                Me.xmlAssDig = Nothing
                ' The signature covers the infInut element, whose Id attribute is the string
                ' assembled in GerarDadosInut.
                Me.xmlAssinado = New CertificadoDigital().Assinar(xmlDoc, "infInut", CertDigital, Me.xmlAssDig)
                'Validar o XML contra o Schema.
                Dim msgErros As String = ValidaXML.Validar(Me.xmlAssinado, System.Environment.CurrentDirectory & "\SchemaNFe\inutNFe_v3.10.xsd")
                ' An empty message means the schema check passed; any text at all blocks the send.
                If String.IsNullOrEmpty(msgErros) Then
                    'Enviar para Sefaz
                    System.Windows.Forms.Application.DoEvents()
                    ProcEnvioSefaz()
                Else
                    Me.GetErros = "ERROS NA VALIDAÇÃO DO SCHEMA XML. " & _
                        "VERIFIQUE A MENSAGEM ABAIXO: " & msgErros
                End If
            End If
        Catch ex As Exception
            Me.GetErros = ex.Message
        End Try
    End Sub


#Region "Métodos Privados"

    Private Sub GerarDadosInut()

        Try
            ' The Id joins its parts with no separators, so every field must already have its
            ' expected fixed width.
            Dim idInut As New System.Text.StringBuilder
            idInut.Append("ID") 'Literal
            idInut.Append(Me.ConfigServico.CodUF)
            idInut.Append(Me.ano)
            idInut.Append(Me.cnpjEmpresa)
            idInut.Append(Me.modNF)
            ' Serie and the two numbers are converted to integers and then zero-padded. For
            ' example, serie "1" becomes "001" and numNFIni "45" becomes "000000045".
            idInut.Append(String.Format("{0:000}", Me.serie.ToInt32))
            idInut.Append(String.Format("{0:000000000}", Me.numNFIni.ToInt64))
            idInut.Append(String.Format("{0:000000000}", Me.numNFFin.ToInt64))
            '
            Me.envInutNFe = New inutNFe With {
                .versao = Me.ConfigServico.Versao,
                .infInut = New infInutEnv With {
                    .Id = idInut.ToString,
                    .tpAmb = Me.ConfigServico.TpAmb,
                    .xServ = "INUTILIZAR",
                    .cUF = Me.ConfigServico.CodUF,
                    .ano = Me.ano,
                    .CNPJ = Me.cnpjEmpresa,
                    .[mod] = Me.modNF,
                    .serie = Me.serie,
                    .nNFIni = Me.numNFIni,
                    .nNFFin = Me.numNFFin,
                    .xJust = Me.justificativa
                }
            }
        Catch ex As Exception
            ' Rethrows to EnviarSefaz, whose catch stores the message in GetErros.
            Throw
        End Try
    End Sub

    Private Sub ProcEnvioSefaz()

        Try
            'Enviar para Sefaz passando o xmlDoc
            Dim wsProxy As NFCeDll.WebService.IWebService = New NFCeDll.WebService.DynamicWS(Me.ConfigServico, Me.CertDigital)
            ' A Timeout of 0 is treated as unset and falls back to 20000 ms.
            wsProxy.Timeout = If(Me.Timeout = 0, 20000, Me.Timeout)
            ' On a SOAP or other failure, the proxy returns Nothing and keeps the message, which
            ' is then copied into GetErros.
            Me.RetornoSefaz = wsProxy.NFeInutilizacao(Me.xmlAssinado)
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
