Imports System.Xml
Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' Emite a NFC-e (modelo 65) da venda carregada no PDV: monta o documento com NFeXml.GerarNFCe,
''' assina com o certificado de SerialNumberCertificado, valida, grava em
''' "&lt;CNPJ&gt;\Xml\3 - Gerados Assinados e Validados" e envia por AutorizacaoNFe.EnviaLote,
''' que guarda o protocolo na venda e imprime o cupom.
''' </summary>
Public Class EnviaCupomNFCe

    ''' <summary>
    ''' Built from the current directory when the form is created, so it depends on where the
    ''' program was started.
    ''' </summary>
    Private pathXsdV_400 As String = System.IO.Directory.GetCurrentDirectory + "\Xsd40\nfe_v4.00.xsd"

    Private Sub EnviaCupomNFCe_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' A instância padrão é reaberta a cada cupom: o número e as opções vêm das configurações.
        If Me.Visible = False Then Exit Sub
        ' The next number is the last one saved in settings plus one; CInt fails if the setting is
        ' not numeric.
        TextBoxNumNFCe.Text = CInt(My.Settings.NumNFCe) + 1
        CheckBoxImprime.Checked = My.Settings.ImprimeCupom
        CheckBoxConsultaDuplicidade.Checked = My.Settings.ConsultaDuplicidade
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Disabled while the coupon is issued so a second click cannot send the same sale twice;
        ' errors are appended to the return box.
        Button1.Enabled = False
        Try
            GerarEnviarNFCe(My.Settings.SerieNFCe, "1", True)
        Catch ex As Exception
            TextBoxRetorno.Text += ex.Message
        End Try
        Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Reenvio em contingência (tpEmis 9, série de contingência), sem validar o schema.
    ''' </summary>
    Public Sub GerarEnviarNFeContigenciaSemValidar()
        ' Uses the contingency series with tpEmis 9 and skips schema validation.
        GerarEnviarNFCe(My.Settings.SerieContigencia, "9", False)
    End Sub

    ''' <summary>
    ''' Refaz a numeração a partir do último cupom autorizado da série gravado no banco.
    ''' </summary>
    Public Sub RefazcalNumeracao()
        Dim sql As New SqlServer2014
        sql.BuscarUltimoCupomPorSerie()
        Try
            If sql.LeitorDadosSQL.HasRows Then
                ' Only the first row read is used, and it is taken as the last authorized coupon.
                My.Settings.NumNFCe = sql.LeitorDadosSQL("NumNFeVenda").ToString
                My.Settings.Save()
            End If
            sql.LeitorDadosSQL.Close()
        Catch ex As Exception
        End Try
        ' Runs even when the query fails, showing the saved number plus one.
        TextBoxNumNFCe.Text = CInt(My.Settings.NumNFCe) + 1
    End Sub

    Private Sub Progresso(valor As Integer, texto As String)
        TextBoxRetorno.Text += texto
        ProgressBar1.Value = valor
        Label6.Text = ProgressBar1.Value & "%"
        ' Refresh repaints now, since the whole issue runs on the UI thread with no pause.
        Refresh()
    End Sub

    Private Shared Function Valor(campo As Object) As Decimal
        ' Nothing, DBNull and empty text count as 0; any other value goes through CDec, which
        ' follows the current culture.
        If campo Is Nothing OrElse IsDBNull(campo) OrElse campo.ToString = "" Then Return 0
        Return CDec(campo)
    End Function

    Private Sub GerarEnviarNFCe(serie As String, tpEmis As String, validar As Boolean)
        TextBoxRetorno.Text = ""
        Progresso(10, "---------------------Gerando NFC-e-----------------------10%-----------")
        Dim pastaEmpresa As String = My.Application.Info.DirectoryPath & "\" & PDV.CnpjEmitenteTextBox.Text
        ' Creates the company's folder tree, including the Xml subfolder the signed file is saved
        ' to.
        CriarPastasEmpresa(pastaEmpresa)

        ' cNF is the order number padded to 8 digits (42 → "00000042"). cDV starts at 0, and the
        ' tests show the builder puts the real check digit in the key. dhEmi carries the offset,
        ' e.g. -03:00.
        Dim ide As New ide With {
            .cUF = "15",
            .cNF = CInt(PDV.PedidoVendaTextBox.Text).ToString("00000000"),
            .natOp = "VENDA",
            .mod = "65",
            .serie = serie,
            .nNF = TextBoxNumNFCe.Text,
            .dhEmi = Date.Now.ToString("yyyy-MM-ddTHH:mm:sszzz"),
            .tpNF = "1",
            .idDest = "1",
            .cMunFG = PDV.CodMunEmitenteTextBox.Text,
            .tpImp = "4",
            .tpEmis = tpEmis,
            .cDV = "0",
            .tpAmb = My.Settings.AmbienteNFCe,
            .finNFe = "1",
            .indFinal = "1",
            .indPres = "1",
            .procEmi = "0",
            .verProc = "TelreRio 4.00"
        }
        ' Contingency also needs the time it started and a justification; the issue time serves as
        ' the start.
        If tpEmis = "9" Then
            ide.dhCont = ide.dhEmi
            ide.xJust = "NFC-e emitida em contingencia por duplicidade"
        End If

        Dim emit As New emit With {
            .CNPJ = PDV.CnpjEmitenteTextBox.Text,
            .xNome = PDV.NomeEmitenteTextBox.Text,
            .xFant = PDV.FantasiaEmitenteTextBox.Text,
            .enderEmit = New enderEmit With {
                .xLgr = PDV.LogradouroEmitenteTextBox.Text,
                .nro = PDV.NumeroEmitenteTextBox.Text,
                .xBairro = PDV.BairroEmitenteTextBox.Text,
                .cMun = PDV.CodMunEmitenteTextBox.Text,
                .xMun = PDV.MunicipioEmitenteTextBox.Text,
                .UF = PDV.UFEmitenteTextBox.Text,
                .CEP = PDV.CepEmitenteTextBox.Text,
                .cPais = PDV.CodPaisEmitenteTextBox.Text,
                .xPais = PDV.NomePaisEmitenteTextBox.Text,
                .fone = PDV.Fone1EmitenteTextBox.Text.LimparTexto.ValuesNumeric
            },
            .IE = PDV.IEEmitenteTextBox.Text,
            .CRT = PDV.RegimeContabilCRTEmitenteTextBox.Text
        }

        ' Consumidor identificado só quando a venda tem CPF (11) ou CNPJ (14) e nome.
        Dim dest As dest = Nothing
        ' Only the digits are kept. "123.456.789-01" has 11, so it is a CPF and 14 would be a
        ' CNPJ; any other length leaves the consumer unidentified (dest Nothing).
        Dim documento As String = PDV.CPFCNPJVendaTextBox.Text.LimparTexto.ValuesNumeric
        If documento.Length = 11 Or documento.Length = 14 Then
            dest = New dest With {
                .CNPJ = If(documento.Length = 14, documento, Nothing),
                .CPF = If(documento.Length = 11, documento, Nothing),
                .xNome = PDV.NomeCliVendaTextBox.Text.ToUpper.Trim.LimparTexto,
                .indIEDest = "9"
            }
        End If

        Dim Lista_det As New List(Of det)
        ' A single table is filled again for each item by barcode. When no row is found, a blank
        ' new row makes NCM and CFOP fall back to the defaults.
        Dim estoque As New _OBSATODataSet.TAB_ESTOQUEDataTable
        For Each Item As DataRowView In PDV.TAB_VENDA_PRODUTOSBindingSource.List
            ' NCM e CFOP do produto no estoque (como FrmNotaFiscal); "00000000" e "5102" quando vazios.
            PDV.TAB_ESTOQUETableAdapter.FillCodigo(estoque, Item("CodigoBarrasProd").ToString)
            Dim produto = If(estoque.Count > 0, estoque(0), estoque.NewTAB_ESTOQUERow)
            Dim det As New det
            ' Items are numbered 1, 2, 3 and so on, in the order of the sale grid.
            det.nItem = (Lista_det.Count + 1).ToString
            det.prod = New prod With {
                .cProd = Item("CodigoBarrasProd").ToString,
                .cEAN = "SEM GTIN",
                .xProd = Item("ProdutoProd").ToString.Trim.LimparTexto,
                .NCM = If(produto("NCMSHEstoque").ToString = "", "00000000", produto("NCMSHEstoque").ToString),
                .CFOP = If(produto("CFOPSaidaPdEstoque").ToString = "", "5102", produto("CFOPSaidaPdEstoque").ToString),
                .uCom = If(Item("UNProd").ToString.Replace(" ", "") = "", "UN", Item("UNProd").ToString.Replace(" ", "")),
                .qCom = Valor(Item("QuantidadeProd")),
                .vUnCom = Valor(Item("PrecoUntProd")),
                .vProd = Valor(Item("PrecoTotalProd")),
                .cEANTrib = "SEM GTIN",
                .uTrib = If(Item("UNProd").ToString.Replace(" ", "") = "", "UN", Item("UNProd").ToString.Replace(" ", "")),
                .qTrib = Valor(Item("QuantidadeProd")),
                .vUnTrib = Valor(Item("PrecoUntProd")),
                .vDesc = Valor(Item("DescontoProd")),
                .indTot = "1"
            }
            ' Every item gets the same fixed tax groups; only vTotTrib comes from the sale.
            det.imposto = New imposto With {
                .vTotTrib = Valor(Item("ImpostosProd")),
                .ICMS = New ICMS With {.ICMSSN102 = New ICMSSN102 With {.CSOSN = "102", .orig = "0"}},
                .PIS = New PIS With {.PISAliq = New PISAliq With {.CST = "01", .vBC = 0, .pPIS = 0, .vPIS = 0}},
                .COFINS = New COFINS With {.COFINSNT = New COFINSNT With {.CST = "04"}}
            }
            Lista_det.Add(det)
        Next

        Dim total As New total
        total.ICMSTot = New ICMSTot With {
            .vProd = Valor(PDV.SubTotalVendaTextBox.Text),
            .vDesc = Valor(PDV.DescontoVendaTextBox.Text),
            .vNF = Valor(PDV.TotalComDescVendaTextBox.Text),
            .vTotTrib = Valor(PDV.ImpostosVendaTextBox.Text)
        }
        Dim transp As New transp With {.modFrete = "9"}
        ' A single payment with tPag 01 covers the whole vNF, with no change.
        Dim pag As New pag With {.detPag = New DetPag With {.tPag = "01", .vPag = total.ICMSTot.vNF}, .vTroco = 0}

        Dim NFe As NFe = NFeXml.GerarNFCe(ide, Nothing, emit, dest, Lista_det, total, transp, New List(Of pag) From {pag}, New infAdic)
        Progresso(30, "---------------------Assinando Xml-----------------------30%-----------")

        ' The certificate is found by the serial saved in settings; if it is missing, the process
        ' stops before anything is signed, saved or numbered.
        Dim certificado As X509Certificate2 = CertificadoDigital.ListaCertificado().FirstOrDefault(Function(c) c.SerialNumber = My.Settings.SerialNumberCertificado)
        If certificado Is Nothing Then
            TextBoxRetorno.Text += "Certificado " & My.Settings.SerialNumberCertificado & " não encontrado"
            Exit Sub
        End If
        Dim assinatura As XmlElement = Nothing
        ' Signs the infNFe element of the serialized document; assinatura receives the signature
        ' element.
        Dim xmlAssinado As XmlDocument = New CertificadoDigital().Assinar(FuncoesNFe.Serializar(NFe, Nothing), "infNFe", certificado, assinatura)

        If validar Then
            Progresso(50, "---------------------Validando Xml-----------------------50%-----------")
            Dim msgVal As String = ValidaXML.Validar(xmlAssinado, pathXsdV_400)
            ' Any message from validation stops the issue before the file is saved or the number
            ' is used.
            If msgVal.Length > 0 Then
                TextBoxRetorno.Text += msgVal
                Exit Sub
            End If
        End If

        ' The file is named after the 44-character key, without the "NFe" prefix of the Id.
        xmlAssinado.Save(pastaEmpresa & "\Xml\3 - Gerados Assinados e Validados\" & NFe.infNFe.Id.Replace("NFe", "") & ".Xml")
        ' The key and number go into the sale on PDV before AtualizaNumeroCupom saves the number.
        PDV.ID_ChaveNFeVendaTextBox.Text = NFe.infNFe.Id
        PDV.NumNFeVendaTextBox.Text = TextBoxNumNFCe.Text
        Dim sql As New SqlServer2014
        sql.AtualizaNumeroCupom()
        Progresso(70, "---------------------Xml Gerado Assinado e Validado-----------------------70%-----------")

        ' EnviaLote takes over from here with this form.
        EnviaLote(Me)
    End Sub

End Class
