' Builds a model 55 NF-e, layout 4.00, from the sale open on the PDV form and carries it through
' serialization, signing with the certificate picked on PDV, XSD validation, wrapping in an
' asynchronous lot, sending and receipt polling. Each step files its XML under "<CNPJ>\Xml", in
' one numbered folder per step. GerarEnviarNFe40 drives the whole chain and sets urlWs, which the
' two web service functions then read, so they only work after it has run. On approval the sale is
' recorded on PDV and the note number is saved in the settings, and the load handler turns that
' number into the next proposed one. A second path reads the approved XML back from its month
' folder and posts it to a web service that returns the DANFE as a PDF, while the frmproc progress
' window is shared by the steps of each emission.
Option Explicit On
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports NFeLib
Imports NFeLib.WebService
Imports System.Security.Cryptography
Imports System.Text
Imports NFeLib.NotaFiscal
Imports NFeLib.NotaFiscal.NFe


''' <summary>
''' Almost every input comes from the PDV form's controls and data set rather than this form's own,
''' so PDV must hold a loaded sale, its items grid and the emitter's data before an emission starts.
''' </summary>
Public Class FrmNotaFiscal

#Region "Variaveis"

    Private configServico As ConfigServWeb = New ConfigServWeb()
    ''' <summary>
    ''' Receives the signature element produced by CertificadoDigital.Assinar during signing. It is
    ''' read right after that call and keeps the last note's signature between emissions.
    ''' </summary>
    Private assinaturaDig As XmlElement = Nothing
    ''' <summary>
    ''' Holds the service URLs for the emitter's UF and environment. It is assigned at the start of
    ''' each emission and read by the authorization and receipt functions when they build their web
    ''' service objects.
    ''' </summary>
    Private urlWs As New ListaUrl
    Private pathXsdV_310 As String = System.IO.Directory.GetCurrentDirectory + "\Xsd310\nfe_v4.00.xsd"
    ''' <summary>
    ''' Schema used to validate the signed note. The path is resolved once, when the form is
    ''' created, against the working directory of that moment, so a later change of directory does
    ''' not move it.
    ''' </summary>
    Private pathXsdV_400 As String = System.IO.Directory.GetCurrentDirectory + "\Xsd40\nfe_v4.00.xsd"
    Private pathImg As String = System.IO.Directory.GetCurrentDirectory + "\img\"
    ''' <summary>
    ''' Progress window shared by every step of an emission. GerarEnviarNFe40 replaces it with a new
    ''' one at its start, and the branches that end the flow close it.
    ''' </summary>
    Private frmproc As New frmProcess
#End Region

