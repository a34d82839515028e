' Wraps the Sicredi PIX HTTP API and local static-QR generation for a Windows Forms app, passing
' all results back through public module fields rather than return values. AcessarToken must
' succeed first: it stores the bearer token in TokenRec and the client certificate in
' CerticadoRec. CriarCobrancaPix reads both of those fields, while the query, listing and webhook
' calls take the certificate as an argument and still read TokenRec. Callers read the outcome from
' fields such as StatusRec, TxtCopiaEColaRec, CodRespostaRec, ErroRec, DadosRec and dt1, which
' keep their last values between calls.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Net
Imports System.Windows.Forms
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports MessagingToolkit.QRCode.Codec
Imports System.Reflection

Public Module ApiPixSicredi
    Public QrEncoder As New QRCodeEncoder
    Public Payload As Payload
    Public PayloadStatico As PayloadStatico
    Public TextoDoQrCode As String
    Public QrCode As System.Drawing.Bitmap
    ''' <summary>
    ''' CerticadoRec and TokenRec are written only by a successful AcessarToken and are shared by
    ''' every later request, so switching accounts means calling AcessarToken again.
    ''' </summary>
    Public CerticadoRec As X509Certificate2
    Public TokenRec As String
    Public StatusRec As String
    Public TxtIdRec As String
    Public TxtCopiaEColaRec As String
    Public PixChaveRec As String
    Public CriacaoRec As String
    Public ValorRec As String
    Public ErroRec As String
    ''' <summary>
    ''' Declared without a type, so it holds Object; ObterInformacoesWebhookPix stores either the
    ''' webhook JSON text or an error text here.
    ''' </summary>
    Public DadosRec
    ''' <summary>
    ''' Replaced by ListarCobrancasPix only when at least one row is added; otherwise it keeps the
    ''' previous listing.
    ''' </summary>
    Public dt1 As DataTable

    Public CodRespostaRec As String
    Public CobrancaStatica As CobrancaStatica
    Public Valor As String
    ''' <summary>
    ''' Endereço base da API PIX; o programa pode apontá-lo para outro servidor.
    ''' </summary>
    Public UrlBaseSicredi As String = "https://api-pix.sicredi.com.br"

    ''' <summary>
    ''' Builds a static PIX payload locally without any HTTP call, then fills TextoDoQrCode, QrCode,
    ''' Valor and TxtCopiaEColaRec from the same generated text.
    ''' </summary>
    Public Sub GerarCobrancaPixStatico(NomeEmpresa As String, ChavePix As String, Cidade As String)
        CobrancaStatica = New CobrancaStatica(ChavePix) With {
            .SolicitacaoPagador = "Pagamento de Venda",
            .Valor = New Valor1 With {.Original = ConversaoValor.ValorCorreto}
        }

        PayloadStatico = CobrancaStatica.ToPayload("wwwbrasatixbrcom", New Merchant(NomeEmpresa, Cidade))

        TextoDoQrCode = PayloadStatico.GenerateStringToQrCode()
        ' Uses the one shared QrEncoder instance, so the bitmap reflects the encoder's current
        ' settings.
        QrCode = QrEncoder.Encode(TextoDoQrCode)
        Valor = ConversaoValor.ValorCorreto
        TxtCopiaEColaRec = TextoDoQrCode

    End Sub


    ''' <summary>
    ''' Performs an OAuth client-credentials request and returns the access token, or Nothing on a
    ''' failed status, an empty token or any exception.
    ''' </summary>
    Public Async Function AcessarToken(clientId As String, clientSecret As String, cert As X509Certificate2) As Task(Of String)
        Dim url As String = UrlBaseSicredi & "/oauth/token"


        Try
            'certificado
            Dim handler As New WebRequestHandler()
            handler.ClientCertificates.Add(cert)
            ' ServicePointManager is process-wide, so this also forces TLS 1.2 for the other calls
            ' that never set it themselves.
            Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Using client As New HttpClient(handler)
                ' Codificar as credenciais para Basic Auth
                Dim authString As String = Convert.ToBase64String(Encoding.UTF8.GetBytes($"{clientId}:{clientSecret}"))
                client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Basic", authString)
                client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))

                ' Conteúdo da requisição
                Dim content As New StringContent("grant_type=client_credentials", Encoding.UTF8, "application/x-www-form-urlencoded")

                ' Envia a requisição POST
                Dim response As HttpResponseMessage = Await client.PostAsync(url, content)

                ' Returns early without touching the shared fields, so TokenRec and CerticadoRec
                ' keep whatever an earlier call stored.
                If Not response.IsSuccessStatusCode Then
                    Return Nothing
                End If

                'codigo de resposta
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()


                ' Parse do JSON de resposta
                Dim json As JObject = JObject.Parse(responseContent)
                Dim accessToken As String = json("access_token")?.ToString()

                ' Atribuindo o token
                TokenRec = accessToken
                CodRespostaRec = response.StatusCode
                CerticadoRec = cert

                ' Retorna o token se disponível
                If String.IsNullOrEmpty(accessToken) Then
                    Return Nothing

                End If
                TokenRec = accessToken
                Return accessToken
            End Using

        Catch ex As Exception
            ' Covers network failures and unparsable JSON alike; the user sees a message box and
            ' the caller only gets Nothing.
            MessageBox.Show("Falha ao acessar token Sicredi: " & ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' On a non-success status, the status and body go into CodRespostaRec. StatusRec, TxtIdRec
    ''' and TxtCopiaEColaRec are emptied first, so a failed charge leaves none of an earlier one.
    ''' </summary>
    Public Async Function CriarCobrancaPix(ChavePix As String) As Task

        Try
            StatusRec = String.Empty
            TxtIdRec = String.Empty
            TxtCopiaEColaRec = String.Empty
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            ' Configurar certificado e cliente HTTP
            Dim handler As New WebRequestHandler()
            ' Depends on the certificate stored by a prior successful AcessarToken.
            handler.ClientCertificates.Add(CerticadoRec)
            Using client As New HttpClient(handler)


                ' Adicione cabeçalhos gerais
                client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Bearer", TokenRec)
                client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))

                ' Definir URL e corpo da requisição
                Dim url As String = UrlBaseSicredi & "/api/v2/cob"
                Dim requestBody As New Dictionary(Of String, Object) From {
            {"calendario", New Dictionary(Of String, Object) From {
                {"expiracao", 86401}
            }},
            {"valor", New Dictionary(Of String, Object) From {
                {"original", ConversaoValor.ValorCorreto}
            }},
            {"chave", ChavePix},
            {"solicitacaoPagador", "Informar como foi sua experiência na nossa loja"},
            {"infoAdicionais", New List(Of Dictionary(Of String, Object)) From {
                New Dictionary(Of String, Object) From {
                    {"nome", "Detalhes do Pagamento VS"},
                    {"valor", "Pagamento de Compra VS"}
                }
            }}
        }

                ' Serializar o corpo da requisição para JSON
                Dim jsonContent As String = JsonConvert.SerializeObject(requestBody)
                Dim content As New StringContent(jsonContent, Encoding.UTF8, "application/json")

                ' Enviar requisição POST
                Dim response As HttpResponseMessage = Await client.PostAsync(url, content)
                ' The body is read before the status is checked so that the error branch can put
                ' the server's reply text into CodRespostaRec.
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()

                ' Tratar resposta
                If response.IsSuccessStatusCode Then
                    ' Parse da resposta JSON
                    Dim obj As JObject = JObject.Parse(responseContent)

                    ' A missing field makes ToString fail on Nothing; the outer Catch then shows a
                    ' message and the three fields stay empty, because they are assigned only
                    ' after all three reads succeed.
                    Dim status As String = obj("status").ToString()
                    Dim txid As String = obj("txid").ToString()
                    Dim pixCopiaECola As String = obj("pixCopiaECola").ToString()


                    ' The prefix is added and then stripped, so for status "ATIVA" the text
                    ' becomes "Status: ATIVA" and then "ATIVA"; Replace would also remove the same
                    ' prefix if it appeared inside the value.
                    StatusRec = $"Status: {status}".Replace("Status: ", "")
                    TxtIdRec = $"Txid: {txid}".Replace("Txid: ", "")
                    TxtCopiaEColaRec = $"Pix Copia e Cola: {pixCopiaECola}".Replace("Pix Copia e Cola: ", "")

                    CodRespostaRec = response.StatusCode
                Else

                    CodRespostaRec = $"Erro {response.StatusCode}:{vbNewLine}{responseContent}"

                End If
            End Using
        Catch ex As Exception
            ' On an exception, CodRespostaRec is not updated and keeps its earlier content.
            MessageBox.Show("Erro na requisição: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Has no Try, so network or JSON errors propagate to the awaiting caller; a failed status sets
    ''' ErroRec and leaves StatusRec unchanged.
    ''' </summary>
    Public Async Function ConsultaCobrancaPix(txid As String, Cert As X509Certificate2) As Task
        Dim handler As New WebRequestHandler()
        handler.ClientCertificates.Add(Cert)

        Using client As New HttpClient(handler)
            ' The trailing slash makes the relative txid append to the path, so "abc" requests
            ' /api/v2/cob/abc instead of replacing the last segment.
            client.BaseAddress = New Uri(UrlBaseSicredi & "/api/v2/cob/")
            client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Bearer", TokenRec)

            ' Envia a requisição GET
            Dim response As HttpResponseMessage = Await client.GetAsync(txid)

            If response.IsSuccessStatusCode Then
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()

                Dim obj As JObject = JObject.Parse(responseContent)

                Dim statusPix As String = obj("status").ToString()


                StatusRec = statusPix
            Else
                ErroRec = $"Erro: {response.StatusCode}"
            End If
        End Using


    End Function

    ''' <summary>
    ''' Lists the charges created within the date range, with the range spanning from midnight UTC
    ''' on the start date to 23:59:59 UTC on the end date, and fills dt1 with a filtered view of
    ''' them; errors go to ErroRec or propagate as exceptions.
    ''' </summary>
    Public Async Function ListarCobrancasPix(dataini As Date, datafim As Date, Cert As X509Certificate2, statusf As String) As Task
        Dim handler As New WebRequestHandler()
        handler.ClientCertificates.Add(Cert)

        Using client As New HttpClient(handler)
            client.BaseAddress = New Uri(UrlBaseSicredi & "/api/v2/cob/")
            client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Bearer", TokenRec)


            ' The dates are used directly and formatted with the invariant culture, so any time
            ' part is ignored.
            Dim formattedStartDate As String = dataini.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)


            Dim formattedEndDate As String = datafim.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)

            ' The query is an absolute URL, so it overrides the BaseAddress set above.
            Dim query As String = $"{UrlBaseSicredi}/api/v2/cob?inicio={formattedStartDate}T00:00:00Z&fim={formattedEndDate}T23:59:59Z"

            Dim response As HttpResponseMessage = Await client.GetAsync(query)

            If response.IsSuccessStatusCode Then
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()

                Dim obj As JObject = JObject.Parse(responseContent)
                ' The reply holds one page of cobs; the cobs of the further pages join them, so the
                ' loop below reads every charge of the range.
                For pagina = 1 To CInt(obj("parametros")("paginacao")("quantidadeDePaginas").ToString()) - 1
                    ' With quantidadeDePaginas = 3, pages 1 and 2 are requested and appended to
                    ' the first reply's array; GetStringAsync throws on a failed status, which
                    ' escapes this method.
                    CType(obj("cobs"), JArray).Merge(JObject.Parse(Await client.GetStringAsync(query & "&paginacao.paginaAtual=" & pagina))("cobs"))
                Next

                ' Read from the first reply's parametros, which the merge leaves untouched.
                Dim paginaAtual As Integer = CInt(obj("parametros")("paginacao")("paginaAtual").ToString())
                Dim quantidadeTotalDeItens As Integer = CInt(obj("parametros")("paginacao")("quantidadeTotalDeItens").ToString())

                Dim dtx As New DataTable
                dtx.Columns.Add("Status")
                dtx.Columns.Add("Cpf/Cnpj")
                dtx.Columns.Add("Devedor")
                dtx.Columns.Add("Data")
                dtx.Columns.Add("Valor")

                ' The loop bounds come from paginaAtual and the smaller of quantidadeTotalDeItens
                ' and the returned cobs count; when that is not greater than paginaAtual, the body
                ' never runs and dt1 keeps its previous table.
                For contador = paginaAtual To Math.Min(quantidadeTotalDeItens, CType(obj("cobs"), JArray).Count) - 1


                    Dim status As String = obj("cobs")(contador)("status").ToString
                    Dim CpfCnpj As String = If(obj("cobs")(contador)("devedor") IsNot Nothing AndAlso obj("cobs")(contador)("devedor")("cpf") IsNot Nothing,
                                                       obj("cobs")(contador)("devedor")("cpf").ToString,
                                                       Nothing)

                    Dim Nome As String = If(obj("cobs")(contador)("devedor") IsNot Nothing AndAlso obj("cobs")(contador)("devedor")("nome") IsNot Nothing,
                                                       obj("cobs")(contador)("devedor")("nome").ToString,
                                                       Nothing)
                    Dim data As String = obj("cobs")(contador)("calendario")("criacao").ToString
                    Dim valor As String = obj("cobs")(contador)("valor")("original").ToString()


                    dtx.Rows.Add(status, CpfCnpj, Nome, data, valor)
                    dtx.DefaultView.RowFilter = If(statusf = "TODOS", "", "Status = '" & Replace(statusf, "'", "''") & "'")

                    ' Reassigns the same table on each pass, which is why an empty loop leaves dt1
                    ' as it was.
                    dt1 = dtx
                Next
            Else
                ErroRec = $"Erro: {response.StatusCode}"
            End If
        End Using


    End Function
    ''' <summary>
    ''' Fetches the webhook registration at a fixed path; GetAsync("") requests the BaseAddress
    ''' itself, and the result or error text goes into DadosRec.
    ''' </summary>
    Public Async Function ObterInformacoesWebhookPix(Cert As X509Certificate2) As Task
        Dim handler As New WebRequestHandler()
        handler.ClientCertificates.Add(Cert)

        Using client As New HttpClient(handler)
            client.BaseAddress = New Uri(UrlBaseSicredi & "/api/v2/webhook/00000000000000")
            client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Bearer", TokenRec)

            Dim response As HttpResponseMessage = Await client.GetAsync("")

            If response.IsSuccessStatusCode Then
                Dim responseContent As String = Await response.Content.ReadAsStringAsync()

                Dim obj As JObject = JObject.Parse(responseContent)

                ' JObject.ToString produces indented multi-line JSON after the label.
                DadosRec = $"Webhook Pix: {obj.ToString}"

            Else
                DadosRec = $"Erro: {response.StatusCode}"
            End If
        End Using
    End Function

End Module
