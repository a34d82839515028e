''' <summary>
''' The part's requests against the tax-authority stand-in (stubs/SefazServer on 127.0.0.1:5080).
''' </summary>
Public Class SefazTests
    Implements IClassFixture(Of ConfigDat)

    <Fact>
    Public Sub StatusServico_Responde107()
        Dim req As New NFeStatusServico With {.CertDigital = ConfigDat.Certificado(), .ConfigServico = ConfigDat.Servico(TipoServico.NfeStatusServico)}
        req.EnviarSefaz()
        ' GetErros gives an empty string when no step recorded an error, so each successful test
        ' checks it before reading RetornoSefaz.
        Assert.Equal("", req.GetErros)
        Assert.Equal(107, req.RetornoSefaz.cStat)
    End Sub

    <Fact>
    Public Sub StatusServico_SemCertificadoNaoEnvia()
        ' No CertDigital is set here, so EnviarSefaz stops before sending: the error starts with
        ' the certificate message and XmlRetornoSefaz stays Nothing.
        Dim req As New NFeStatusServico With {.ConfigServico = ConfigDat.Servico(TipoServico.NfeStatusServico)}
        req.EnviarSefaz()
        Assert.StartsWith("Certificado Digital inválido", req.GetErros)
        Assert.Null(req.XmlRetornoSefaz)
    End Sub

    <Fact>
    Public Sub ConsultaProtocolo_ChaveDesconhecida217()
        Dim chave = ConfigDat.ChaveDesconhecida()
        Dim req As New NFeConsultaProtocolo(chave) With {.CertDigital = ConfigDat.Certificado(), .ConfigServico = ConfigDat.Servico(TipoServico.NfeConsultaProtocolo)}
        req.EnviarSefaz()
        Assert.Equal("", req.GetErros)
        Assert.Equal("217", req.RetornoSefaz.cStat)
        Assert.Equal(chave, req.RetornoSefaz.chNFe)
    End Sub

    <Fact>
    Public Sub DownloadNF_RespondePorChave()
        Dim chave = ConfigDat.ChaveDesconhecida()
        ' The download request carries the key and the CNPJ; its reply has a batch status plus one
        ' retNFe per key.
        Dim req As New NFeDownloadNF(chave, ConfigDat.CNPJ) With {.CertDigital = ConfigDat.Certificado(), .ConfigServico = ConfigDat.Servico(TipoServico.NfeDownloadNF)}
        req.EnviarSefaz()
        Assert.Equal("", req.GetErros)
        ' 139 is the batch-level status and tpAmb 2 the environment; the invoice's own status sits
        ' in retNFe(0), and it is 217 because the key is unknown.
        Assert.Equal("139", req.RetornoSefaz.cStat)
        Assert.Equal("2", req.RetornoSefaz.tpAmb)
        Assert.Equal(chave, req.RetornoSefaz.retNFe(0).chNFe)
        Assert.Equal("217", req.RetornoSefaz.retNFe(0).cStat)
    End Sub

    <Fact>
    Public Sub Inutilizacao_AssinadaHomologa102()
        ' Gives a number from 1 to 99999999 that changes between runs, so each run skips a range
        ' not used before. The integer division binds tighter than Mod, and +1 is added after Mod.
        Dim num = (Date.Now.Ticks \ 1000 Mod 99999999 + 1).ToString()
        ' Arguments are CNPJ, model 65, two-digit year, series 1, first number, last number and
        ' justification; here first and last are equal, so the range is one number.
        Dim req As New NFeInutilizacao(ConfigDat.CNPJ, "65", Date.Now.ToString("yy"), "1", num, num, "Numeracao pulada por falha no sistema") With
            {.CertDigital = ConfigDat.Certificado(), .ConfigServico = ConfigDat.Servico(TipoServico.NfeInutilizacao)}
        req.EnviarSefaz()
        Assert.Equal("", req.GetErros)
        Assert.Equal(102, req.RetornoSefaz.infInut.cStat)
        Assert.Equal(CInt(num), req.RetornoSefaz.infInut.nNFIni)
    End Sub

    <Fact>
    Public Sub Inutilizacao_JustificativaCurtaBarradaPeloSchema()
        ' A five-character justification fails the XSD before sending, so the error names xJust
        ' and RetornoSefaz stays Nothing.
        Dim req As New NFeInutilizacao(ConfigDat.CNPJ, "65", Date.Now.ToString("yy"), "1", "5", "6", "curta") With
            {.CertDigital = ConfigDat.Certificado(), .ConfigServico = ConfigDat.Servico(TipoServico.NfeInutilizacao)}
        req.EnviarSefaz()
        Assert.StartsWith("ERROS NA VALIDAÇÃO DO SCHEMA XML", req.GetErros)
        Assert.Contains("xJust", req.GetErros)
        Assert.Null(req.RetornoSefaz)
    End Sub

    Private Shared Function Evento() As NFeRecepcaoEvento
        ' Each event test starts from a fresh request that has certificate and service set; the
        ' event content is added by the caller.
        Return New NFeRecepcaoEvento With {.CertDigital = ConfigDat.Certificado(), .ConfigServico = ConfigDat.Servico(TipoServico.RecepcaoEvento)}
    End Function

    ''' <summary>
    ''' The stand-in checks the key, the Id and the signature before it looks the invoice up, so 217
    ''' (not found) means the signed event passed those checks.
    ''' </summary>
    Private Shared Sub AssertEventoProcessado(req As NFeRecepcaoEvento, chave As String, tpEvento As String)
        req.EnviarSefaz()
        Assert.Equal("", req.GetErros)
        ' 128 is the status of the batch; the single event's own result is read from retEvento.
        Assert.Equal("128", req.RetornoSefaz.cStat)
        ' Single also checks that exactly one event came back for the one sent.
        Dim inf = req.RetornoSefaz.retEvento.Single().infEvento
        Assert.Equal(tpEvento, inf.tpEvento)
        Assert.Equal(chave, inf.chNFe)
        Assert.Equal(217, inf.cStat)
        ' The signature element is kept on the request after signing, so a non-null value shows
        ' the event was signed before sending.
        Assert.NotNull(req.XmlAssinaturaDigital)
    End Sub

    <Fact>
    Public Sub Evento_Cancelamento()
        Dim chave = ConfigDat.ChaveDesconhecida()
        Dim req = Evento()
        req.CancelamentoNFe("1", chave, ConfigDat.CNPJ, "115260000000001", "NFCE EMITIDA INDEVIDAMENTE")
        ' 110111 is the event type the request carries for cancellation.
        AssertEventoProcessado(req, chave, "110111")
    End Sub

    <Fact>
    Public Sub Evento_CartaCorrecao()
        Dim chave = ConfigDat.ChaveDesconhecida()
        Dim req = Evento()
        req.CCeNFe("1", chave, ConfigDat.CNPJ, "Correção do endereço do destinatário")
        ' 110110 is the event type for the correction letter.
        AssertEventoProcessado(req, chave, "110110")
    End Sub

    <Fact>
    Public Sub Evento_ManifestacaoDestinatario()
        Dim chave = ConfigDat.ChaveDesconhecida()
        Dim req = Evento()
        req.ManifDest("1", chave, ConfigDat.CNPJ, TipoEvento.CienciaOperacao, "Ciencia da Operacao")
        ' 210210 is the event type produced for CienciaOperacao.
        AssertEventoProcessado(req, chave, "210210")
    End Sub

    <Fact>
    Public Sub ConsultaCadastro_CnpjNaoCadastrado259()
        ' Looks up the test CNPJ in state PA; 259 (not registered) comes back in infCons together
        ' with the state asked for.
        Dim req As New NFeConsultaCadastro("PA", ConfigDat.CNPJ, TypeDoc.CNPJ) With {.CertDigital = ConfigDat.Certificado(), .ConfigServico = ConfigDat.Servico(TipoServico.NfeConsultaCadastro)}
        req.EnviarSefaz()
        Assert.Equal("", req.GetErros)
        Assert.Equal(259, req.RetornoSefaz.infCons.cStat)
        Assert.Equal("PA", req.RetornoSefaz.infCons.UF)
    End Sub
End Class