#Region "Emitir NFe"
    ''' <summary>
    ''' Runs one full emission for the sale open on PDV and shows each step on the progress window.
    ''' Item data come from the sale grid and from the stock row loaded for each item, totals come
    ''' from PDV's summary boxes, and the note number comes from this form's box. Any exception ends
    ''' the method at that step and reaches the click handler, so files already written by earlier
    ''' steps stay on disk and nothing is recorded.
    ''' </summary>
    Public Sub GerarEnviarNFe40()

        frmproc = New frmProcess
        frmproc.Show()
        ' TopMost keeps the progress window above PDV and this form while the later steps update
        ' it.
        frmproc.TopMost = True
        frmproc.LabelProcess.Text = "Inicializando processo"
        frmproc.ProgressBar1.Value = 20
        ' The percent label repeats the bar value, so a bar at 20 shows 20%.
        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
        Dim ide As New ide
        Dim NFref As New NFref
        Dim emit As New emit
        Dim dest As New dest
        Dim det As New det
        Dim Lista_det As List(Of det) = New List(Of det)
        Dim fat As New fat
        Dim dup As New dup
        Dim Lista_dup As List(Of dup) = New List(Of dup)
        Dim total As New total
        Dim transp As New transp
        Dim DetPag As New DetPag
        Dim pag As New pag
        Dim Lista_pag As List(Of pag) = New List(Of pag)
        Dim infAdic As New infAdic
        Dim envioLote As New enviNFe
        ' The same environment setting goes into the URL lookup and into ide.tpAmb below, so the
        ' endpoint and the environment declared in the note agree.
        urlWs = WsAmbientesSefaz.InicializaURL(PDV.UFEmitenteTextBox.Text, My.Settings.AmbienteNFCe, My.Settings.AutorizaNotaFiscal, My.Settings.RetAutorizaNotaFiscal, "1", "15")

        urlWs.Versao = "4.00"
        ide.cUF = "15"
        ' Eight-digit zero-padded code: 1 formats as 00000001, and the value is the same for every
        ' note.
        ide.cNF = Convert.ToInt64("1").ToString("00000000")
        ide.natOp = "VENDA"
        ide.mod = "55"
        ide.serie = "1"
        ' Taken as typed. The load handler proposes the last saved number plus one, and the number
        ' is saved back only after approval.
        ide.nNF = TextBox1NumeroNFe.Text
        ' T is not a format specifier, so it is copied literally, and zzz appends the local UTC
        ' offset as sign, hours, colon and minutes.
        ide.dhEmi = Date.Now.ToString("yyyy-MM-ddTHH:mm:sszzz")
        ide.dhSaiEnt = Date.Now.ToString("yyyy-MM-ddTHH:mm:sszzz")
        ide.tpNF = "1"
        ide.idDest = ComboBoxTipoEstado.Text ' "1"  '1 - Dentro do Estado 2 - Fora do Estado
        ide.indFinal = "1"
        ide.indPres = "1"
        ide.cMunFG = PDV.CodMunEmitenteTextBox.Text
        ide.tpImp = "1" '  1 - Danfe Normal Retrato ,2 - Danfe Normal Paisagem
        ide.tpEmis = "1"
        ide.cDV = "0"
        ide.tpAmb = My.Settings.AmbienteNFCe
        ide.finNFe = "1"
        ide.procEmi = "0"
        ide.verProc = "BrasaTix 4.00"

        emit.CNPJ = PDV.CnpjEmitenteTextBox.Text
        emit.xNome = PDV.NomeEmitenteTextBox.Text
        emit.xFant = PDV.FantasiaEmitenteTextBox.Text
        ' Emitter data come from PDV's emitter boxes. The phone passes through LimparTexto and
        ' ValuesNumeric, and the complement is fixed to S/N.
        emit.enderEmit = New enderEmit With {
             .xLgr = PDV.LogradouroEmitenteTextBox.Text,
             .nro = PDV.NumeroEmitenteTextBox.Text,
             .xBairro = PDV.BairroEmitenteTextBox.Text,
             .cMun = PDV.CodMunEmitenteTextBox.Text,
             .xMun = PDV.MunicipioEmitenteTextBox.Text,
             .UF = PDV.UFEmitenteTextBox.Text,
             .CEP = PDV.CepEmitenteTextBox.Text,
             .cPais = PDV.CodPaisEmitenteTextBox.Text,
             .xPais = PDV.NomePaisEmitenteTextBox.Text,
             .fone = PDV.Fone1EmitenteTextBox.Text.LimparTexto.ValuesNumeric,
             .xCpl = "S/N"
         }

        emit.IE = PDV.IEEmitenteTextBox.Text
        emit.CRT = PDV.RegimeContabilCRTEmitenteTextBox.Text

        dest = New dest
        ' Only the text length picks the document type: 14 characters fill CNPJ, 11 fill CPF, and
        ' any other length leaves both Nothing. Punctuation is not removed first, so the box must
        ' hold digits only for the length test to pick the right field.
        dest.CNPJ = If(PDV.CPFCNPJVendaTextBox.Text.Length = 14, PDV.CPFCNPJVendaTextBox.Text, Nothing)
        dest.CPF = If(PDV.CPFCNPJVendaTextBox.Text.Length = 11, PDV.CPFCNPJVendaTextBox.Text, Nothing)
        dest.xNome = PDV.NomeCliVendaTextBox.Text.ToUpper.Trim.LimparTexto
        ' Street, district and city are upper-cased, cut to 60 characters and passed through
        ' LimparTexto. The number is always "--", and the country is fixed to 1058 with BRASIL.
        dest.enderDest = New enderDest With {
            .xLgr = PDV.EnderecoVendaTextBox.Text.ToUpper.Left(60).Replace(",", "").Trim.LimparTexto,
            .xCpl = Nothing,
            .xBairro = PDV.BairroVendaTextBox.Text.ToUpper.Left(60).Replace(",", "").Trim.LimparTexto,
            .nro = "--",
            .cMun = If(PDV.CodMunCliVendaTextBox.Text = "", PDV.CodMunEmitenteTextBox.Text, PDV.CodMunCliVendaTextBox.Text),
            .xMun = PDV.CidadeVendaTextBox.Text.ToUpper.Left(60).Trim().LimparTexto,
            .UF = PDV.UFVendaTextBox.Text.ToUpper(),
            .CEP = If(PDV.CEPVendaTextBox.Text = "", PDV.CepEmitenteTextBox.Text.ToString, PDV.CEPVendaTextBox.Text),
            .cPais = "1058",
            .xPais = "BRASIL".ToString(),
            .fone = If(PDV.TelefoneVendaTextBox.Text.Length > 8, PDV.TelefoneVendaTextBox.Text.LimparTexto.ValuesNumeric, Nothing)
        }

        ' The combo's text is compared with a number, so VB converts it to a number first, and
        ' text that is not numeric throws here. Values other than 9, 1 and 2 leave IE and
        ' indIEDest unset. All three branches copy the same RG box into IE and clear the e-mail.
        If IndIeDestCmboBox.Text = 9 Then
            dest.IE = PDV.DocRGVendaTextBox.Text
            dest.indIEDest = "9"
            dest.email = ""
        End If

        If IndIeDestCmboBox.Text = 1 Then
            dest.IE = PDV.DocRGVendaTextBox.Text
            dest.indIEDest = "1"
            dest.email = ""
        End If

        If IndIeDestCmboBox.Text = 2 Then
            dest.IE = PDV.DocRGVendaTextBox.Text
            dest.indIEDest = "2"
            dest.email = ""
        End If

        With PDV

            ' One det is built per grid row. The index i only addresses the grid, while the item
            ' number itself comes from cell 0.
            For i As Integer = 0 To .TAB_VENDA_PRODUTOSDataGridView.RowCount - 1
                'monta a lista de produtos   
                .TAB_ESTOQUETableAdapter.FillCodigo(._OBSATODataSet.TAB_ESTOQUE, .TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(1).Value.ToString())
                ' FillCodigo above loads the stock row for the product code in cell 1. The NCM,
                ' tax situation and CFOP of this item are read from PDV's stock text boxes, so
                ' those boxes must show that freshly loaded row. Empty ones get defaults written
                ' back into the boxes: NCM 00000000, situation 102, CFOP 5102.
                If .NCMSHEstoqueTextBox.Text = "" Then
                    .NCMSHEstoqueTextBox.Text = "00000000"
                End If
                If .SituacaoTrbEstoqueTextBox.Text = "" Then
                    .SituacaoTrbEstoqueTextBox.Text = "102"
                End If
                If .CFOPSaidaPdEstoqueTextBox.Text = "" Then
                    .CFOPSaidaPdEstoqueTextBox.Text = "5102"
                End If
                ' Cell 6 carries the item discount, which is formatted with N2 into vDesc below.
                Dim ValorDesconto As Double = CDbl(.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(6).Value)

                ' A new det is created for each row, so an item whose situation matches no branch
                ' below ends up with imposto unset rather than with the previous item's taxes.
                det = New det
                det.nItem = .TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(0).Value
                ' Grid cells used: 0 item number, 1 product code, 2 description, 3 unit with
                ' spaces removed (also used as the taxable unit), 4 quantity, 5 unit price, 7 line
                ' total and 23 vTotTrib. An NCM of 7 characters gets a leading zero, so 1234567
                ' becomes 01234567. A buyer UF different from the emitter's forces CFOP 6403
                ' whatever the stock CFOP is. vProd uses N2 under the current culture, so 1234.5
                ' becomes 1.234,50 under pt-BR.
                det.prod = New prod With
                {
                    .cProd = PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(1).Value,
                    .cEAN = "SEM GTIN",
                    .xProd = PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(2).Value.ToString.Trim.LimparTexto,
                    .NCM = If(PDV.NCMSHEstoqueTextBox.Text.Length = 7, "0" & PDV.NCMSHEstoqueTextBox.Text, PDV.NCMSHEstoqueTextBox.Text),
                    .CEST = "0000000",
                    .CFOP = If(PDV.UFVendaTextBox.Text <> PDV.UFEmitenteTextBox.Text, "6403", PDV.CFOPSaidaPdEstoqueTextBox.Text),
                    .uCom = PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(3).Value.ToString.Replace(" ", ""),
                    .qCom = PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(4).Value.ToString.ToDecimal,
                    .vUnCom = PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(5).Value.ToString.ToDecimal,
                    .vProd = $"{PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(7).Value.ToString.ToDecimal:N2}",
                    .cEANTrib = "SEM GTIN",
                    .uTrib = PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(3).Value.ToString.Replace(" ", ""),
                    .qTrib = PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(4).Value.ToString.ToDecimal,
                    .vUnTrib = PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(5).Value.ToString.ToDecimal,
                    .vFrete = $"{"0":N2}",
                    .vSeg = $"{"0":N2}",
                    .vDesc = $"{ValorDesconto:N2}",
                    .vOutro = $"{"0":N2}",
                    .indTot = "1"
            }

                ' Tax groups are picked by exact text match on the situation box: 102, 101, 500,
                ' 900, 60, 0 and 90. The match is on text, so 00 does not take the 0 branch. In
                ' every group the ICMS origin is 0.
                If .SituacaoTrbEstoqueTextBox.Text = "102" Then
                    ' CSOSN 102 carries ICMS with CSOSN and origin only, PIS with CST 01 and zero
                    ' base, rate and value, and COFINS as CST 04 with no amounts.
                    det.imposto = New imposto With
                        {
                            .vTotTrib = $"{PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(23).Value.ToString.ToDecimal:N2}",
                            .ICMS = New ICMS With {.ICMSSN102 = New ICMSSN102 With {.CSOSN = "102", .orig = "0"}},
                            .PIS = New PIS With {.PISAliq = New PISAliq With {.CST = "01", .vBC = CDec("0"), .pPIS = CDec("0"), .vPIS = CDec("0")}},
                            .COFINS = New COFINS With {.COFINSNT = New COFINSNT With {.CST = "04"}}
                        }
                End If

                If .SituacaoTrbEstoqueTextBox.Text = "101" Then

                    ' For 101 the IPI CST and the PIS CST copy the situation text itself, while
                    ' the COFINS CST comes from the separate COFINS situation box. All bases,
                    ' rates and values are zero, and IPI uses enquadramento 999 with class 99.
                    det.imposto = New imposto With
                        {.vTotTrib = $"{PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(23).Value.ToString.ToDecimal:N2}",
                            .ICMS = New ICMS With {.ICMSSN101 = New ICMSSN101 With {.CSOSN = "101", .orig = "0"}},
                            .IPI = New IPI With
                                {
                                    .cEnq = "999",
                                    .clEnq = "99",
                                    .IPITrib = New IPITrib With
                                    {
                                        .CST = PDV.SituacaoTrbEstoqueTextBox.Text,
                                        .vBC = $"{"0":N2}",
                                        .pIPI = "0",
                                        .vIPI = $"{"0":N2}"
                                    }
                                },
                            .PIS = New PIS With {.PISOutr = New PISOutr With {.CST = PDV.SituacaoTrbEstoqueTextBox.Text,
                                .vBC = CDec("0"),
                                .pPIS = CDec("0"),
                                .vPIS = CDec("0")
                            }},
                            .COFINS = New COFINS With {.COFINSOutr = New COFINSOutr With {.CST = PDV.SituacaoTrbConfinsEstoqueTextBox.Text,
                                    .vBC = CDec("0"),
                                    .pCOFINS = CDec("0"),
                                    .vCOFINS = CDec("0")
                                    }
                            }
                        }
                End If

                If .SituacaoTrbEstoqueTextBox.Text = "500" Then
                    ' CSOSN 500 uses the same PIS and COFINS groups as 102, with only the ICMS
                    ' group changed.
                    det.imposto = New imposto With
                        {.vTotTrib = $"{PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(23).Value.ToString.ToDecimal:N2}",
                         .ICMS = New ICMS With {.ICMSSN500 = New ICMSSN500 With {.CSOSN = "500", .orig = "0"}},
                         .PIS = New PIS With {.PISAliq = New PISAliq With {.CST = "01", .vBC = CDec("0"), .pPIS = CDec("0"), .vPIS = CDec("0")}},
                         .COFINS = New COFINS With {.COFINSNT = New COFINSNT With {.CST = "04"}}
                         }
                End If

                ' For 900 the PIS CST comes from the PIS situation box and the COFINS CST from
                ' SituacaoItemEstoqueTextBox, with zero bases, rates and values.
                If .SituacaoTrbEstoqueTextBox.Text = "900" Then
                    det.imposto = New imposto With
                        {.vTotTrib = $"{PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(23).Value.ToString.ToDecimal:N2}",
                        .ICMS = New ICMS With {.ICMSSN900 = New ICMSSN900 With {.CSOSN = "900", .orig = "0"}},
                            .IPI = New IPI With
                                {
                                    .cEnq = "999",
                                    .clEnq = "99",
                                    .IPITrib = New IPITrib With
                                               {
                                                   .CST = PDV.SituacaoTrbEstoqueTextBox.Text,
                                                   .vBC = $"{"0":N2}",
                                                   .pIPI = "0",
                                                   .vIPI = $"{"0":N2}"
                                               }
                    },
                        .PIS = New PIS With {.PISOutr = New PISOutr With {.CST = PDV.SituacaoTrbPIsEstoqueTextBox.Text,
                                             .pPIS = CDec("0"),
                                             .vBC = $"{"0":N2}",
                                             .vPIS = $"{"0":N2}"
                                             }},
                        .COFINS = New COFINS With {.COFINSOutr = New COFINSOutr With {.CST = PDV.SituacaoItemEstoqueTextBox.Text,
                                                   .pCOFINS = CDec("0"),
                                                   .vBC = CDec("0")}}
                                             }
                End If

                If .SituacaoTrbEstoqueTextBox.Text = "60" Then
                    det.imposto = New imposto With
                        {.vTotTrib = $"{PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(23).Value.ToString.ToDecimal:N2}",
                            .ICMS = New ICMS With {.ICMS60 = New ICMS60 With {.CST = "60", .orig = "0"}},
                            .PIS = New PIS With {.PISAliq = New PISAliq With {.CST = "01", .vBC = CDec("0"), .pPIS = CDec("0"), .vPIS = CDec("0")}},
                            .COFINS = New COFINS With {.COFINSNT = New COFINSNT With {.CST = "04"}}
                        }
                End If

                If .SituacaoTrbEstoqueTextBox.Text = "60" Then
                    det.imposto = New imposto With
                        {.vTotTrib = $"{PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(23).Value.ToString.ToDecimal:N2}",
                            .ICMS = New ICMS With {.ICMS60 = New ICMS60 With {.CST = "60", .orig = "0"}},
                            .PIS = New PIS With {.PISAliq = New PISAliq With {.CST = "01"}},
                            .COFINS = New COFINS With {.COFINSAliq = New COFINSAliq With {.CST = "01"}}
                     }
                End If


                ' CST 00 gives ICMS with base mode 3 and a 17 percent rate, PIS at 0,65 and COFINS
                ' at 3 percent, while bases and amounts stay zero. CDec reads "0,65" with the
                ' current culture, so it is 0.65 only where the comma is the decimal separator.
                ' Where the comma is a group separator, the result is 65.
                If .SituacaoTrbEstoqueTextBox.Text = "0" Then
                    det.imposto = New imposto With
                        {.vTotTrib = $"{PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(23).Value.ToString.ToDecimal:N2}",
                            .ICMS = New ICMS With {.ICMS00 = New ICMS00 With
                                {
                                    .CST = "00",
                                    .modBC = "3",
                                    .pICMS = CDec("17"),
                                    .orig = "0"
                                }
                            },
                            .PIS = New PIS With {.PISAliq = New PISAliq With
                                {
                                    .CST = "01",
                                    .vBC = CDec("0"),
                                    .pPIS = CDec("0,65"),
                                    .vPIS = CDec("0")
                               }
                            },
                            .COFINS = New COFINS With
                                {
                                    .COFINSAliq = New COFINSAliq With
                                    {
                                        .CST = "01",
                                        .vBC = CDec("0"),
                                        .pCOFINS = CDec("3"),
                                        .vCOFINS = CDec("0")
                                    }
                                }
                        }
                End If

                ' CST 90 sets ICMS90 with origin only, PIS with CST 99 and zero values, and COFINS
                ' as non-taxed with CST 99.
                If .SituacaoTrbEstoqueTextBox.Text = "90" Then
                    det.imposto = New imposto With
                        {.vTotTrib = $"{PDV.TAB_VENDA_PRODUTOSDataGridView.Rows(i).Cells(23).Value.ToString.ToDecimal:N2}",
                            .ICMS = New ICMS With
                                {
                                    .ICMS90 = New ICMS90 With
                                        {
                                            .CST = "90",
                                            .orig = "0"
                                        }
                                },
                            .PIS = New PIS With
                                {
                                    .PISAliq = New PISAliq With
                                        {
                                            .CST = "99",
                                            .vBC = CDec("0"),
                                            .pPIS = CDec("0"),
                                            .vPIS = CDec("0")
                                        }
                                },
                            .COFINS = New COFINS With
                                {
                                    .COFINSNT = New COFINSNT With
                                        {
                                            .CST = "99"
                                        }
                                }
                        }
                End If

                ' Adicionar Produtos
                Lista_det.Add(det)
            Next
        End With

        ' Criando Totais a Venda
        Dim vBC = Convert.ToDouble(CDbl("0,00"))
        ' Totals are not summed from Lista_det. Product value, discount, note total and tax total
        ' come from PDV's summary boxes and every other total is zero, so those boxes must agree
        ' with the grid lines.
        Dim vICMS = Convert.ToDouble(CDbl("0,00"))
        Dim vBCST = Convert.ToDouble(CDbl("0,00"))
        ' CDbl throws on an empty or non-numeric box, and that aborts the emission before any file
        ' is written.
        Dim vProd = CDbl(PDV.SubTotalVendaTextBox.Text)
        Dim vFrete = Convert.ToDouble(CDbl("0,00"))
        Dim vSeg = Convert.ToDouble(CDbl("0,00"))
        Dim vDesc = CDbl(PDV.DescontoVendaTextBox.Text)
        Dim vII = Convert.ToDouble(CDbl("0,00"))
        Dim vIPI = Convert.ToDouble(CDbl("0,00"))
        Dim vPIS = Convert.ToDouble(CDbl("0,00"))
        Dim vCOFINS = Convert.ToDouble(CDbl("0,00"))
        Dim vOutro = Convert.ToDouble(CDbl("0,00"))
        Dim vNF = CDbl(PDV.TotalComDescVendaTextBox.Text)
        Dim vTotTrib = CDec(PDV.ImpostosVendaTextBox.Text)
        ' Each value is written with N2 under the current culture, the same way as the item
        ' fields, while vST is the plain text 0 and vICMSDeson is a decimal zero.
        total.ICMSTot = New ICMSTot With
         {
                .vBC = $"{vBC:N2}",
                .vICMS = $"{vICMS:N2}",
                .vBCST = $"{vBCST:N2}",
                .vST = "0",
                .vProd = $"{vProd:N2}",
                .vFrete = $"{vFrete:N2}",
                .vSeg = $"{vSeg:N2}",
                .vDesc = $"{vDesc:N2}",
                .vII = $"{vII:N2}",
                .vIPI = $"{vIPI:N2}",
                .vPIS = $"{vPIS:N2}",
                .vCOFINS = $"{vCOFINS:N2}",
                .vOutro = $"{vOutro:N2}",
                .vNF = $"{vNF:N2}",
                .vTotTrib = $"{vTotTrib.ToString.ToDecimal:N2}",
                .vICMSDeson = CDec("0")
         }
        ' Freight mode 9, with no carrier or volume data filled.
        transp.modFrete = "9"
        pag = New pag
        pag.detPag = New DetPag
        ' The note total text converts implicitly to Double, and FormatNumber then writes it with
        ' two decimals in the current culture.
        Dim valorpago As Double = PDV.TotalComDescVendaTextBox.Text
        ' finNFe was set to 1 above, so the else branch is taken: payment type 01 for the whole
        ' note total, with no change. A purpose of 3 or 4 gives type 90 with no amount.
        If ide.finNFe = 3 Or ide.finNFe = 4 Then
            pag.detPag.tPag = "90"
        Else
            pag.detPag.tPag = "01"
            pag.detPag.vPag = FormatNumber(valorpago)
            pag.vTroco = "0"
        End If
        ' A single payment entry covers the whole note.
        Lista_pag.Add(pag)

        ' Every part built so far goes into one NFe object. NFref and infAdic are passed as
        ' created, with nothing set.
        Dim NFe As NFe = Global.XmlNFe.GerarNFe(ide, NFref, emit, dest,
         Lista_det, total, transp, Lista_pag, infAdic)
        ' Gerando XML da NFe
        frmproc.LabelProcess.Text = "Criando Xml"
        frmproc.ProgressBar1.Value = 38
        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
        Dim xmlNFe As New XmlDocument
        ' Serialized before signing. This unsigned document is what the first step folder
        ' receives.
        xmlNFe = FuncoesNFe.Serializar(NFe, Nothing)
        ' The step folders under "<CNPJ>\Xml" are created when missing. At this point the key box
        ' still holds the sale's previous value; it is replaced only after a response.
        ' Mono: MONO_IOMAP maps no relative path given to CreateDirectory (it makes one folder whose name holds the
        ' backslashes), so the folders are made from the full path, which is the same folder on .NET.
        CriarPastasEmpresa(IO.Directory.GetCurrentDirectory() & "\" & PDV.CnpjEmitenteTextBox.Text)
        ' The path is relative, so it resolves against the same current directory passed to
        ' CriarPastasEmpresa. XmlDocument.Save overwrites, so two emissions while the key box
        ' holds the same value replace each other's files in the step folders.
        xmlNFe.Save(PDV.CnpjEmitenteTextBox.Text & "\Xml\1 - Gerados\" & PDV.ID_ChaveNFeVendaTextBox.Text & "DranoTec.Xml")
        frmproc.Hide()
        ' Assinando o Xml da NFe
        frmproc.LabelProcess.Text = "Assinando Xml"
        frmproc.ProgressBar1.Value = 42
        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
        Dim certificado As X509Certificate2
        ' The combo's selected item is cast to X509Certificate2, so the combo must list
        ' certificate objects. With nothing selected, the variable is Nothing.
        certificado = PDV.ComboBoxTituloCertificado.SelectedItem
        ' Assinar signs the infNFe element and must also set assinaturaDig through its last
        ' argument, because the next line reads assinaturaDig.OuterXml. If it stays Nothing, that
        ' read throws and the click handler shows the error.
        Dim xmlAssinado As XmlDocument = New CertificadoDigital().Assinar(xmlNFe, "infNFe", certificado, assinaturaDig)
        Dim sig As Signature = FuncoesNFe.DeserializarNFe(Of Signature)(assinaturaDig.OuterXml)
        frmproc.LabelProcess.Text = "Xml Assinado"
        frmproc.ProgressBar1.Value = 45
        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
        ' The signed note goes to the second step folder, named by the key box value.
        xmlAssinado.Save(PDV.CnpjEmitenteTextBox.Text & "\Xml\2 - Gerados e Assinados\" & PDV.ID_ChaveNFeVendaTextBox.Text & ".Xml")
        ' Validando Xml da NFe
        frmproc.Show()
        frmproc.LabelProcess.Text = "Validando Xml"
        frmproc.ProgressBar1.Value = 47
        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
        Dim msgVal As String
        ' Validar returns an empty string when the signed document passes the 4.00 schema, and the
        ' error text otherwise. Only the empty result leads to sending.
        msgVal = ValidaXML.Validar(xmlAssinado, pathXsdV_400)
        frmproc.ProgressBar1.Value = 59
        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
        If msgVal.Length = 0 Then
            frmproc.listBoxMsg.Items.Add("NOTA FISCAL ELETRONICA VALIDADA COM SUCESSO!!!")
            frmproc.listBoxMsg.Items.Add("---------------------------------------------------------------------------------------------------------------")
            PDV.Refresh()
            frmproc.ProgressBar1.Value = 65
            frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
            '------------------------------------------------------------
            ' Montando e enviando  EnviNFe
            '-------------------------------------------------------------
            envioLote.versao = "4.00"
            ' The lot number is fixed at 1, and indSinc 0 asks for asynchronous processing. That
            ' is why the answer is a receipt that must be polled afterwards.
            envioLote.idLote = "1"
            envioLote.indSinc = "0" '0=Assincrono 1=Sincrono

            ' 1 - Criando xml para Enviar
            Dim xmlLoteEnvio As XmlDocument = FuncoesNFe.Serializar(envioLote, Nothing)
            ' 2 - Retirar cabeçalho xml 
            If TypeOf xmlAssinado.FirstChild Is XmlDeclaration Then
                ' Removing the declaration leaves the NFe element as FirstChild, which is what the
                ' import below copies. It also changes xmlAssinado itself, and the later nfeProc
                ' builds import xmlAssinado.FirstChild as well, relying on this removal.
                xmlAssinado.RemoveChild(xmlAssinado.FirstChild)
            End If
            ' 3 - Importando Node  
            xmlLoteEnvio.DocumentElement.AppendChild(xmlLoteEnvio.ImportNode(xmlAssinado.FirstChild, True))
            ' 4 - Salvando Xml 
            xmlLoteEnvio.Save(PDV.CnpjEmitenteTextBox.Text & "\Xml\3 - Gerados Assinados e Validados\" & PDV.ID_ChaveNFeVendaTextBox.Text & ".Xml")
            frmproc.ProgressBar1.Value = 75
            frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
            '------------------------------------------------------------
            ' 5 - Envio do xml importado 
            '-------------------------------------------------------------
            frmproc.ProgressBar1.Value = 78
            Dim retEnv As retEnviNFe
            ' Blocks the UI thread for up to five tries and returns Nothing when none of them got
            ' a reply.
            retEnv = AutorizacaoLoteNFe400(xmlLoteEnvio, certificado)

            ' retEnv is read here before the Nothing check below, so each read allows Nothing.
            frmproc.listBoxMsg.Items.Add(retEnv?.cStat & " " & retEnv?.xMotivo)
            '------------------------------------------------------------
            ' 5 - Resgistar Retorno 
            '------------------------------------------------------------
            If Not retEnv Is Nothing Then
                frmproc.listBoxMsg.Items.Add("NF-e ENVIADO COM SUCESSO!")
                PDV.Refresh()
                frmproc.ProgressBar1.Value = 85
                frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
                '------------------------------------------------------------
                ' 5.1 - Montando consReciNFe para esperar Retorno 
                '------------------------------------------------------------
                Dim consReci As New consReciNFe
                ' The poll is keyed by the receipt number of the lot answer and reuses its
                ' environment and version. infRec must be present: an answer without it throws
                ' here, and the click handler shows the message.
                consReci.nRec = retEnv.infRec.nRec
                consReci.tpAmb = retEnv.tpAmb
                consReci.versao = retEnv.versao 'retorna a mesma versao de envio

                Dim xmlRetRec As XmlDocument = FuncoesNFe.Serializar(consReci, Nothing)
                Dim retReci As retConsReciNFe
                ' Waits at least five seconds before the first query and up to thirty seconds in
                ' sleeps alone: one wait before the loop plus one after each of the five tries.
                retReci = RetAutorizacaoLoteNFe400(xmlRetRec, certificado)
                frmproc.listBoxMsg.Items.Add("Consulta Recibo " & retReci?.cStat & " " & retReci?.xMotivo)
                PDV.Refresh()
                frmproc.ProgressBar1.Value = 88
                frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
                '------------------------------------------------------------
                ' 6 - resgistar Retorno 
                '------------------------------------------------------------
                Try
                    frmproc.listBoxMsg.Items.Add("Status.........:  " & retReci.cStat)
                    frmproc.listBoxMsg.Items.Add("Nº Recido......: " & retReci.nRec)
                    frmproc.listBoxMsg.Items.Add("Tipo Ambiente..: " & retReci.tpAmb)
                    frmproc.listBoxMsg.Items.Add("Chave NFe......: " & NFe.infNFe.Id.Replace("Id", ""))
                    frmproc.listBoxMsg.Items.Add("Motivo.........: " & retReci.xMotivo)
                    frmproc.listBoxMsg.Items.Add("---------------------------------------------------------------------------------")
                    ' Shows the authorization URL that urlWs received at the start of the
                    ' emission.
                    frmproc.listBoxMsg.Items.Add("URL " & urlWs.UrlNfeAutorizacao)
                Catch ex As Exception
                    frmproc.listBoxMsg.Items.Add("Status.........: Sem Retorno ")
                End Try
                ' cStat 105 is checked on the lot answer, while 204 and 100 are checked on the
                ' first protocol, protNFe(0). Every branch below but 105 reads protNFe(0), so it
                ' must hold at least one entry.
                If Not retReci Is Nothing Then
                    ' Reaching here means the poll still had status 105 after its five tries: the lot
                    ' carries no protocol yet, so the user is told to try again and nothing is filed,
                    ' recorded or numbered.
                    If retReci.cStat = "105" Then
                        frmproc.listBoxMsg.Items.Add("Status.........: " & retReci.cStat)
                        frmproc.listBoxMsg.Items.Add("Nº Recido......: " & retReci.nRec)
                        frmproc.listBoxMsg.Items.Add("Chave NFe......: " & NFe.infNFe.Id.Replace("Id", ""))
                        frmproc.listBoxMsg.Items.Add("Motivo.........: " & retReci.xMotivo)
                        frmproc.listBoxMsg.Items.Add("Observação.....:   Falha no retorno do webservice, problema temporário tente novamente")
                        frmproc.Close()
                        MessageBox.Show("Falha no retorno do webservice 105, problema temporário tente novamente")
                        Exit Sub
                        PDV.ID_ChaveNFeVendaTextBox.Text = NFe.infNFe.Id.Replace("Id", "")
                        '------------------------------------------------------------
                        ' 8 - resgistrar Dados No Banco 
                        ' Serie Versao Numero 
                        '------------------------------------------------------------
                        Dim nfeProc As New nfeProc
                        nfeProc.versao = "4.00"
                        xmlNFe = FuncoesNFe.Serializar(nfeProc, Nothing)
                        ' adiconando XMl criado na nota
                        xmlNFe.DocumentElement.AppendChild(xmlNFe.ImportNode(xmlAssinado.FirstChild, True))

                        Dim xmlprotNFe As XmlNode = FuncoesNFe.Serializar(retReci.protNFe(0), Nothing)
                        If TypeOf xmlprotNFe.FirstChild Is XmlDeclaration Then
                            xmlprotNFe.RemoveChild(xmlprotNFe.FirstChild)
                        End If
                        xmlNFe.DocumentElement.AppendChild(xmlNFe.ImportNode(xmlprotNFe.FirstChild, True))
                        PDV.Refresh()
                        Dim MesNfe As String = Date.Now.ToString("MM")
                        Dim AnoNfe As String = Date.Now.ToString("yyyy")
                        Dim MesAno As String = MesNfe & "-" & AnoNfe
                        Dim pastaMes As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\4 - Enviados\Mês " & MesAno
                        Dim pastaMesNFe As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\Mês " & MesAno
                        Dim pastaMesNFeAutor As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\NFe\Mês " & MesAno
                        xmlNFe.Save(pastaMes & "\NFe" & retReci.protNFe(0).infProt.chNFe & ".Xml")
                        xmlNFe.Save(pastaMesNFeAutor & "\" & retReci.protNFe(0).infProt.chNFe & ".Xml")
                        RetornoProtocoloXMLvb.SalvarXml(xmlNFe, pastaMesNFe, "PridaNixAutoSemRet_Nº" & ide.nNF & "__" & retReci.protNFe(0).infProt.chNFe & ".xml")
                        PDV.Refresh()
                        frmproc.ProgressBar1.Value = 96
                        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
                        'Finalizando o desenvolvimento no banco de dados

                        PDV.ID_ChaveNFeVendaTextBox.Text = retReci.protNFe(0).infProt.chNFe
                        PDV.SerieNFeVendaTextBox.Text = My.Settings.SerieNFCe
                        PDV.TipoAmbNFeVendaTextBox.Text = My.Settings.AmbienteNFCe
                        PDV.NumNFeVendaTextBox.Text = TextBox1NumeroNFe.Text
                        PDV.Label2.Text = retReci.protNFe(0).infProt.xMotivo
                        PDV.NProtNFeVendaTextBox.Text = retReci.protNFe(0).infProt.nProt
                        PDV.ModNFeVendaTextBox.Text = "55"
                        PDV.GravarVEnda()
                        SalvarNumeroNotaFiscal()
                        PDV.LabelInfoNFCE.Text = "NFe Autorizada Protocolo de Autorização.: " & retReci.protNFe(0).infProt.nProt & " " & retReci.protNFe(0).infProt.dhRecbto
                        PDV.Refresh()
                        TabDanfeNFe.ShowDialog()
                        TabDanfeNFe.Close()
                        frmproc.ProgressBar1.Value = 100
                        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
                        Clipboard.SetDataObject(PDV.ID_ChaveNFeVendaTextBox.Text.Replace("NFe", ""), True)
                        frmproc.Close()

                        MessageBox.Show(" Nota Fiscal autorizada Pressione Ctrl + V na página da Web Caso sua nota não tenha sido visualzada!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Process.Start("https://www.fsist.com.br/")
                        PDV.Refresh()
                        frmproc.ProgressBar1.Value = 92
                        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"

                    ElseIf retReci.protNFe(0).infProt.cStat = "204" Then

                        ' 204 Rejeição Duplicidade de Nota-Fiscal ,
                        ' Nota Fiscal ja autorizada modificar a Serie ou Numero da Nota
                        '--------------------------------------------------------------------------
                        frmproc.listBoxMsg.Items.Add("Status.........: " & retReci.cStat)
                        frmproc.listBoxMsg.Items.Add("Nº Recido......: " & retReci.nRec)
                        frmproc.listBoxMsg.Items.Add("Chave NFe......: " & NFe.infNFe.Id.Replace("Id", ""))
                        frmproc.listBoxMsg.Items.Add("Motivo.........: " & retReci.xMotivo)
                        frmproc.listBoxMsg.Items.Add("Observação.....:   Nota Fiscal Autorizada...")
                        ' A duplicate is a rejection: the user is told to check the note of that
                        ' number or change the number, and nothing is filed, recorded or numbered.
                        PDV.ID_ChaveNFeVendaTextBox.Text = NFe.infNFe.Id.Replace("Id", "")
                        frmproc.Close()
                        MessageBox.Show("204 Duplicidade de NF-e, já foi autorizada uma NF-e com essa numeração: verifique se é a nota desta venda, caso não seja modifique o Número da Nota e tente novamente!")
                        Exit Sub
                        '------------------------------------------------------------
                        ' 8 - resgistrar Dados No Banco 
                        ' Serie Versao Numero 
                        '------------------------------------------------------------
                        Dim nfeProc As New nfeProc
                        nfeProc.versao = "4.00"
                        xmlNFe = FuncoesNFe.Serializar(nfeProc, Nothing)
                        ' adiconando XMl criado na nota
                        xmlNFe.DocumentElement.AppendChild(xmlNFe.ImportNode(xmlAssinado.FirstChild, True))

                        Dim xmlprotNFe As XmlNode = FuncoesNFe.Serializar(retReci.protNFe(0), Nothing)
                        If TypeOf xmlprotNFe.FirstChild Is XmlDeclaration Then
                            xmlprotNFe.RemoveChild(xmlprotNFe.FirstChild)
                        End If
                        xmlNFe.DocumentElement.AppendChild(xmlNFe.ImportNode(xmlprotNFe.FirstChild, True))
                        PDV.Refresh()
                        Dim MesNfe As String = Date.Now.ToString("MM")
                        Dim AnoNfe As String = Date.Now.ToString("yyyy")
                        Dim MesAno As String = MesNfe & "-" & AnoNfe
                        Dim pastaMes As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\4 - Enviados\Mês " & MesAno
                        Dim pastaMesNFe As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\Mês " & MesAno
                        Dim pastaMesNFeAutor As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\NFe\Mês " & MesAno
                        xmlNFe.Save(pastaMes & "\NFe" & retReci.protNFe(0).infProt.chNFe & ".Xml")
                        xmlNFe.Save(pastaMesNFeAutor & "\" & retReci.protNFe(0).infProt.chNFe & ".Xml")
                        ' Cria uma copia e salva na pasta Empresa\\Pasta Ano\\Pasta Mes ,
                        ' com nome ID Transação
                        RetornoProtocoloXMLvb.SalvarXml(xmlNFe, pastaMesNFe, "PridaNixAutoDup_Nº" & ide.nNF & "__" & retReci.protNFe(0).infProt.chNFe & ".xml")
                        PDV.Refresh()
                        frmproc.ProgressBar1.Value = 96
                        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
                        'Finalizando o desenvolvimento no banco de dados

                        PDV.ID_ChaveNFeVendaTextBox.Text = retReci.protNFe(0).infProt.chNFe
                        PDV.SerieNFeVendaTextBox.Text = My.Settings.SerieNFCe
                        PDV.TipoAmbNFeVendaTextBox.Text = My.Settings.AmbienteNFCe
                        PDV.NumNFeVendaTextBox.Text = TextBox1NumeroNFe.Text
                        ' In the 100 branch the reason goes to this form's Label2. In the
                        ' rejection branch it goes to PDV.Label2.
                        Label2.Text = retReci.protNFe(0).infProt.xMotivo
                        PDV.NProtNFeVendaTextBox.Text = retReci.protNFe(0).infProt.nProt
                        PDV.ModNFeVendaTextBox.Text = "55"
                        PDV.GravarVEnda()
                        SalvarNumeroNotaFiscal()
                        PDV.LabelInfoNFCE.Text = "NFE Autorizada Protocolo de Autorização.: " & retReci.protNFe(0).infProt.nProt & " " & retReci.protNFe(0).infProt.dhRecbto
                        PDV.Refresh()
                        TabDanfeNFe.ShowDialog()
                        TabDanfeNFe.Close()

                        frmproc.ProgressBar1.Value = 100
                        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
                        '-------------------------------------------------------------
                        ' Limpar Clipboard 
                        ' Transferindo Chave de acesso para transferencia 
                        Clipboard.SetDataObject(PDV.ID_ChaveNFeVendaTextBox.Text.Replace("NFe", ""), True)
                        frmproc.Close()
                        MessageBox.Show(" Nota Fiscal Autorizada Pressione Ctrl + V na página da Web Caso sua nota não tenha sido visualizada!", "Mensagem!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Process.Start("https://www.fsist.com.br/")
                        PDV.Refresh()
                        frmproc.ProgressBar1.Value = 92
                        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"


                    ElseIf retReci.protNFe(0).infProt.cStat = "100" Then  ' Nota Autorizada

                        '-------------------------------------------------------------
                        ' 7 - resgistar Retorno da Consulta do recibo 
                        '--------------------------------------------------------------------------
                        frmproc.listBoxMsg.Items.Add("Status.........: " & retReci.protNFe(0).infProt.cStat)
                        ' Approval. Every line below reads protNFe(0), the protocol of this note,
                        ' for status, key, protocol number, receipt time and reason.
                        frmproc.listBoxMsg.Items.Add("Nº Recido......: " & retReci.nRec)
                        frmproc.listBoxMsg.Items.Add("Nº Protocolo...: " & retReci.protNFe(0).infProt.nProt)
                        frmproc.listBoxMsg.Items.Add("Data Protocolo.: " & retReci.protNFe(0).infProt.dhRecbto)
                        frmproc.listBoxMsg.Items.Add("Chave NFe......: " & retReci.protNFe(0).infProt.chNFe)
                        frmproc.listBoxMsg.Items.Add("Motivo.........: " & retReci.protNFe(0).infProt.xMotivo)

                        '------------------------------------------------------------
                        ' 8 - resgistrar Dados No Banco 
                        ' Serie Versao Numero 
                        '------------------------------------------------------------
                        Dim nfeProc As New nfeProc
                        ' The document that gets filed is an nfeProc root holding the signed NFe
                        ' followed by its protocol. It replaces the unsigned xmlNFe.
                        nfeProc.versao = "4.00"
                        xmlNFe = FuncoesNFe.Serializar(nfeProc, Nothing)
                        ' xmlAssinado.FirstChild is the NFe element because its declaration was
                        ' removed before the lot was built.
                        xmlNFe.DocumentElement.AppendChild(xmlNFe.ImportNode(xmlAssinado.FirstChild, True))
                        ' The protocol is serialized on its own, so its declaration is dropped the
                        ' same way before its root is imported after the NFe.
                        Dim xmlprotNFe As XmlNode = FuncoesNFe.Serializar(retReci.protNFe(0), Nothing)
                        If TypeOf xmlprotNFe.FirstChild Is XmlDeclaration Then
                            xmlprotNFe.RemoveChild(xmlprotNFe.FirstChild)
                        End If
                        xmlNFe.DocumentElement.AppendChild(xmlNFe.ImportNode(xmlprotNFe.FirstChild, True))
                        PDV.Refresh()
                        ' MM gives a two-digit month, so March yields 03 and the folder is named
                        ' Mês 03- followed by the four-digit year.
                        Dim MesNfe As String = Date.Now.ToString("MM")
                        Dim AnoNfe As String = Date.Now.ToString("yyyy")
                        Dim MesAno As String = MesNfe & "-" & AnoNfe
                        ' XmlDocument.Save does not create folders, so these month folders must
                        ' already exist under the current directory.
                        Dim pastaMes As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\4 - Enviados\Mês " & MesAno
                        Dim pastaMesNFe As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\Mês " & MesAno
                        Dim pastaMesNFeAutor As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\NFe\Mês " & MesAno
                        ' This is the first of three copies. The sent folder gets NFe plus the
                        ' key, the approved NFe month folder gets the key alone (the file GetXml
                        ' later reads for the PDF), and SalvarXml writes a third copy in the
                        ' approved month folder.
                        xmlNFe.Save(pastaMes & "\NFe" & retReci.protNFe(0).infProt.chNFe & ".Xml")
                        xmlNFe.Save(pastaMesNFeAutor & "\" & retReci.protNFe(0).infProt.chNFe & ".Xml")
                        ' Cria uma copia e salva na pasta Empresa\\Pasta Ano\\Pasta Mes ,
                        ' com nome ID Transação
                        RetornoProtocoloXMLvb.SalvarXml(xmlNFe, pastaMesNFe, "PridaNix_Nº" & ide.nNF & "__" & retReci.protNFe(0).infProt.chNFe & ".xml")
                        PDV.Refresh()
                        frmproc.ProgressBar1.Value = 96
                        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
                        'Finalizando o desenvolvimento no banco de dados
                        PDV.ID_ChaveNFeVendaTextBox.Text = retReci.protNFe(0).infProt.chNFe
                        ' The key box now holds the protocol's chNFe, which names the files that
                        ' GetXml and the PDF step use. Series and environment come from the NFCe
                        ' settings, and the number comes from this form's box.
                        PDV.SerieNFeVendaTextBox.Text = My.Settings.SerieNFCe
                        PDV.TipoAmbNFeVendaTextBox.Text = My.Settings.AmbienteNFCe
                        PDV.NumNFeVendaTextBox.Text = TextBox1NumeroNFe.Text
                        Label2.Text = retReci.protNFe(0).infProt.xMotivo
                        PDV.NProtNFeVendaTextBox.Text = retReci.protNFe(0).infProt.nProt
                        PDV.ModNFeVendaTextBox.Text = "55"
                        ' The sale is recorded before the number is saved, so the settings advance
                        ' only for an approved note. For example, a proposed 42 is stored now and
                        ' the next load proposes 43.
                        PDV.GravarVEnda()
                        SalvarNumeroNotaFiscal()
                        PDV.LabelInfoNFCE.Text = "NFE Autorizada Protocolo de Autorização.: " & retReci.protNFe(0).infProt.nProt & " " & retReci.protNFe(0).infProt.dhRecbto
                        PDV.Refresh()
                        frmproc.ProgressBar1.Value = 100
                        frmproc.Label1.Text = frmproc.ProgressBar1.Value & "%"
                        ' The progress window closes before the DANFE dialog opens, and ShowDialog
                        ' blocks until the user closes it.
                        frmproc.Close()
                        TabDanfeNFe.ShowDialog()
                        TabDanfeNFe.Close()
                    Else
                        ' Any other protocol status is handled as a rejection. The details go to
                        ' the list, the sale is recorded with the key and the reason, and no
                        ' series, number or protocol number is filled.
                        frmproc.listBoxMsg.Items.Add("Status.........: " & retReci.protNFe(0).infProt.cStat)
                        frmproc.listBoxMsg.Items.Add("Nº Recido......: " & retReci.nRec)
                        frmproc.listBoxMsg.Items.Add("Nº Protocolo...: " & retReci.protNFe(0).infProt.nProt)
                        frmproc.listBoxMsg.Items.Add("Data Protocolo.: " & retReci.protNFe(0).infProt.dhRecbto)
                        frmproc.listBoxMsg.Items.Add("Chave NFe......: " & retReci.protNFe(0).infProt.chNFe)
                        frmproc.listBoxMsg.Items.Add("Motivo.........: " & retReci.protNFe(0).infProt.xMotivo)
                        '------------------------------------------------------------
                        ' 8 - resgistrar Dados No Banco 
                        ' Serie Versao Numero 
                        '------------------------------------------------------------
                        Dim nfeProc As New nfeProc
                        nfeProc.versao = "4.00"

                        Dim MesNfe As String = Date.Now.ToString("MM")
                        Dim AnoNfe As String = Date.Now.ToString("yyyy")
                        Dim MesAno As String = MesNfe & "-" & AnoNfe
                        Dim pastaMes As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\4 - Enviados\Mês " & MesAno
                        ' The files go to the sent folder and to the rejected month folder, both
                        ' named by the key alone. As in approval, those folders must already
                        ' exist.
                        Dim pastaMesNFerejeitas As String = PDV.CnpjEmitenteTextBox.Text & "\Xml\6 - Rejeitadas\Mês " & MesAno
                        ' In this branch xmlNFe is still the unsigned document serialized at 686,
                        ' because only the 100 branch rebuilds it as an nfeProc. So
                        ' the files saved here hold the NFe without signature or protocol.
                        xmlNFe.Save(pastaMes & "\" & retReci.protNFe(0).infProt.chNFe & ".Xml")
                        xmlNFe.Save(pastaMesNFerejeitas & "\" & retReci.protNFe(0).infProt.chNFe & ".Xml")
                        'Finalizando o desenvolvimento no banco de dados
                        PDV.ID_ChaveNFeVendaTextBox.Text = retReci.protNFe(0).infProt.chNFe
                        PDV.Label2.Text = retReci.protNFe(0).infProt.xMotivo
                        PDV.ModNFeVendaTextBox.Text = 55
                        ' SalvarNumeroNotaFiscal is not called here, so the next load proposes the
                        ' same number again.
                        PDV.GravarVEnda()

                    End If
                End If


            Else
                ' No try of the lot send got an answer. Nothing is recorded, and the progress
                ' window stays open with these lines.
                frmproc.listBoxMsg.Items.Add("Falha No Envio do Lote da NFe")
                frmproc.listBoxMsg.Items.Add("Problema na comunicação com a Sefaz")
                frmproc.listBoxMsg.Items.Add("Tente novamente mais tarde")
            End If

        Else
            ' Schema errors are listed and nothing is sent. The files of the first two step
            ' folders are already on disk.
            frmproc.listBoxMsg.Items.Add(msgVal)
            frmproc.listBoxMsg.Items.Add("---------------------------------------------------------------------------------------------------------------")
        End If


    End Sub
    ''' <summary>
    ''' Sends the lot up to five times and stops at the first non-Nothing reply. If all five come
    ''' back Nothing, it returns Nothing.
    ''' </summary>
    Private Function AutorizacaoLoteNFe400(ByVal xmlEnvLote As XmlDocument, ByVal certDig As X509Certificate2) As retEnviNFe

        Dim frmMsg As New frmProcess()
        ' The web service object is built from urlWs, so this reaches the right endpoint only
        ' after GerarEnviarNFe40 has set it.
        Dim wsEnvLote As New WebServiceAutorizaNFe4(urlWs)
        Dim Contador As Integer
        Dim Tentativas As Integer
        Dim Intervalo As Integer
        Dim retNode As XmlNode = Nothing
        Dim retLoteNFe As retEnviNFe = Nothing

        ' Five tries. The counter runs from 1 to 5, so the third empty reply logs tentativa 3 de
        ' 5.
        Tentativas = Convert.ToInt32("5")
        ' Intervalo is passed straight to Thread.Sleep, which takes milliseconds.
        Intervalo = Convert.ToInt32("5")
        frmMsg.listBoxMsg.Items.Add("PROCESSO ENVIO LOTE AUTORIZAÇÃO NFE 4.00 ")
        ' Refresh repaints this form, not frmMsg.
        Refresh()

        For Contador = 1 To Tentativas
            ' The certificate's serial number, not the certificate object, is what the web service
            ' class receives to pick the certificate.
            retNode = wsEnvLote.NfeAutorizacaoLote(xmlEnvLote, certDig.SerialNumber)
            If retNode Is Nothing Then
                frmMsg.listBoxMsg.Items.Add("PROCESSO ENVIO LOTE AUTORIZAÇÃO NFE 4.00  - BUSCANDO RESPOSTA TENTATIVA " + Contador.ToString() + " de " + Tentativas.ToString())
                Refresh()
                Threading.Thread.Sleep(Intervalo)
            Else
                ' The first reply is deserialized and returned at once, whatever its status, and
                ' the caller decides what that status means.
                retLoteNFe = FuncoesNFe.DeserializarNFe(Of retEnviNFe)(retNode.OuterXml)
                Return retLoteNFe
            End If
        Next
        Return retLoteNFe
    End Function

    ''' <summary>
    ''' Polls the receipt up to five times, 5 s apart. It waits once before the first query, and it retries
    ''' when the call returns Nothing or the lot status is 105. After five tries it returns the last
    ''' deserialized answer, which may still be 105, or Nothing when no query got a reply. That
    ''' is why the caller has a separate 105 branch.
    ''' </summary>
    Public Function RetAutorizacaoLoteNFe400(ByVal xmlEnvRecLote As XmlDocument, ByVal certDig As X509Certificate2) As retConsReciNFe
        Dim frmMsg As New frmProcess()
        ' Built from urlWs like the lot sender, so it has the same precondition on
        ' GerarEnviarNFe40 having run first.
        Dim wsRetEnvLote As New WebServiceAutorizaNFe4(urlWs)
        Dim retLoteNFe As retConsReciNFe = Nothing
        Dim retNode As XmlNode = Nothing

        Dim Contador As Integer
        Dim Tentativas As Integer
        Dim Intervalo As Integer

        Tentativas = Convert.ToInt32("5")
        Intervalo = Convert.ToInt32("5") * 1000 ' 5 seconds, in the milliseconds Thread.Sleep takes

        frmMsg.listBoxMsg.Items.Add("PROCESSO CONSULTA RECEBIMENTO LOTE NFE ")
        Refresh()
        ' This wait comes before any query, so even a lot that is answered at once costs five
        ' seconds.
        Threading.Thread.Sleep(Intervalo)

        For Contador = 1 To Tentativas
            retNode = wsRetEnvLote.NfeRetAutorizacaoLote(xmlEnvRecLote, certDig.SerialNumber)
            If retNode Is Nothing Then
                frmMsg.listBoxMsg.Items.Add("PROCESSO CONSULTA RECEBIMENTO LOTE NFE - BUSCANDO RESPOSTA TENTATIVA " + Contador.ToString() + " de " + Tentativas.ToString())
                Refresh()
                Threading.Thread.Sleep(Intervalo)
            Else
                ' A reply always replaces retLoteNFe, but a Nothing reply leaves it as it was. If
                ' tries 1 and 2 answer 105 and tries 3 to 5 get nothing, the 105 answer from try 2
                ' is returned.
                retLoteNFe = FuncoesNFe.DeserializarNFe(Of retConsReciNFe)(retNode.OuterXml)

                ' Only the lot status is checked. Any status other than 105 ends the loop,
                ' including lot answers that carry no protNFe.
                If retLoteNFe.cStat = "105" Then
                    frmMsg.listBoxMsg.Items.Add("PROCESSO CONSULTA RECEBIMENTO LOTE NFE - BUSCANDO RESPOSTA TENTATIVA " + Contador.ToString() + " de " + Tentativas.ToString())
                    Refresh()
                    Threading.Thread.Sleep(Intervalo)
                Else
                    Return retLoteNFe
                End If
            End If
        Next
        Return retLoteNFe
    End Function

#End Region

#Region "Transformar Xml to PDF"

    ''' <summary>
    ''' Copies readStream into writeStream in 256-byte blocks until Read returns 0, then closes both
    ''' streams, so callers cannot use either of them afterwards. A 600-byte source is read as 256,
    ''' 256 and 88 bytes, then 0.
    ''' </summary>
    Public Sub ReadWriteStream(ByVal readStream As Stream,
  ByVal writeStream As Stream)
        Dim bufferSize As Integer = 256
        Dim buffer As Byte() = New Byte(bufferSize - 1) {}
        Dim bytesRead As Integer

        bytesRead = readStream.Read(buffer, 0, bufferSize)

        Do While bytesRead > 0
            writeStream.Write(buffer, 0, bytesRead)
            bytesRead = readStream.Read(buffer, 0, bufferSize)
        Loop

        ' Closing the write side here is what flushes and releases the PDF files in the caller.
        readStream.Close()
        writeStream.Close()
    End Sub

    ''' <summary>
    ''' Reads the approved note's XML as UTF-8 text. On any error it shows a message box and ends
    ''' without Return, so the caller gets Nothing.
    ''' </summary>
    Private Function GetXml() As String
        Try

            Dim MesNfe As String = Date.Now.ToString("MM")
            Dim AnoNfe As String = Date.Now.ToString("yyyy")
            Dim MesAno As String = MesNfe & "-" & AnoNfe

            Dim CaminhoXmlAutorizados As String
            ' This folder and name must match where the approval branch saved the file: "5 -
            ' Autorizadas\NFe\Mês MM-yyyy\<chNFe>.Xml". The month comes from the current date, so
            ' a note read in a later month than it was saved is looked for in the wrong folder.
            CaminhoXmlAutorizados = PDV.CnpjEmitenteTextBox.Text & "\Xml\5 - Autorizadas\NFe\Mês " & MesAno

            ' The key box must hold the chNFe written by the 100 branch, otherwise the file name
            ' does not match.
            Dim arq As IO.StreamReader = New IO.StreamReader(CaminhoXmlAutorizados & "\" & PDV.ID_ChaveNFeVendaTextBox.Text + ".Xml", Encoding.GetEncoding("UTF-8"))

            Return arq.ReadToEnd()
        Catch ex As Exception
            MessageBox.Show("" & ex.Message, "Mensagem criar Pdf!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Function

    ''' <summary>
    ''' Posts the approved XML to a public DANFE service and writes the returned bytes as a PDF into
    ''' two folders of the company directory. Every failure, from reading the file to writing the
    ''' PDFs, ends up in Label2 as the exception message.
    ''' </summary>
    Public Sub TransformaXmlToPdfNaWebDanfe()
        Try

            Dim MesNfe As String = Date.Now.ToString("MM")
            Dim AnoNfe As String = Date.Now.ToString("yyyy")
            Dim MesAno As String = MesNfe & "-" & AnoNfe


            Dim CnpjEmitente As String = PDV.CnpjEmitenteTextBox.Text
            Dim pastaEmpresa As String
            ' Unlike the XML saves, these paths start from the full current directory.
            pastaEmpresa = System.IO.Directory.GetCurrentDirectory() & "\" & CnpjEmitente & "\"
            Dim FolderPdf As String
            ' The month PDF folder is not created here. FileStream throws when it is missing, and
            ' the catch shows that in Label2.
            FolderPdf = pastaEmpresa & "PDF\NFe\Mês " & MesAno
            Dim request As HttpWebRequest = WebRequest.Create("http://www.webdanfe.com.br/danfe/GeraDanfe.php")
            Dim conteudoXml As String = GetXml()
            ' The XML is URL-encoded into a single form field, arquivoXml. ContentLength must be
            ' the UTF-8 byte count of the whole form body, which is exactly what is written next.
            Dim postData As String = "arquivoXml=" + WebUtility.UrlEncode(conteudoXml)

            Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = byteArray.Length

            Dim dataStream As Stream = request.GetRequestStream()
            dataStream.Write(byteArray, 0, byteArray.Length)
            dataStream.Close()

            ' HttpWebRequest.GetResponse throws for error statuses, so a refused request lands in
            ' the catch rather than skipping the If.
            Dim response As HttpWebResponse = request.GetResponse()

            If response.StatusCode = HttpStatusCode.OK Then
                Console.WriteLine("Resposta do Servidor: " + response.StatusCode.ToString())
                Dim reader As StreamReader = New StreamReader(response.GetResponseStream, Encoding.GetEncoding("UTF-8"))

                Dim fs As System.IO.FileStream
                ' FileMode.Create overwrites an earlier PDF of the same key.
                fs = New System.IO.FileStream(pastaEmpresa & "\Pdf\" & PDV.ID_ChaveNFeVendaTextBox.Text + ".Pdf", IO.FileMode.Create, IO.FileAccess.Write)

                Dim fs2 As System.IO.FileStream
                fs2 = New System.IO.FileStream(FolderPdf & "\" & PDV.ID_ChaveNFeVendaTextBox.Text + ".Pdf", IO.FileMode.Create, IO.FileAccess.Write)

                ' The response is read once (ReadWriteStream closes it) and its bytes go to both files.
                Dim pdf As New MemoryStream()
                ' MemoryStream.ToArray still works after the copy has closed pdf, so the buffered
                ' bytes can be replayed into each file.
                ReadWriteStream(reader.BaseStream, pdf)
                ReadWriteStream(New MemoryStream(pdf.ToArray()), fs)
                ReadWriteStream(New MemoryStream(pdf.ToArray()), fs2)

            End If
        Catch ex As Exception
            Label2.Text = ex.Message
        End Try
    End Sub


#End Region

#Region "Salvar Parametos"

    ''' <summary>
    ''' Stores the note number as the last one used, writes the settings to disk and reloads them.
    ''' CInt throws on an empty or non-numeric box.
    ''' </summary>
    Private Sub SalvarNumeroNotaFiscal()
        My.Settings.NumeroNFe = CInt(TextBox1NumeroNFe.Text)
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub SAlvarNumeroNFe()
        My.Settings.NumeroNFe = CInt(TextBox1NumeroNFe.Text)
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    ''' <summary>
    ''' Pushes pending edits of PDV's company data back to the database: validate, end the binding
    ''' source edit, then UpdateAll over the whole data set.
    ''' </summary>
    Private Sub TAB_EMPRESABindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        With PDV
            .Validate()
            .TAB_EMPRESABindingSource.EndEdit()
            .TableAdapterManager.UpdateAll(._OBSATODataSet)

        End With
    End Sub


    Private Sub FrmNotaFiscal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TAB_EMPRESATableAdapter.Fill(Me._OBSATODataSet.TAB_EMPRESA)
        ' Proposes the next note number, so with 41 stored the box shows 42.
        TextBox1NumeroNFe.Text = My.Settings.NumeroNFe + 1
    End Sub

    ''' <summary>
    ''' Starts an emission. Any exception from the whole chain is shown as a message box, and steps
    ''' done before it are not undone.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Label2.Visible = True
        PictureBox3.Visible = True
        Try
            GerarEnviarNFe40()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Mono: Application.Exit disposes every window, but only this dialog's message loop gets a quit message (a loop's
        ' context posts one only while it runs): Registros' and Login's run on with no window. One for each window ends them.
        Dim Telas = If(Type.GetType("Mono.Runtime") IsNot Nothing, Application.OpenForms.Count, 0)
        Me.Close()
        Application.Exit()
        For i = 1 To Telas
            Application.ExitThread()
        Next
    End Sub

    ''' <summary>
    ''' Reopens the DANFE dialog, the same one shown after approval.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        TabDanfeNFe.ShowDialog()
        TabDanfeNFe.Close()
    End Sub


#End Region

End Class
