Imports System.Configuration
Imports System.Globalization
Imports System.Threading
Imports [Global].RM.Api.Pix.Sicredi

' TelreRio started once from its entry point for these tests (helpers of TillTests.vb), in pt-BR as
' the PIX list expects. Under the test runner My.Settings reads neither section of App.config, and each
' Reload of the program (PDV's start, Config's Salvar, FrmCfPix's timer) goes back to the defaults:
' App.config's connection string and PIX address are made the defaults.
Public Class ProgramaPix
    Implements IDisposable

    Public ReadOnly login As Form, programa As Thread, pdv As Form

    Sub New()
        CultureInfo.DefaultThreadCurrentCulture = New CultureInfo("pt-BR")
        Padrao("_OBSATOConnectionString", ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString").ConnectionString)
        Dim usuario = CType(ConfigurationManager.GetSection("userSettings/TelreRio.My.MySettings"), ClientSettingsSection)
        Padrao("PixUrlBaseSicredi", usuario.Settings.Get("PixUrlBaseSicredi").Value.ValueXml.InnerText)
        pdv = Abrir(login, programa, "PIX1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Fechar(login, programa)
        CultureInfo.DefaultThreadCurrentCulture = Nothing
    End Sub
End Class

' FrmCfPix (button PIX of InformaValorFechamento, menu Encerrar Caixa), Config (menu Pix > Sicredi)
' and FrmConfigPixBB (menu Pix > Banco do Brasil), against the PIX stand-in at PixUrlBaseSicredi
' (stubs/PixServer, credentials telrerio / segredo-pix) with the certificate of stubs/certs.sh.
Public Class PixTests
    Implements IClassFixture(Of ProgramaPix), IDisposable

    Const ClienteId As String = "telrerio"
    Const ClienteSecret As String = "segredo-pix"
    Private ReadOnly cultura As CultureInfo = CultureInfo.CurrentCulture
    Private ReadOnly pdv As Form

    Sub New(programa As ProgramaPix)
        CultureInfo.CurrentCulture = New CultureInfo("pt-BR")
        pdv = programa.pdv
        Assert.NotNull(pdv)
    End Sub

    ' Closes what the test opened over the PDV.
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) Not TypeOf x Is Login AndAlso Not TypeOf x Is PDV).Reverse().ToList()
            If Not f.IsDisposed Then f.Invoke(Sub() f.Close())
        Next
        CultureInfo.CurrentCulture = cultura
    End Sub

    ' Fills Config (client id, the secret given, the test certificate), saves and leaves.
    Private Shared Sub Salvar(cfg As Form, segredo As String)
        cfg.Invoke(Sub()
                       Controle(Of TextBox)(cfg, "TextBox2").Text = ClienteId
                       Controle(Of TextBox)(cfg, "TextBox3").Text = segredo
                       Controle(Of TextBox)(cfg, "TextBox4").Text = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(PixTests).Assembly.Location), "Certificado.pfx")
                       Controle(Of TextBox)(cfg, "TextBox5").Text = "1234"
                       Controle(Of Button)(cfg, "ButtonSalvar").PerformClick()
                       Controle(Of Button)(cfg, "Button1Sair").PerformClick()
                   End Sub)
        Assert.True(Ate(Function() Janela(Function(f) TypeOf f Is Config, 0) Is Nothing))
    End Sub

    ' Menu Pix > Sicredi (Config), then Encerrar Caixa > PIX (FrmCfPix), as the operator goes.
    Private Function AbrirPix() As Form
        Menu(pdv, "SicrediToolStripMenuItem")
        Salvar(Janela(Function(f) TypeOf f Is Config), ClienteSecret)
        Menu(pdv, "EncerrarCaixaToolStripMenuItem")
        Dim fechamento = Janela(Function(f) TypeOf f Is InformaValorFechamento)
        fechamento.BeginInvoke(Sub() Controle(Of Button)(fechamento, "Button10").PerformClick())
        Dim pix = Janela(Function(f) TypeOf f Is FrmCfPix)
        Assert.NotNull(pix)
        Return pix
    End Function

    ' The message box of the text given (the program may show others of its own meanwhile).
    Private Shared Function Aviso(aceita As Func(Of String, Boolean)) As Form
        Dim f = Janela(Function(x) x.GetType().Name = "MessageBoxForm" AndAlso aceita(TextoDaMensagem(x)), 30)
        Assert.NotNull(f)
        Return f
    End Function

    Private Shared Sub Botao(pix As Form, nome As String)
        pix.BeginInvoke(Sub() Controle(Of Button)(pix, nome).PerformClick())
    End Sub

    Private Shared Sub ObterToken(pix As Form)
        TokenRec = Nothing
        Botao(pix, "ButtonToken")
        Assert.True(Ate(Function() Not String.IsNullOrEmpty(TokenRec)))
    End Sub

    ' No sale or screen of the program makes a charge: the test makes one at the stand-in through 002's
    ' CriarCobrancaPix, which leaves its txid in TxtIdRec, for FrmCfPix to look up and list.
    Private Shared Async Function Cobranca(valor As String) As Task
        ConversaoValor.GerarConversoesValores(valor)
        Await CriarCobrancaPix("12345678000199")
    End Function

    <Fact>
    Public Sub AcessaToken_MostraEGuardaOToken()
        Dim pix = AbrirPix()
        ObterToken(pix)
        Assert.True(Ate(Function() CStr(pix.Invoke(Function() Controle(Of TextBox)(pix, "TextBoxToken").Text)) = TokenRec))
        Assert.Equal(TokenRec, CStr(Ajustes()("TokenPix")))
    End Sub

    <Fact>
    Public Async Function ConsultaCobranca_MostraOStatusDoBanco() As Task
        Dim pix = AbrirPix()
        ObterToken(pix)
        Await Cobranca("12,34")
        StatusRec = Nothing
        Botao(pix, "ButtonBuscarCobranca")
        Dim caixa = Aviso(Function(t) t.Contains("consulta"))
        Assert.Equal("Sucesso na consulta de cobrança ATIVA", TextoDaMensagem(caixa))
        caixa.Invoke(Sub() caixa.Close())
    End Function

    <Fact>
    Public Async Function ListarPix_MostraAsCobrancasDoPeriodoESeuTotal() As Task
        Dim pix = AbrirPix()
        ObterToken(pix)
        Await Cobranca("43,21")
        dt1 = Nothing
        pix.Invoke(Sub()
                       Controle(Of DateTimePicker)(pix, "DateTimePicker1").Value = Today.AddDays(-1)
                       Controle(Of DateTimePicker)(pix, "DateTimePicker2").Value = Today.AddDays(1)
                       Controle(Of ComboBox)(pix, "ComboBox1").Text = "TODOS"
                       Controle(Of Button)(pix, "ButtonListarCobrancasPix").PerformClick()
                   End Sub)
        Dim grade = Controle(Of DataGridView)(pix, "DataGridView1")
        Assert.True(Ate(Function() CInt(pix.Invoke(Function() grade.Rows.Count)) > 0))
        pix.Invoke(Sub()
                       Dim linhas = grade.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
                       Assert.Contains(linhas, Function(r) CStr(r.Cells("Valor").Value) = "43.21" AndAlso CStr(r.Cells("Status").Value) = "ATIVA")
                       Dim total = linhas.Sum(Function(r) Double.Parse(CStr(r.Cells("Valor").Value), CultureInfo.InvariantCulture))
                       Assert.Equal(FormatNumber(total), Controle(Of Label)(pix, "LabelvtotalPix").Text)
                   End Sub)
    End Function

    <Fact>
    Public Sub Webhook_MostraOWebhookDaChave()
        Dim pix = AbrirPix()
        ObterToken(pix)
        Dim url = "https://loja.exemplo/pix/" & Marca()
        ' The key's webhook, set at the bank (the program only reads it).
        Using cliente As New Net.WebClient()
            cliente.Headers("Authorization") = "Bearer " & TokenRec
            cliente.Headers("Content-Type") = "application/json"
            cliente.UploadString(CStr(Ajustes()("PixUrlBaseSicredi")) & "/api/v2/webhook/00000000000000", "PUT", "{""webhookUrl"":""" & url & """}")
        End Using
        Botao(pix, "Button1")
        Dim caixa = Aviso(Function(t) t.StartsWith("Webhook Pix") OrElse t.StartsWith("Erro"))
        Assert.StartsWith("Webhook Pix: ", TextoDaMensagem(caixa))
        Assert.Contains(url, TextoDaMensagem(caixa))
        caixa.Invoke(Sub() caixa.Close())
    End Sub

    <Fact>
    Public Sub SegredoErrado_MostraAFalhaDoToken()
        Dim pix = AbrirPix()
        Try
            ' A wrong secret saved from FrmCfPix's own Config button is the one the next request uses.
            Botao(pix, "Button1Config")
            Salvar(Janela(Function(f) TypeOf f Is Config), "errado")
            TokenRec = "anterior"
            Botao(pix, "ButtonToken")
            Dim caixa = Aviso(Function(t) t.Contains("token"))
            Assert.Equal("Erro ao acessar token!", TextoDaMensagem(caixa))
            Assert.True(String.IsNullOrEmpty(TokenRec))
            caixa.Invoke(Sub() caixa.Close())
        Finally
            ' Back to the right secret the same way, so that the FrmCfPix the program keeps reads it too.
            Botao(pix, "Button1Config")
            Salvar(Janela(Function(f) TypeOf f Is Config), ClienteSecret)
        End Try
    End Sub

    <Fact>
    Public Sub ConfigPixBB_SalvaOBancoEAChave()
        Dim antes = {Ajustes()("BancoBrasilPix"), Ajustes()("BancoSicrediPix"), Ajustes()("PixDevAplicationKey")}
        Dim chave = "bb-" & Marca()
        Menu(pdv, "BancoDoBrasilToolStripMenuItem")
        Dim bb = Janela(Function(f) TypeOf f Is FrmConfigPixBB)
        Try
            bb.Invoke(Sub()
                          Controle(Of CheckBox)(bb, "CheckBoxBancoBrasil").Checked = True
                          Controle(Of TextBox)(bb, "TxtDevAplicationKey").Text = chave
                          Controle(Of Button)(bb, "ButtonSalvar").PerformClick()
                      End Sub)
            Assert.True(CBool(Ajustes()("BancoBrasilPix")))
            Assert.False(CBool(Ajustes()("BancoSicrediPix")))
            Assert.Equal(chave, CStr(Ajustes()("PixDevAplicationKey")))
        Finally
            Ajustes()("BancoBrasilPix") = antes(0)
            Ajustes()("BancoSicrediPix") = antes(1)
            Ajustes()("PixDevAplicationKey") = antes(2)
            Ajustes().Save()
        End Try
    End Sub
End Class
