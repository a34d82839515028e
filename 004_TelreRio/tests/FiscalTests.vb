Imports System.Configuration
Imports System.IO
Imports System.Threading
Imports TelreRio._OBSATODataSetTableAdapters

' The fiscal documents of a sale, sent by TelreRio (started through its own entry point, ProgramaCaixa
' of TillTests.vb) from Registros to the tax-authority stand-in (stubs/SefazServer on 127.0.0.1:5080):
' the NFC-e authorised, cancelled and rejected, the NF-e of FrmNotaFiscal with its DANFE and its exit icon. Needs the
' SQL Server stand-in, the test certificate of stubs/certs.sh, MONO_IOMAP=all and a display (xvfb-run).
Public Class FiscalTests

    Private Const CNPJ As String = "11222333000181"
    Private Const SERIAL As String = "54524F0000000001"

    Shared Sub New()
        ' The program's files (Config.dat, Xsd40, <CNPJ>\Xml...) are in its working folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        If File.Exists("Config.dat") Then File.Delete("Config.dat")
        DAL.ExecuteNonQuery(DAL.ObjectCommand(File.ReadAllText("Config.sql")))
        ' The program's settings as start.sh gives them (App.config's user settings).
        Dim usuario = CType(ConfigurationManager.GetSection("userSettings/TelreRio.My.MySettings"), ClientSettingsSection)
        For Each s As SettingElement In usuario.Settings
            Padrao(s.Name, s.Value.ValueXml.InnerText)
        Next
        ' The certificate chosen in FrmConfigNFe (its place in the store's list).
        Padrao("CertificadoInstalado", CStr(CertificadoDigital.ListaCertificado().FindIndex(Function(c) c.SerialNumber = SERIAL)))
    End Sub

    ' The stand-in keeps what it authorised while it runs: each document takes a new number, from this
    ' run's time on (the program keeps the last one in NumNFCe / NumeroNFe).
    Private Shared numero As Integer = CInt(Date.Now.Ticks \ 10000000 Mod 90000000) + 1000000

    Private Shared Function Certificado() As Security.Cryptography.X509Certificates.X509Certificate2
        Return CertificadoDigital.ListaCertificado().First(Function(c) c.SerialNumber = SERIAL)
    End Function

    ' The company (first TAB_EMPRESA row, the one PDV shows) and a sale of this computer and user
    ' finished today.
    Private Shared Function NovaVenda(usuario As String) As Integer
        Dim ds As New _OBSATODataSet, empresas As New TAB_EMPRESATableAdapter
        empresas.Fill(ds.TAB_EMPRESA)
        Dim e = If(ds.TAB_EMPRESA.Count > 0, ds.TAB_EMPRESA(0), ds.TAB_EMPRESA.NewTAB_EMPRESARow())
        e.CnpjEmitente = CNPJ : e.NomeEmitente = "EMPRESA TESTE LTDA" : e.FantasiaEmitente = "TESTE" : e.SerieCertEmitente = SERIAL
        e.LogradouroEmitente = "RUA DAS FLORES" : e.NumeroEmitente = "10" : e.BairroEmitente = "CENTRO" : e.CodMunEmitente = "1501402"
        e.MunicipioEmitente = "BELEM" : e.UFEmitente = "PA" : e.CepEmitente = "66010000" : e.CodPaisEmitente = "1058"
        e.NomePaisEmitente = "BRASIL" : e.Fone1Emitente = "9132220000" : e.IEEmitente = "150000000" : e.RegimeContabilCRTEmitente = "1"
        If e.RowState = DataRowState.Detached Then ds.TAB_EMPRESA.AddTAB_EMPRESARow(e)
        empresas.Update(ds.TAB_EMPRESA)

        Dim v = ds.TAB_VENDA.NewTAB_VENDARow()
        v.ComputadorVenda = Environment.MachineName : v.UsuarioVenda = usuario : v.DataVenda = Date.Today
        v.StatusVendaOrcPreVenda = "CONCLUIDA" : v.TipoVenda = "VENDA" : v.FormasPagVenda = "DINHEIRO" : v.ItemVenda = 2
        v.SubTotalVenda = 12.5D : v.DescontoVenda = 0D : v.AcrescimoVenda = 0D : v.TotalComDescVenda = 12.5D : v.ImpostosVenda = 0
        v.ValorPagoVenda = 12.5D : v.APrazoVenda = 0D : v.TrocoVenda = 0D
        ds.TAB_VENDA.AddTAB_VENDARow(v)
        Call New TAB_VENDATableAdapter().Update(ds.TAB_VENDA)
        ' Two products of the stock, each with its NCM and CFOP.
        For Each p In {("ARROZ TIPO 1 1KG", "10063021", 5102), ("FEIJAO CARIOCA 1KG", "07133399", 5405)}
            Dim s = ds.TAB_ESTOQUE.NewTAB_ESTOQUERow()
            s.CodigoBarrasEstoque = Marca() : s.ProdutoEstoque = p.Item1 : s.NCMSHEstoque = p.Item2 : s.CFOPSaidaPdEstoque = p.Item3
            ds.TAB_ESTOQUE.AddTAB_ESTOQUERow(s)
            Dim i = ds.TAB_VENDA_PRODUTOS.NewTAB_VENDA_PRODUTOSRow()
            i.PedidoVendaProduto = v.PedidoVenda : i.nItemProd = ds.TAB_VENDA_PRODUTOS.Count + 1 : i.CodigoBarrasProd = s.CodigoBarrasEstoque : i.ProdutoProd = p.Item1
            i.UNProd = "UN" : i.QuantidadeProd = 1D : i.PrecoUntProd = 6.25D : i.PrecoTotalProd = 6.25D : i.DescontoProd = 0D : i.ImpostosProd = 0D
            i.StatusProd = "CONCLUIDA"
            ds.TAB_VENDA_PRODUTOS.AddTAB_VENDA_PRODUTOSRow(i)
        Next
        Call New TAB_ESTOQUETableAdapter().Update(ds.TAB_ESTOQUE)
        Call New TAB_VENDA_PRODUTOSTableAdapter().Update(ds.TAB_VENDA_PRODUTOS)
        numero += 1
        Padrao("NumNFCe", CStr(numero - 1))
        Padrao("NumeroNFe", CStr(numero - 1))
        Return v.PedidoVenda
    End Function

    ' A new sale of a new user, then the program started and that user logged in; the PDV.
    Private Shared Function AbrirComVenda(ByRef login As Form, ByRef programa As Thread, ByRef pedido As Integer) As Form
        Dim usuario = "FISCAL" & Marca().Substring(0, 4)
        pedido = NovaVenda(usuario)
        Dim pdv = Abrir(login, programa, usuario)
        Assert.NotNull(pdv)
        Return pdv
    End Function

    ' FrmNotaFiscal of a new sale, opened from Registros ("Nota Fiscal Eletrônica").
    Private Shared Function NotaFiscal(ByRef login As Form, ByRef programa As Thread, ByRef pedido As Integer) As Form
        NoRegistros(AbrirComVenda(login, programa, pedido), pedido, "Button8")
        Dim nota = Janela(Function(f) TypeOf f Is FrmNotaFiscal)
        Assert.NotNull(nota)
        Return nota
    End Function

    Private Shared Function Venda(pedido As Integer, campo As String) As String
        Return Sql("SELECT " & campo & " FROM TAB_VENDA WHERE PedidoVenda = @p0", pedido).ToString()
    End Function

    ' Registros (BtnConsulVendas) with the order selected in its list, then the button clicked.
    Private Shared Function NoRegistros(pdv As Form, pedido As Integer, botao As String) As Form
        Dim reg As Form = Application.OpenForms.OfType(Of Registros)().FirstOrDefault(Function(f) f.Visible)
        If reg Is Nothing Then
            pdv.BeginInvoke(Sub() Controle(Of Button)(pdv, "BtnConsulVendas").PerformClick())
            reg = Janela(Function(f) TypeOf f Is Registros)
        End If
        Assert.NotNull(reg)
        reg.Invoke(Sub()
                       Dim grade = Controle(Of DataGridView)(reg, "TAB_VENDADataGridView")
                       Dim linha = grade.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(CType(r.DataBoundItem, DataRowView)("PedidoVenda")) = pedido)
                       grade.CurrentCell = linha.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                   End Sub)
        reg.BeginInvoke(Sub() Controle(Of Button)(reg, botao).PerformClick())
        Return reg
    End Function

    ' Registros' "Envia NFCe" (Button1) and the send button of EnviaCupomNFCe; the send window.
    Private Shared Function EnviarNFCe(pdv As Form, pedido As Integer) As Form
        NoRegistros(pdv, pedido, "Button1")
        Dim envio = Janela(Function(f) TypeOf f Is EnviaCupomNFCe)
        Assert.NotNull(envio)
        envio.BeginInvoke(Sub() Controle(Of Button)(envio, "Button1").PerformClick())
        Return envio
    End Function

    ' Sends the sale's NFC-e and waits until the sale is marked authorised; its access key.
    Private Shared Function Autorizar(pdv As Form, pedido As Integer) As String
        EnviarNFCe(pdv, pedido)
        Assert.True(Ate(Function() Venda(pedido, "TipoVenda") = "VENDA ELETRÔNICA", 60), "the sale was not authorised")
        Return Venda(pedido, "ID_ChaveNFeVenda")
    End Function

    ' FrmNotaFiscal's fields for a sale in the state (indIEDest 9, idDest 1), then its "emitir" picture,
    ' whose Click starts GerarEnviarNFe40.
    Private Shared Sub Emitir(nota As Form)
        nota.Invoke(Sub()
                        Controle(Of ComboBox)(nota, "IndIeDestCmboBox").Text = "9"
                        Controle(Of ComboBox)(nota, "ComboBoxTipoEstado").Text = "1"
                    End Sub)
        ClicarControle(nota, "PictureBox1")
    End Sub

    ' The NF-e lot and its receipt (AutorizaNotaFiscal, RetAutorizaNotaFiscal) sent to the port given; with a
    ' delay, to a tax-authority stand-in of its own there, whose lots take that many milliseconds to be processed.
    Private Shared Function Sefaz(porta As Integer, Optional demora As Integer = -1) As Diagnostics.Process
        For Each s In {"AutorizaNotaFiscal", "RetAutorizaNotaFiscal"}
            Padrao(s, Text.RegularExpressions.Regex.Replace(CStr(Ajustes()(s)), ":\d+/", ":" & porta & "/"))
        Next
        If demora < 0 Then Return Nothing
        Dim dll = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "SefazServer", "bin", "Debug", "SefazServer.dll")
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("dotnet", $"{Path.GetFullPath(dll)} {porta} {demora}") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        p.BeginOutputReadLine()
        Assert.True(Ate(Function()
                            Try
                                Call New Net.Sockets.TcpClient("127.0.0.1", porta).Close()
                                Return True
                            Catch ex As Net.Sockets.SocketException
                                Return False
                            End Try
                        End Function), "the stand-in did not start")
        Return p
    End Function

    <Fact>
    Public Sub NFCe_DaVendaConcluida_AutorizadaComProtocoloNaVendaEXmlNaPasta()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer
        Try
            Dim pdv = AbrirComVenda(login, programa, pedido)
            Dim chave = Autorizar(pdv, pedido)
            Assert.Matches("^15\d{4}" & CNPJ & "65001\d{19}$", chave)
            Assert.Matches("^\d{15}$", Venda(pedido, "nProtNFeVenda"))
            Assert.Equal(CStr(numero), Venda(pedido, "NumNFeVenda"))
            Assert.Equal(numero, CInt(chave.Substring(25, 9)))
            Dim autorizado = Directory.GetFiles(CNPJ, "RM_PDV_NFC-e_N°*__" & chave & ".Xml", SearchOption.AllDirectories).Single()
            Dim xml As New Xml.XmlDocument
            xml.Load(autorizado)
            Assert.Equal("nfeProc", xml.DocumentElement.LocalName)
            Assert.Equal("100", xml.GetElementsByTagName("cStat")(0).InnerText)
            Assert.Equal({"10063021 5102", "07133399 5405"}, xml.GetElementsByTagName("prod").Cast(Of Xml.XmlElement)().Select(Function(p) p("NCM").InnerText & " " & p("CFOP").InnerText))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub NFCe_CanceladaEmRegistros_EventoRegistradoEVendaDesmarcada()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer
        Try
            Dim pdv = AbrirComVenda(login, programa, pedido)
            Dim chave = Autorizar(pdv, pedido)

            ' Registros' "Cancelar Envio Cupom (NFCe)" asks for the environment: production, as issued.
            NoRegistros(pdv, pedido, "Button10")
            Responder(Mensagem(), DialogResult.Yes)
            Assert.True(Ate(Function() Venda(pedido, "TipoVenda") = "VENDA", 60), "the sale was not marked as cancelled")
            Dim proc = Janela(Function(f) TypeOf f Is frmProcess)
            proc.Invoke(Sub() Assert.Contains("Tipo Evento:110111", Controle(Of ListBox)(proc, "listBoxMsg").Items.Cast(Of String)()))
            Assert.Single(Directory.GetFiles(CNPJ, "RM_PDV_NFC-e_Cancelada_N°*__" & chave & ".Xml", SearchOption.AllDirectories))

            ' The stand-in now answers the invoice's state as cancelled.
            Dim consulta As New NFeConsultaProtocolo(chave) With {.CertDigital = Certificado(), .ConfigServico = ConfigServWeb.ConfigServico("PA", "1", "65", TipoServico.NfeConsultaProtocolo)}
            consulta.EnviarSefaz()
            Assert.Equal("101", CStr(consulta.RetornoSefaz.cStat))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub

    ' An NFC-e authorised last month (its XML in that month's folder) and cancelled now: the sale is
    ' unmarked all the same, and the failed rename of the XML is shown.
    <Fact>
    Public Sub NFCe_CanceladaComXmlDeOutroMes_VendaDesmarcadaEErroMostrado()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer
        Try
            Dim pdv = AbrirComVenda(login, programa, pedido)
            Dim chave = Autorizar(pdv, pedido)
            Dim autorizado = Directory.GetFiles(CNPJ, "RM_PDV_NFC-e_N°*__" & chave & ".Xml", SearchOption.AllDirectories).Single()
            Dim mesPassado = Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(Path.GetDirectoryName(autorizado)), "Mês " & Date.Today.AddMonths(-1).ToString("MM-yyyy")))
            File.Move(autorizado, Path.Combine(mesPassado.FullName, Path.GetFileName(autorizado)))

            NoRegistros(pdv, pedido, "Button10")
            Responder(Mensagem(), DialogResult.Yes)
            Assert.True(Ate(Function() Venda(pedido, "TipoVenda") = "VENDA", 60), "the sale was not marked as cancelled")
            Dim erro = Janela(Function(f) TypeOf f Is frmProcess AndAlso CBool(f.Invoke(Function() Controle(Of ListBox)(f, "listBoxMsg").Items.Cast(Of String)().Any(Function(m) m.StartsWith("Erro:")))), 10)
            Assert.NotNull(erro)
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub

    ' A sale of this month a year ago, listed in Registros by its dates: its NFC-e is refused.
    <Fact>
    Public Sub NFCe_DaVendaDoMesmoMesNoAnoPassado_Recusada()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer
        Try
            Dim pdv = AbrirComVenda(login, programa, pedido)
            Dim anoPassado = Date.Today.AddYears(-1)
            Sql("UPDATE TAB_VENDA SET DataVenda = @p0 WHERE PedidoVenda = @p1", anoPassado, pedido)
            pdv.BeginInvoke(Sub() Controle(Of Button)(pdv, "BtnConsulVendas").PerformClick())
            Dim reg = Janela(Function(f) TypeOf f Is Registros)
            reg.Invoke(Sub() Controle(Of DateTimePicker)(reg, "DateTimePicker1").Value = anoPassado)
            NoRegistros(pdv, pedido, "Button1")
            Dim aviso = Mensagem()
            Assert.NotNull(aviso)
            Assert.Equal("Não é possivel emitir cupons de Venda de meses anteriores!", TextoDaMensagem(aviso))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub NFCe_RejeitadaPelaSefaz_MostraCStatEMotivoENaoMarcaAVenda()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer
        Try
            Dim pdv = AbrirComVenda(login, programa, pedido)
            ' The number the sale will take is voided at the stand-in first, so the NFC-e comes back 206.
            Dim inut As New NFeInutilizacao(CNPJ, "65", Date.Now.ToString("yy"), "1", CStr(numero), CStr(numero), "Numeracao pulada por falha no sistema") With
                {.CertDigital = Certificado(), .ConfigServico = ConfigServWeb.ConfigServico("PA", "1", "65", TipoServico.NfeInutilizacao)}
            inut.EnviarSefaz()
            Assert.Equal(102, CInt(inut.RetornoSefaz.infInut.cStat))

            Dim envio = EnviarNFCe(pdv, pedido)
            Dim retorno As String = ""
            Assert.True(Ate(Function()
                                    retorno = CStr(envio.Invoke(Function() Controle(Of TextBox)(envio, "TextBoxRetorno").Text))
                                    Return retorno.Contains("Rejeição")
                                End Function, 60), "no rejection shown")
            Assert.Contains("206Rejeição: NF-e já está inutilizada", retorno)
            Assert.Equal("VENDA", Venda(pedido, "TipoVenda"))
            Assert.Equal("", Venda(pedido, "nProtNFeVenda"))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub NFe_DeFrmNotaFiscal_AutorizadaEDanfeEmPdf()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer
        Try
            ' The company's first NF-e (no folder of it yet), of a sale to a customer of another postal code.
            If Directory.Exists(CNPJ) Then Directory.Delete(CNPJ, True)
            Dim pdv = AbrirComVenda(login, programa, pedido)
            Sql("UPDATE TAB_VENDA SET NomeCliVenda = @p0, CPFCNPJVenda = @p1, CEPVenda = @p2 WHERE PedidoVenda = @p3", "CLIENTE TESTE", "52998224725", "68005000", pedido)
            NoRegistros(pdv, pedido, "Button8")
            Emitir(Janela(Function(f) TypeOf f Is FrmNotaFiscal))

            ' Authorised: the DANFE window opens; its "Salvar PDF do Sistema na Pasta" renders the PDF.
            Dim danfe = Janela(Function(f) TypeOf f Is TabDanfeNFe)
            Assert.NotNull(danfe)
            Dim chave = Venda(pedido, "ID_ChaveNFeVenda")
            Assert.Matches("^15\d{4}" & CNPJ & "55001\d{19}$", chave)
            Assert.Matches("^\d{15}$", Venda(pedido, "nProtNFeVenda"))
            Assert.Equal("55", Venda(pedido, "ModNFeVenda"))
            ' The customer's address carries the sale's postal code.
            Dim xml As New Xml.XmlDocument
            xml.Load(Path.Combine(CNPJ, "Xml", "5 - Autorizadas", "NFe", "Mês " & Date.Now.ToString("MM-yyyy"), chave & ".Xml"))
            Assert.Equal("68005000", xml.GetElementsByTagName("enderDest")(0)("CEP").InnerText)
            danfe.BeginInvoke(Sub() Controle(Of Button)(danfe, "Button3").PerformClick())
            Dim pdf = Path.Combine(CNPJ, "PDF", "NFe", "Mês " & Date.Now.ToString("MM-yyyy"), chave & ".Pdf")
            Assert.True(Ate(Function() File.Exists(pdf) AndAlso New FileInfo(pdf).Length > 0, 60), "no DANFE PDF")
            Assert.StartsWith("%PDF", File.ReadAllText(pdf))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub

    ' A second sale's NF-e with the number of one authorised (typed back in the number box): the authority
    ' refuses it as a duplicate; the sale is not recorded, and the authorised XML of that number stays.
    <Fact>
    Public Sub NFe_ComNumeroJaAutorizado_DuplicidadeNaoRegistrada()
        Dim login As Form = Nothing, programa As Thread = Nothing
        Try
            Dim usuario = "FISCAL" & Marca().Substring(0, 4)
            Dim primeiro = NovaVenda(usuario), pedido = NovaVenda(usuario)
            Dim pdv = Abrir(login, programa, usuario)
            NoRegistros(pdv, primeiro, "Button8")
            Dim nota = Janela(Function(f) TypeOf f Is FrmNotaFiscal)
            Emitir(nota)
            Dim danfe = Janela(Function(f) TypeOf f Is TabDanfeNFe)
            Dim chave = Venda(primeiro, "ID_ChaveNFeVenda")
            danfe.Invoke(Sub() danfe.DialogResult = DialogResult.Cancel)
            nota.Invoke(Sub() nota.DialogResult = DialogResult.Cancel)
            Assert.True(Ate(Function() Not nota.Visible))

            NoRegistros(pdv, pedido, "Button8")
            nota = Janela(Function(f) TypeOf f Is FrmNotaFiscal)
            nota.Invoke(Sub() Controle(Of TextBox)(nota, "TextBox1NumeroNFe").Text = Venda(primeiro, "NumNFeVenda"))
            Emitir(nota)
            Dim aviso = Mensagem(60)
            Assert.StartsWith("204 Duplicidade", TextoDaMensagem(aviso))
            Responder(aviso, DialogResult.OK)
            Assert.Null(Janela(Function(f) TypeOf f Is TabDanfeNFe, 5))
            Assert.Equal("", Venda(pedido, "NumNFeVenda"))
            Dim xml As New Xml.XmlDocument
            xml.Load(Path.Combine(CNPJ, "Xml", "5 - Autorizadas", "NFe", "Mês " & Date.Now.ToString("MM-yyyy"), chave & ".Xml"))
            Assert.Equal("100", xml.GetElementsByTagName("cStat")(0).InnerText)
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
        End Try
    End Sub

    ' Lots that take three seconds to be processed: the receipt's queries wait for them, and the NF-e is authorised.
    <Fact>
    Public Sub NFe_LoteProcessadoEmSegundos_Autorizada()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer, lento As Diagnostics.Process = Nothing
        Try
            lento = Sefaz(5092, 3000)
            Emitir(NotaFiscal(login, programa, pedido))
            Assert.NotNull(Janela(Function(f) TypeOf f Is TabDanfeNFe))
            Assert.Matches("^\d{15}$", Venda(pedido, "nProtNFeVenda"))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
            Sefaz(5080)
            lento?.Kill()
        End Try
    End Sub

    ' No reply to the lot's five sends (nothing listens at its address): the failed send is shown.
    <Fact>
    Public Sub NFe_LoteSemResposta_FalhaNoEnvioMostrada()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer
        Try
            Sefaz(5091)
            Emitir(NotaFiscal(login, programa, pedido))
            Assert.NotNull(Janela(Function(f) TypeOf f Is frmProcess AndAlso CBool(f.Invoke(Function() Controle(Of ListBox)(f, "listBoxMsg").Items.Contains("Falha No Envio do Lote da NFe"))), 30))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
            Sefaz(5080)
        End Try
    End Sub

    ' The lot taken, then no reply to its receipt's five queries (nothing listens at that address): "Sem Retorno".
    <Fact>
    Public Sub NFe_ReciboSemResposta_SemRetornoMostrado()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer
        Try
            Padrao("RetAutorizaNotaFiscal", "http://127.0.0.1:5091/ws/NFeRetAutorizacao4.asmx")
            Emitir(NotaFiscal(login, programa, pedido))
            Assert.NotNull(Janela(Function(f) TypeOf f Is frmProcess AndAlso CBool(f.Invoke(Function() Controle(Of ListBox)(f, "listBoxMsg").Items.Contains("Status.........: Sem Retorno "))), 60))
            Assert.Null(Mensagem(0))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
            Sefaz(5080)
        End Try
    End Sub

    ' A lot still in processing after the receipt's five queries: the user is told to try again, and the sale
    ' is not recorded.
    <Fact>
    Public Sub NFe_LoteAindaEmProcessamento_PedeNovaTentativaSemRegistrarAVenda()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer, lento As Diagnostics.Process = Nothing
        Try
            lento = Sefaz(5090, 120000)
            Emitir(NotaFiscal(login, programa, pedido))
            Dim aviso = Mensagem(90)
            Assert.Equal("Falha no retorno do webservice 105, problema temporário tente novamente", TextoDaMensagem(aviso))
            Responder(aviso, DialogResult.OK)
            Assert.Null(Janela(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f IsNot aviso, 5))
            Assert.Equal("", Venda(pedido, "ID_ChaveNFeVenda"))
        Finally
            If programa IsNot Nothing Then Fechar(login, programa)
            Sefaz(5080)
            lento?.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub FrmNotaFiscal_IconeDeSaida_EncerraOPrograma()
        Dim login As Form = Nothing, programa As Thread = Nothing, pedido As Integer
        Try
            Dim nota = NotaFiscal(login, programa, pedido)
            ' The exit picture: its Click closes the form and calls Application.Exit, so the program's Main returns.
            ClicarControle(nota, "PictureBox3")
            Assert.True(programa.Join(30000), "the program ran on after the exit icon")
        Finally
            If programa IsNot Nothing AndAlso Not login.IsDisposed Then Fechar(login, programa)
        End Try
    End Sub
End Class
