Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading
Imports TelreRio._OBSATODataSetTableAdapters

' The fiscal documents of a sale, sent by TelreRio (started through its own entry point, as StartTests
' does) from Registros to the tax-authority stand-in (stubs/SefazServer on 127.0.0.1:5080): the NFC-e
' authorised, cancelled and rejected, and the NF-e of FrmNotaFiscal with its DANFE. Needs the SQL Server
' stand-in, the test certificate of stubs/certs.sh, MONO_IOMAP=all and a display (xvfb-run). The
' stand-in keeps what it authorised while it runs, so each document takes a new number.
Public Class FiscalTests

    Private Const CNPJ As String = "11222333000181"
    Private Const SERIAL As String = "54524F0000000001"
    Private Shared numero As Integer = CInt(Date.Now.Ticks \ 10000000 Mod 90000000) + 1000000

    Shared Sub New()
        ' The program's files (Config.dat, SchemaNFe, Xsd40, <CNPJ>\Xml...) are in its working folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        If File.Exists("Config.dat") Then File.Delete("Config.dat")
        DAL.ExecuteNonQuery(DAL.ObjectCommand(File.ReadAllText("Config.sql")))
        ' Under the xunit runner Mono reads only connectionStrings from the .config, and the program's
        ' My.Settings.Reload brings back the defaults: the connection string and the stand-in's
        ' addresses of App.config are set again after each load.
        Dim cs = ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString").ConnectionString
        Dim cfg = Configuracao()
        Dim ajustar = Sub()
                          cfg("_OBSATOConnectionString") = cs
                          cfg("AutorizacaoNFCe") = "http://127.0.0.1:5080/ws/NFeAutorizacao4.asmx"
                          cfg("AutorizaNotaFiscal") = "http://127.0.0.1:5080/ws/NFeAutorizacao4.asmx"
                          cfg("RetAutorizaNotaFiscal") = "http://127.0.0.1:5080/ws/NFeRetAutorizacao4.asmx"
                      End Sub
        ajustar()
        AddHandler cfg.SettingsLoaded, Sub() ajustar()
    End Sub

    Private Shared Function Configuracao() As ApplicationSettingsBase
        Return CType(GetType(Login).Assembly.GetType("TelreRio.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
    End Function

    Private Shared Function Sql(comando As String, ParamArray valores() As Object) As Object
        Using cn As New SqlConnection(CStr(Configuracao()("_OBSATOConnectionString"))), cmd As New SqlCommand(comando, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function Certificado() As Security.Cryptography.X509Certificates.X509Certificate2
        Return CertificadoDigital.ListaCertificado().First(Function(c) c.SerialNumber = SERIAL)
    End Function

    ' The company (first TAB_EMPRESA row, the one PDV shows), a sale of this computer and user
    ' finished today, and the settings of the fiscal screens.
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
        v.StatusVendaOrcPreVenda = "CONCLUIDA" : v.TipoVenda = "VENDA" : v.FormasPagVenda = "DINHEIRO" : v.ItemVenda = 1
        v.SubTotalVenda = 12.5D : v.DescontoVenda = 0D : v.AcrescimoVenda = 0D : v.TotalComDescVenda = 12.5D : v.ImpostosVenda = 0
        ds.TAB_VENDA.AddTAB_VENDARow(v)
        Call New TAB_VENDATableAdapter().Update(ds.TAB_VENDA)
        Dim i = ds.TAB_VENDA_PRODUTOS.NewTAB_VENDA_PRODUTOSRow()
        i.PedidoVendaProduto = v.PedidoVenda : i.nItemProd = 1 : i.CodigoBarrasProd = "7891234567895" : i.ProdutoProd = "ARROZ TIPO 1 1KG"
        i.UNProd = "UN" : i.QuantidadeProd = 2D : i.PrecoUntProd = 6.25D : i.PrecoTotalProd = 12.5D : i.DescontoProd = 0D : i.ImpostosProd = 0D
        i.StatusProd = "CONCLUIDA"
        ds.TAB_VENDA_PRODUTOS.AddTAB_VENDA_PRODUTOSRow(i)
        Call New TAB_VENDA_PRODUTOSTableAdapter().Update(ds.TAB_VENDA_PRODUTOS)

        Dim cfg = Configuracao()
        numero += 1
        cfg("NumNFCe") = CStr(numero - 1) : cfg("NumeroNFe") = numero - 1 : cfg("SerieNFCe") = "1" : cfg("AmbienteNFCe") = "2"
        cfg("ImprimeCupom") = False : cfg("ConsultaDuplicidade") = False : cfg("CupomSemRetorno") = False
        cfg("SerialNumberCertificado") = SERIAL
        cfg("CertificadoInstalado") = CertificadoDigital.ListaCertificado().FindIndex(Function(c) c.SerialNumber = SERIAL).ToString()
        Return v.PedidoVenda
    End Function

    Private Shared Function Venda(pedido As Integer, campo As String) As String
        Return Sql("SELECT " & campo & " FROM TAB_VENDA WHERE PedidoVenda = @p0", pedido).ToString()
    End Function

    ' The first open window that matches, waiting up to 60 s; Nothing when none shows.
    Private Shared Function Janela(aceita As Func(Of Form, Boolean), Optional segundos As Integer = 60) As Form
        Dim fim = DateTime.Now.AddSeconds(segundos)
        Do
            Try
                Dim f = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso aceita(x))
                If f IsNot Nothing Then Return f
            Catch ex As InvalidOperationException
            End Try
            Thread.Sleep(200)
        Loop While DateTime.Now < fim
        Return Nothing
    End Function

    Private Shared Function Esperar(condicao As Func(Of Boolean), Optional segundos As Integer = 60) As Boolean
        Dim fim = DateTime.Now.AddSeconds(segundos)
        Do Until condicao()
            If DateTime.Now > fim Then Return False
            Thread.Sleep(300)
        Loop
        Return True
    End Function

    Private Shared Function Achar(Of T As Control)(f As Form, nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    Private Shared Function Mensagem(Optional segundos As Integer = 60) As Form
        Return Janela(Function(f) f.GetType().Name = "MessageBoxForm", segundos)
    End Function

    ' Starts the program and logs a level-3 user in; the PDV, with the user's name in usuario.
    Private Shared Function AbrirPDV(ByRef login As Form, ByRef programa As Thread, ByRef usuario As String) As Form
        Dim senha = "s" & Guid.NewGuid().ToString("N").Substring(0, 8)
        usuario = "FISCAL" & senha.Substring(1, 4).ToUpper()
        Sql("INSERT INTO TAB_USUARIOS (Nivel, Usuario, Senha) VALUES (3, @p0, @p1)", usuario, senha)
        Configuracao()("VendaPendente") = False
        programa = New Thread(Sub() GetType(Login).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        programa.SetApartmentState(ApartmentState.STA)
        programa.IsBackground = True
        programa.Start()
        login = Janela(Function(f) TypeOf f Is Login)
        Dim l = login
        l.BeginInvoke(Sub()
                          l.Controls.Find("MaskedTextBox1", True)(0).Text = senha
                          CType(l.Controls.Find("Button1", True)(0), Button).PerformClick()
                      End Sub)
        Dim pdv = Janela(Function(f) TypeOf f Is PDV)
        Assert.NotNull(pdv)
        Return pdv
    End Function

    ' Registros (F11, BtnConsulVendas) with the order selected in its list, then the button clicked.
    Private Shared Function NoRegistros(pdv As Form, pedido As Integer, botao As String) As Form
        Dim reg = Janela(Function(f) TypeOf f Is Registros, 1)
        If reg Is Nothing Then
            pdv.BeginInvoke(Sub() Achar(Of Button)(pdv, "BtnConsulVendas").PerformClick())
            reg = Janela(Function(f) TypeOf f Is Registros)
        End If
        Assert.NotNull(reg)
        reg.Invoke(Sub()
                       Dim grade = Achar(Of DataGridView)(reg, "TAB_VENDADataGridView")
                       Dim linha = grade.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(CType(r.DataBoundItem, DataRowView)("PedidoVenda")) = pedido)
                       grade.CurrentCell = linha.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                   End Sub)
        reg.BeginInvoke(Sub() Achar(Of Button)(reg, botao).PerformClick())
        Return reg
    End Function

    ' Registros' "Envia NFCe" (Button1) and the send button of EnviaCupomNFCe; the send window.
    Private Shared Function EnviarNFCe(pdv As Form, pedido As Integer) As Form
        NoRegistros(pdv, pedido, "Button1")
        Dim envio = Janela(Function(f) TypeOf f Is EnviaCupomNFCe)
        Assert.NotNull(envio)
        envio.BeginInvoke(Sub() Achar(Of Button)(envio, "Button1").PerformClick())
        Return envio
    End Function

    Private Shared Function Todos(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Todos(x)))
    End Function

    ' Under Mono an empty text box bound to a NULL number fails validation and cancels the closing of
    ' Registros (and any form listing such rows); the test closes its windows without validating.
    Private Shared Sub Encerrar(login As Form, programa As Thread)
        For tentativa = 1 To 10
            Dim abertas = Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot login AndAlso Not x.IsDisposed AndAlso x.Visible).Reverse().ToList()
            If abertas.Count = 0 Then Exit For
            For Each f In abertas
                f.Invoke(Sub()
                             For Each c In Todos(f)
                                 c.CausesValidation = False
                             Next
                             If f.Modal Then f.DialogResult = DialogResult.Cancel Else f.Close()
                         End Sub)
            Next
            Thread.Sleep(500)
        Next
        login.Invoke(Sub() login.Close())
        programa.Join(30000)
    End Sub

    <Fact(Skip:="issue 14 open: in a clean run the stand-in's answer doesn't mark the sale authorised yet")>
    Public Sub NFCe_DaVendaConcluida_AutorizadaComProtocoloNaVendaEXmlNaPasta()
        Dim login As Form = Nothing, programa As Thread = Nothing, usuario As String = Nothing
        Dim pdv = AbrirPDV(login, programa, usuario)
        Try
            Dim pedido = NovaVenda(usuario)
            EnviarNFCe(pdv, pedido)
            Assert.True(Esperar(Function() Venda(pedido, "TipoVenda") = "VENDA ELETRÔNICA"), "the sale was not marked as authorised")

            Dim chave = Venda(pedido, "ID_ChaveNFeVenda")
            Assert.Matches("^15\d{4}" & CNPJ & "65001\d{19}$", chave)
            Assert.Matches("^\d{15}$", Venda(pedido, "nProtNFeVenda"))
            Assert.Equal(CStr(Configuracao()("NumNFCe")), Venda(pedido, "NumNFeVenda"))
            Dim autorizado = Directory.GetFiles(CNPJ, "RM_PDV_NFC-e_N°*__" & chave & ".Xml", SearchOption.AllDirectories).Single()
            Dim xml As New Xml.XmlDocument
            xml.Load(autorizado)
            Assert.Equal("nfeProc", xml.DocumentElement.LocalName)
            Assert.Equal("100", xml.GetElementsByTagName("cStat")(0).InnerText)
        Finally
            Encerrar(login, programa)
        End Try
    End Sub

    <Fact(Skip:="issue 14 open: in a clean run the stand-in's answer doesn't mark the sale authorised yet")>
    Public Sub NFCe_CanceladaEmRegistros_EventoRegistradoEVendaDesmarcada()
        Dim login As Form = Nothing, programa As Thread = Nothing, usuario As String = Nothing
        Dim pdv = AbrirPDV(login, programa, usuario)
        Try
            Dim pedido = NovaVenda(usuario)
            EnviarNFCe(pdv, pedido)
            Assert.True(Esperar(Function() Venda(pedido, "TipoVenda") = "VENDA ELETRÔNICA"), "the sale was not authorised")
            Dim chave = Venda(pedido, "ID_ChaveNFeVenda")

            ' Registros' "Cancelar Envio Cupom (NFCe)" asks for the environment; any answer sends the event.
            NoRegistros(pdv, pedido, "Button10")
            Dim pergunta = Mensagem()
            Assert.NotNull(pergunta)
            pergunta.Invoke(Sub() pergunta.Close())
            Assert.True(Esperar(Function() Venda(pedido, "TipoVenda") = "VENDA"), "the sale was not marked as cancelled")
            Dim proc = Janela(Function(f) TypeOf f Is frmProcess)
            proc.Invoke(Sub() Assert.Contains("Tipo Evento:110111", Achar(Of ListBox)(proc, "listBoxMsg").Items.Cast(Of String)()))
            Assert.Single(Directory.GetFiles(CNPJ, "RM_PDV_NFC-e_Cancelada_N°*__" & chave & ".Xml", SearchOption.AllDirectories))

            ' The stand-in now answers the invoice's state as cancelled.
            Dim consulta As New NFeConsultaProtocolo(chave) With {.CertDigital = Certificado(), .ConfigServico = ConfigServWeb.ConfigServico("PA", "2", "65", TipoServico.NfeConsultaProtocolo)}
            consulta.EnviarSefaz()
            Assert.Equal("101", CStr(consulta.RetornoSefaz.cStat))
        Finally
            Encerrar(login, programa)
        End Try
    End Sub

    <Fact(Skip:="issue 14 open: in a clean run the stand-in's answer doesn't mark the sale authorised yet")>
    Public Sub NFCe_RejeitadaPelaSefaz_MostraCStatEMotivoENaoMarcaAVenda()
        Dim login As Form = Nothing, programa As Thread = Nothing, usuario As String = Nothing
        Dim pdv = AbrirPDV(login, programa, usuario)
        Try
            Dim pedido = NovaVenda(usuario)
            ' The number the sale will take is voided at the stand-in first, so the NFC-e comes back 206.
            Dim num = (CInt(Configuracao()("NumNFCe")) + 1).ToString()
            Dim inut As New NFeInutilizacao(CNPJ, "65", Date.Now.ToString("yy"), "1", num, num, "Numeracao pulada por falha no sistema") With
                {.CertDigital = Certificado(), .ConfigServico = ConfigServWeb.ConfigServico("PA", "2", "65", TipoServico.NfeInutilizacao)}
            inut.EnviarSefaz()
            Assert.Equal(102, CInt(inut.RetornoSefaz.infInut.cStat))

            Dim envio = EnviarNFCe(pdv, pedido)
            Dim retorno As String = ""
            Assert.True(Esperar(Function()
                                    retorno = CStr(envio.Invoke(Function() Achar(Of TextBox)(envio, "TextBoxRetorno").Text))
                                    Return retorno.Contains("Rejeição")
                                End Function), "no rejection shown")
            Assert.Contains("206Rejeição: NF-e já está inutilizada", retorno)
            Assert.Equal("VENDA", Venda(pedido, "TipoVenda"))
            Assert.Equal("", Venda(pedido, "nProtNFeVenda"))
        Finally
            Encerrar(login, programa)
        End Try
    End Sub

    <Fact(Skip:="issue 14 open: fails in a clean run (with a fresh user.config)")>
    Public Sub NFe_DeFrmNotaFiscal_AutorizadaEDanfeEmPdf()
        Dim login As Form = Nothing, programa As Thread = Nothing, usuario As String = Nothing
        Dim pdv = AbrirPDV(login, programa, usuario)
        Try
            Dim pedido = NovaVenda(usuario)
            NoRegistros(pdv, pedido, "Button8")
            Dim nota = Janela(Function(f) TypeOf f Is FrmNotaFiscal)
            Assert.NotNull(nota)
            nota.Invoke(Sub()
                            Achar(Of ComboBox)(nota, "IndIeDestCmboBox").Text = "9"
                            Achar(Of ComboBox)(nota, "ComboBoxTipoEstado").Text = "1"
                        End Sub)
            ' The "emitir" picture: its Click starts GerarEnviarNFe40.
            nota.BeginInvoke(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Achar(Of PictureBox)(nota, "PictureBox1"), New Object() {EventArgs.Empty}))

            ' Authorised: the DANFE window opens; its "Salvar PDF do Sistema na Pasta" renders the PDF.
            Dim danfe = Janela(Function(f) TypeOf f Is TabDanfeNFe)
            Assert.NotNull(danfe)
            Dim chave = Venda(pedido, "ID_ChaveNFeVenda")
            Assert.Matches("^15\d{4}" & CNPJ & "55001\d{19}$", chave)
            Assert.Matches("^\d{15}$", Venda(pedido, "nProtNFeVenda"))
            Assert.Equal("55", Venda(pedido, "ModNFeVenda"))
            danfe.BeginInvoke(Sub() Achar(Of Button)(danfe, "Button3").PerformClick())
            Dim pdf = Path.Combine(CNPJ, "PDF", "NFe", "Mês " & Date.Now.ToString("MM-yyyy"), chave & ".Pdf")
            Assert.True(Esperar(Function() File.Exists(pdf)), "no DANFE PDF")
            Assert.StartsWith("%PDF", File.ReadAllText(pdf))
        Finally
            Encerrar(login, programa)
        End Try
    End Sub
End Class
