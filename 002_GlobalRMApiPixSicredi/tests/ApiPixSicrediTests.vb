Imports System.Net.Http
Imports System.Security.Cryptography.X509Certificates
Imports System.Text

''' <summary>
''' Cada tarefa do módulo contra o servidor PIX substituto (stubs/PixServer em http://127.0.0.1:5081,
''' credenciais padrão telrerio / segredo-pix), iniciado antes dos testes. O programa roda em pt-BR
''' (ConversaoValor e ListarCobrancasPix dependem da cultura), então os testes fixam pt-BR.
''' </summary>
Public Class ApiPixSicrediTests
    Const Servidor As String = "http://127.0.0.1:5081"
    Const ClienteId As String = "telrerio"
    Const ClienteSecret As String = "segredo-pix"

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test sets the culture and base URL again
    ''' before calling the module. UrlBaseSicredi is shared state that all module calls read.
    ''' </summary>
    Sub New()
        CultureInfo.DefaultThreadCurrentCulture = New CultureInfo("pt-BR")
        CultureInfo.CurrentCulture = CultureInfo.DefaultThreadCurrentCulture
        UrlBaseSicredi = Servidor
    End Sub

    ''' <summary>PFX de teste feito na hora com openssl e aberto do arquivo, como o programa faz.</summary>
    Private Shared ReadOnly Property Cert As X509Certificate2
        Get
            ' Built once per run and cached in _cert. The first command makes a self-signed key
            ' and certificate valid for 2 days; the second packs them into a PFX with SHA1-3DES so
            ' older runtimes can open it.
            If _cert Is Nothing Then
                Dim pasta = IO.Path.Combine(IO.Path.GetTempPath(), "telrerio-pix-teste")
                IO.Directory.CreateDirectory(pasta)
                Openssl("req -x509 -newkey rsa:2048 -nodes -keyout chave.pem -out cert.pem -days 2 -subj /CN=TelreRioTeste", pasta)
                Openssl("pkcs12 -export -in cert.pem -inkey chave.pem -out teste.pfx -passout pass:1234 -keypbe PBE-SHA1-3DES -certpbe PBE-SHA1-3DES -macalg sha1", pasta)
                _cert = New X509Certificate2(IO.Path.Combine(pasta, "teste.pfx"), "1234")
            End If
            Return _cert
        End Get
    End Property
    Private Shared _cert As X509Certificate2

    Private Shared Sub Openssl(argumentos As String, pasta As String)
        Using p = Process.Start(New ProcessStartInfo("openssl", argumentos) With {.WorkingDirectory = pasta, .UseShellExecute = False, .RedirectStandardError = True})
            ' Standard error is read to the end before WaitForExit so a full pipe cannot stall
            ' openssl.
            p.StandardError.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

    Private Shared Async Function CriarCobranca(valor As String) As Task
        ' The order matters: the token comes first, and GerarConversoesValores then sets the value
        ' that CriarCobrancaPix sends. For example, "25,9" becomes "25.90".
        Assert.NotNull(Await AcessarToken(ClienteId, ClienteSecret, Cert))
        ConversaoValor.GerarConversoesValores(valor)
        Await CriarCobrancaPix("12345678000199")
    End Function

    <Fact>
    Public Async Function AcessarToken_DaOTokenQueAsChamadasUsam() As Task
        Dim token = Await AcessarToken(ClienteId, ClienteSecret, Cert)
        Assert.False(String.IsNullOrEmpty(token))
        Assert.Equal(token, TokenRec)
        Assert.Equal("201", CodRespostaRec)
    End Function

    <Fact>
    Public Async Function AcessarToken_SegredoErradoFalha() As Task
        Assert.Null(Await AcessarToken(ClienteId, "errado", Cert))
    End Function

    <Fact>
    Public Async Function CriarCobrancaPix_DevolveTxidECopiaECola() As Task
        ' Cleared first so a txid left over from an earlier test cannot satisfy the asserts.
        TxtIdRec = Nothing
        Await CriarCobranca("25,9")
        Assert.Equal("ATIVA", StatusRec)
        ' The txid must be exactly 30 lowercase hex characters.
        Assert.Matches("^[0-9a-f]{30}$", TxtIdRec)
        Assert.StartsWith("000201", TxtCopiaEColaRec)
        ' The value appears as EMV field 54 with a two-digit length: "54" & "05" & "25.90".
        Assert.Contains("540525.90", TxtCopiaEColaRec)
        Assert.Contains(TxtIdRec, TxtCopiaEColaRec)
    End Function

    <Fact>
    Public Async Function ConsultaCobrancaPix_LeOStatus() As Task
        Await CriarCobranca("7")
        ' Cleared so the assert proves ConsultaCobrancaPix wrote the status.
        StatusRec = Nothing
        Await ConsultaCobrancaPix(TxtIdRec, Cert)
        Assert.Equal("ATIVA", StatusRec)

        Await ConsultaCobrancaPix("naoexiste", Cert)
        ' An unknown txid leaves the HTTP status in ErroRec.
        Assert.Equal("Erro: NotFound", ErroRec)
    End Function

    <Fact>
    Public Async Function ListarCobrancasPix_PreencheDt1ComAsDoPeriodo() As Task
        Await CriarCobranca("41,37")
        Await ListarCobrancasPix(Today.AddDays(-1), Today.AddDays(1), Cert, "TODOS")
        Assert.True(dt1.DefaultView.Count >= 1)
        Assert.Equal(dt1.Rows.Count, dt1.DefaultView.Count)
        ' dt1 holds the converted value "41.37" and the status as text.
        Assert.Contains(dt1.Rows.Cast(Of DataRow)(), Function(r) r("Valor") = "41.37" AndAlso r("Status") = "ATIVA")

        Await ListarCobrancasPix(Today.AddDays(-1), Today.AddDays(1), Cert, "CONCLUIDA")
        ' The same period filtered by CONCLUIDA shows no row, because the charges created by these
        ' tests are all ATIVA.
        Assert.Equal(0, dt1.DefaultView.Count)
    End Function

    <Fact>
    Public Async Function ListarCobrancasPix_LeTodasAsPaginas() As Task
        ' O substituto devolve 100 cobranças por página: a última criada fica além da primeira.
        For i = 1 To 100
            Await CriarCobranca("1")
        Next
        ' This makes 101 charges in total, so more than 100 rows proves the second page was read.
        Await CriarCobranca("98,76")
        Await ListarCobrancasPix(Today.AddDays(-1), Today.AddDays(1), Cert, "TODOS")
        Assert.True(dt1.Rows.Count > 100)
        Assert.Contains(dt1.Rows.Cast(Of DataRow)(), Function(r) r("Valor") = "98.76")
    End Function

    <Fact>
    Public Async Function ObterInformacoesWebhookPix_LeOWebhookDaChave() As Task
        Assert.NotNull(Await AcessarToken(ClienteId, ClienteSecret, Cert))
        Using client As New HttpClient()
            ' The webhook is registered directly over HTTP with the token just obtained, so
            ' ObterInformacoesWebhookPix has one to read back.
            client.DefaultRequestHeaders.Authorization = New Headers.AuthenticationHeaderValue("Bearer", TokenRec)
            Dim corpo As New StringContent("{""webhookUrl"":""https://loja.exemplo/pix""}", Encoding.UTF8, "application/json")
            Assert.True((Await client.PutAsync(Servidor & "/api/v2/webhook/00000000000000", corpo)).IsSuccessStatusCode)
        End Using
        Await ObterInformacoesWebhookPix(Cert)
        Assert.StartsWith("Webhook Pix: ", DadosRec)
        Assert.Contains("https://loja.exemplo/pix", DadosRec)
    End Function

    <Fact>
    Public Sub GerarCobrancaPixStatico_MontaTextoEQrCodeSemRede()
        ConversaoValor.GerarConversoesValores("10")
        GerarCobrancaPixStatico("LOJA TELRERIO", "12345678000199", "RIO DE JANEIRO")
        ' No network is used; the amount "10" appears as field 54 "540510.00", and the text ends
        ' with the CRC after "6304".
        Assert.Equal("00020126580014br.gov.bcb.pix0114123456780001990218Pagamento de Venda520400005303986540510.005802BR5913LOJA TELRERIO6014RIO DE JANEIRO62200516wwwbrasatixbrcom6304F741", TextoDoQrCode)
        Assert.Equal(TextoDoQrCode, TxtCopiaEColaRec)
        ' The QR image is drawn from the same text and must be square.
        Assert.True(QrCode.Width > 0 AndAlso QrCode.Width = QrCode.Height)
    End Sub

    <Fact>
    Public Sub ConversaoValor_DaValorComPontoEDuasCasas()
        ' Commas become points; whole numbers and the other cases shown get two decimals, while
        ' "0,5" is expected as "0.5".
        Dim casos = {("10", "10.00"), ("25,9", "25.90"), ("1234,56", "1234.56"), ("100", "100.00"), ("0,5", "0.5"), ("123456,78", "123456.78")}
        For Each caso In casos
            ConversaoValor.GerarConversoesValores(caso.Item1)
            Assert.Equal(caso.Item2, ConversaoValor.ValorCorreto)
        Next

        ' The simpler conversion keeps one decimal for "12,5".
        ConversaoValor.GerarConversoesValoresSimplesGPT("12,5")
        Assert.Equal("12.5", ConversaoValor.ValorCorreto)
    End Sub

End Class
