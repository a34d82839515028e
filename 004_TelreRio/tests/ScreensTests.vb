Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Threading

' The other screens of PDV's menus, each opened from the program's start (Login, then PDV) as its
' menu does and driven through its own buttons. Needs the SQL Server stand-in on 127.0.0.1:1433, the
' remote-message stand-in on 127.0.0.1:8081 (keeping what it gets in $TELRERIO_RUN) and a
' display (xvfb-run).
Public Class ScreensTests

    ' Mono's settings provider reads no class library's config under the xunit runner: the
    ' program's settings (also after a Reload) get the values of App.config (database, remote server).
    Shared Sub New()
        Dim usuario = Xml.Linq.XDocument.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile).Root.Element("userSettings").Element("TelreRio.My.MySettings")
        Dim valores = usuario.Elements("setting").ToDictionary(Function(x) x.Attribute("name").Value, Function(x) x.Element("value").Value)
        valores("_OBSATOConnectionString") = Conexao().ConnectionString
        Dim ajustes = Configuracao()
        For Each nome In {"_OBSATOConnectionString", "ServidorIP", "Porta"}
            ajustes.Properties(nome).DefaultValue = valores(nome)
            ajustes(nome) = valores(nome)
        Next
    End Sub

    Private Shared Function Configuracao() As ApplicationSettingsBase
        Return CType(GetType(Login).Assembly.GetType("TelreRio.My.MySettings").GetProperty("Default", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), ApplicationSettingsBase)
    End Function

    Private Shared Function Conexao() As SqlConnection
        Return New SqlConnection(ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString").ConnectionString)
    End Function

    Private Shared Function Sql(texto As String, ParamArray valores() As Object) As Object
        Using cn = Conexao(), cmd As New SqlCommand(texto, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function Marca() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
    End Function

    Private Shared Sub Produto(codigo As String, nome As String, preco As Decimal, saldo As Decimal)
        Sql("INSERT INTO TAB_ESTOQUE (CodigoBarrasEstoque, ProdutoEstoque, UnidadeEstoque, PrVendaVarejo1Estoque, PrCustoEstoque, SaldoQtdEstoque) VALUES (@p0, @p1, 'UN', @p2, @p3, @p4)", codigo, nome, preco, preco / 2, saldo)
    End Sub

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

    Private Shared Function Achar(Of T As Control)(f As Form, nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    ' Starts the program, logs a new user of the level in and returns the PDV window.
    Private Function AbrirPDV(Optional nivel As Integer = 3) As Form
        Configuracao()("VendaPendente") = False
        Dim senha = "s" & Marca()
        Sql("INSERT INTO TAB_USUARIOS (Nivel, Usuario, Senha) VALUES (@p0, 'OPERADOR', @p1)", nivel, senha)
        programa = New Thread(Sub() GetType(Login).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        programa.SetApartmentState(ApartmentState.STA)
        programa.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        programa.IsBackground = True
        programa.Start()
        login = Janela(Function(f) TypeOf f Is Login)
        login.BeginInvoke(Sub()
                              login.Controls.Find("MaskedTextBox1", True)(0).Text = senha
                              CType(login.Controls.Find("Button1", True)(0), Button).PerformClick()
                          End Sub)
        Dim pdv = Janela(Function(f) TypeOf f Is PDV)
        Assert.NotNull(pdv)
        Return pdv
    End Function

    Private login As Form
    Private programa As Thread

    ' Closes the program's windows, the dialogs first and Login last, and waits for its end.
    Private Sub Encerrar()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot login AndAlso x.Visible).Reverse().ToList()
            If Not f.IsDisposed Then f.Invoke(Sub() f.Close())
        Next
        login.Invoke(Sub() login.Close())
        programa.Join(30000)
    End Sub

    ' The menu item of that name, in the menus or their submenus (Mono's Items.Find looks at no submenu).
    Private Shared Function ItemDoMenu(itens As ToolStripItemCollection, nome As String) As ToolStripItem
        For Each item As ToolStripItem In itens
            If item.Name = nome Then Return item
            Dim menu = TryCast(item, ToolStripMenuItem)
            Dim achado = If(menu Is Nothing, Nothing, ItemDoMenu(menu.DropDownItems, nome))
            If achado IsNot Nothing Then Return achado
        Next
        Return Nothing
    End Function

    ' Clicks a PDV menu item (its dialog blocks the click, so it is posted).
    Private Shared Sub ClicarNoMenu(pdv As Form, item As String)
        pdv.BeginInvoke(Sub() ItemDoMenu(Achar(Of MenuStrip)(pdv, "MenuStrip1").Items, item).PerformClick())
    End Sub

    ' Clicks a PDV menu item and returns the dialog it opens.
    Private Shared Function AbrirPeloMenu(Of T As Form)(pdv As Form, item As String) As T
        ClicarNoMenu(pdv, item)
        Dim f = Janela(Function(x) TypeOf x Is T)
        Assert.NotNull(f)
        Return CType(f, T)
    End Function

    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XOpenDisplay(nome As IntPtr) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XSetInputFocus(display As IntPtr, janela As IntPtr, reverter As Integer, tempo As IntPtr) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libX11")>
    Private Shared Function XCloseDisplay(display As IntPtr) As Integer
    End Function

    ' Puts the keyboard on the control, as the user's click does: the window gets the X input focus
    ' (xvfb runs no window manager), then the control; the box that loses it is validated, and its
    ' binding writes what was typed into the record.
    Private Shared Sub Focar(f As Form, nome As String)
        Dim janela = CType(f.Invoke(Function() f.Handle), IntPtr)
        Dim display = XOpenDisplay(IntPtr.Zero)
        XSetInputFocus(display, janela, 2, IntPtr.Zero)
        XCloseDisplay(display)
        Dim c = f.Controls.Find(nome, True)(0)
        Esperar(Function() CBool(f.Invoke(Function() c.Focus() AndAlso c.Focused)), 10)
    End Sub

    Private Shared Sub Digitar(f As Form, caixa As String, texto As String)
        Focar(f, caixa)
        f.Invoke(Sub() f.Controls.Find(caixa, True)(0).Text = texto)
    End Sub

    Private Shared Sub Clicar(f As Form, botao As String)
        Focar(f, botao)
        f.BeginInvoke(Sub() CType(f.Controls.Find(botao, True)(0), Button).PerformClick())
    End Sub

    Private Shared Sub Fechada(f As Form)
        Esperar(Function() f.IsDisposed OrElse Not CBool(f.Invoke(Function() f.Visible)), 10)
    End Sub

    ' Answers a MessageBox of this caption with the button of that result.
    Private Shared Sub Responder(titulo As String, resposta As DialogResult)
        Dim caixa = Janela(Function(f) f.Text = titulo)
        Assert.NotNull(caixa)
        caixa.Invoke(Sub()
                         Dim botao = caixa.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = resposta)
                         If botao IsNot Nothing Then botao.PerformClick() Else caixa.Close()
                     End Sub)
    End Sub

    ' Enters an item at PDV: its code in the product box, then Enter.
    Private Shared Sub LancarItem(pdv As Form, codigo As String)
        Dim itens = CInt(pdv.Invoke(Function() Achar(Of DataGridView)(pdv, "TAB_VENDA_PRODUTOSDataGridView").RowCount))
        pdv.BeginInvoke(Sub()
                            Dim caixa = Achar(Of TextBox)(pdv, "ProdutoTextBox")
                            caixa.Text = codigo
                            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(caixa, New Object() {New KeyEventArgs(Keys.Enter)})
                        End Sub)
        Esperar(Function() CInt(pdv.Invoke(Function() Achar(Of DataGridView)(pdv, "TAB_VENDA_PRODUTOSDataGridView").RowCount)) > itens)
    End Sub

    Private Shared Sub Esperar(condicao As Func(Of Boolean), Optional segundos As Integer = 30)
        Dim fim = DateTime.Now.AddSeconds(segundos)
        Do Until condicao()
            Assert.True(DateTime.Now < fim, "not reached in time")
            Thread.Sleep(200)
        Loop
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub Clientes_CadastraNovoEAchaNaConsulta()
        Dim nome = "CLIENTE " & Marca()
        Sql("INSERT INTO TAB_CLIENTE (CodigoCliente, NomeCliente) VALUES ('1', 'CONSUMIDOR')")
        Dim pdv = AbrirPDV()
        Try
            Dim cadastro = AbrirPeloMenu(Of TabClientes)(pdv, "CadClienteToolStripMenuItem")
            Clicar(cadastro, "ButtonNovo")
            Digitar(cadastro, "NomeClienteTextBox", nome)
            Clicar(cadastro, "ButtonSAlvar")
            Esperar(Function() CInt(Sql("SELECT COUNT(*) FROM TAB_CLIENTE WHERE NomeCliente = @p0", nome)) = 1)
            Clicar(cadastro, "ButtonCancel")
            Fechada(cadastro)

            Dim consulta = AbrirPeloMenu(Of TabConsultaClientes)(pdv, "ClientesToolStripMenuItem")
            Digitar(consulta, "TextBox1", nome)
            Clicar(consulta, "Button1")
            Esperar(Function() CInt(consulta.Invoke(Function() Achar(Of DataGridView)(consulta, "TAB_CLIENTEDataGridView").RowCount)) = 1)
            Clicar(consulta, "Button2")
            Fechada(consulta)
            pdv.Invoke(Sub() Assert.Equal(nome, Achar(Of TextBox)(pdv, "NomeCliVendaTextBox").Text))
        Finally
            Encerrar()
        End Try
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub AlteracaoEstoque_MudaSaldoEPrecoNaGrade()
        Dim codigo = "E" & Marca()
        Produto(codigo, "ESTOQUE " & codigo, 10D, 5D)
        Dim pdv = AbrirPDV()
        Try
            Dim tela = AbrirPeloMenu(Of AlteracaoEstoqueSimples)(pdv, "AlteraçãoRápidaEstoqueToolStripMenuItem")
            Digitar(tela, "TextBox1", codigo)
            Clicar(tela, "Button1")
            Dim grade = Achar(Of DataGridView)(tela, "TAB_ESTOQUEDataGridView")
            Esperar(Function() CInt(tela.Invoke(Function() grade.RowCount)) = 1)
            tela.Invoke(Sub()
                            grade.Rows(0).Cells("SaldoQtdEstoque").Value = 42D
                            grade.Rows(0).Cells("PrVendaVarejo1Estoque").Value = 12.5D
                        End Sub)
            Clicar(tela, "Button2")
            Responder("Mensagem!", DialogResult.Yes)
            Fechada(tela)
            Assert.Equal(42D, CDec(Sql("SELECT SaldoQtdEstoque FROM TAB_ESTOQUE WHERE CodigoBarrasEstoque = @p0", codigo)))
            Assert.Equal(12.5D, CDec(Sql("SELECT PrVendaVarejo1Estoque FROM TAB_ESTOQUE WHERE CodigoBarrasEstoque = @p0", codigo)))
        Finally
            Encerrar()
        End Try
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub Tributacao_GravaCFOPDoItemDaVenda()
        Dim codigo = "T" & Marca()
        Produto(codigo, "TRIBUTADO " & codigo, 3D, 10D)
        Dim pdv = AbrirPDV()
        Try
            LancarItem(pdv, codigo)
            Dim tela = AbrirPeloMenu(Of TabTributacao)(pdv, "TributaçãoToolStripMenuItem")
            Digitar(tela, "CFOPSaidaPdEstoqueTextBox", "5405")
            Clicar(tela, "Button1")
            Fechada(tela)
            Assert.Equal("5405", CStr(Sql("SELECT CFOPSaidaPdEstoque FROM TAB_ESTOQUE WHERE CodigoBarrasEstoque = @p0", codigo)))
        Finally
            Encerrar()
        End Try
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub FormasDePagamento_NovaFormaGravadaESelecionada()
        Dim forma = "CHEQUE " & Marca()
        Dim pdv = AbrirPDV()
        Try
            Dim tela = AbrirPeloMenu(Of TabCriaFormas)(pdv, "CriaçãoEFormasDePagamentoToolStripMenuItem")
            tela.Invoke(Sub() CType(tela.Controls.Find("TAB_FORMA_PAG_RECBindingNavigator", True)(0), ToolStrip).Items("BindingNavigatorAddNewItem").PerformClick())
            Digitar(tela, "DescricaoFormaPagTextBox", forma)
            Clicar(tela, "Button1")
            Esperar(Function() CInt(Sql("SELECT COUNT(*) FROM TAB_FORMA_PAG_REC WHERE DescricaoFormaPag = @p0", forma)) = 1)
            tela.Invoke(Sub() Achar(Of TextBox)(tela, "TextBox1").Text = forma)
            Clicar(tela, "Button2")
            Fechada(tela)
            pdv.Invoke(Sub() Assert.Equal(forma, Achar(Of Button)(pdv, "ButtonFromaPag").Text))
        Finally
            Encerrar()
        End Try
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub NotaA4_MostraAVendaEOsItens()
        Dim codigo = "A" & Marca()
        Produto(codigo, "NOTA A4 " & codigo, 7D, 10D)
        Dim pdv = AbrirPDV()
        Try
            LancarItem(pdv, codigo)
            Dim pedido = CStr(pdv.Invoke(Function() Achar(Of TextBox)(pdv, "PedidoVendaTextBox").Text))
            Dim nota = AbrirPeloMenu(Of NotaVendaA4)(pdv, "VisualizaImpressao80A4ToolStripMenuItem")
            Dim texto = CStr(nota.Invoke(Function() Achar(Of Control)(nota, "ReportViewer1").Controls(0).Text))
            Assert.Contains("TelreRio.NotaA4Reporte.rdlc", texto)
            Assert.Contains("NOTA A4 " & codigo, texto)
            Assert.Contains(pedido, texto.Substring(texto.IndexOf("[Venda]")))
        Finally
            Encerrar()
        End Try
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub ContasAPagar_LancaEListaPeloFornecedor()
        Dim fornecedor = "FORNECEDOR " & Marca()
        Dim pdv = AbrirPDV()
        Try
            Dim tela = AbrirPeloMenu(Of TabPagar)(pdv, "PAGARToolStripMenuItem")
            Clicar(tela, "ButtonNovo")
            Dim grade = Achar(Of DataGridView)(tela, "TAB_PAGARDataGridView")
            tela.Invoke(Sub()
                            Dim linha = grade.CurrentRow
                            linha.Cells("FornEmpresaPagarColumn").Value = fornecedor
                            linha.Cells("NumeroDocPagarColumn").Value = "NF 123"
                            linha.Cells("VencimentoPagarColumn").Value = Date.Today.AddDays(30)
                            linha.Cells("ValorPagarColumn").Value = 250D
                        End Sub)
            Clicar(tela, "ButtonSalvar")
            Esperar(Function() CInt(Sql("SELECT COUNT(*) FROM TAB_PAGAR WHERE FornEmpresaPagar = @p0", fornecedor)) = 1)
            Assert.Equal(250D, CDec(Sql("SELECT ValorPagar FROM TAB_PAGAR WHERE FornEmpresaPagar = @p0", fornecedor)))

            Digitar(tela, "TextBox1", fornecedor)
            Clicar(tela, "ButtonPesquisar")
            Esperar(Function() CInt(tela.Invoke(Function() grade.RowCount)) = 1)
            tela.Invoke(Sub() Assert.Equal("NF 123", grade.Rows(0).Cells("NumeroDocPagarColumn").Value))
        Finally
            Encerrar()
        End Try
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub ContasAPagar_NivelAbaixoDe3NaoAbre()
        Dim pdv = AbrirPDV(2)
        Try
            ClicarNoMenu(pdv, "PAGARToolStripMenuItem")
            Dim aviso = Janela(Function(f) f.GetType().Name = "MessageBoxForm", 20)
            Assert.NotNull(aviso)
            Assert.Null(Janela(Function(f) TypeOf f Is TabPagar, 2))
            aviso.Invoke(Sub() aviso.Close())
        Finally
            Encerrar()
        End Try
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub ItensMaisVendidos_SomaPorProdutoNaOrdemDaQuantidade()
        Dim m = Marca()
        For Each item In {("X" & m, "POUCO " & m, 2D), ("Y" & m, "MUITO " & m, 3D), ("Y" & m, "MUITO " & m, 4D)}
            Sql("INSERT INTO TAB_VENDA_PRODUTOS (CodigoBarrasProd, ProdutoProd, QuantidadeProd, PrecoTotalProd, DataProd) VALUES (@p0, @p1, @p2, @p3, @p4)", item.Item1, item.Item2, item.Item3, item.Item3 * 10D, Date.Today)
        Next
        Dim pdv = AbrirPDV()
        Try
            Dim tela = AbrirPeloMenu(Of TabItensVendidos)(pdv, "ItensMaisVendidosToolStripMenuItem")
            Digitar(tela, "TextBox1", m)
            Clicar(tela, "Button1")
            Dim grade = Achar(Of DataGridView)(tela, "DataGridView1")
            Esperar(Function() CInt(tela.Invoke(Function() grade.RowCount)) = 2)
            tela.Invoke(Sub()
                            Assert.Equal("MUITO " & m, grade.Rows(0).Cells("Produto").Value)
                            Assert.Equal(7D, CDec(grade.Rows(0).Cells("Quantidade").Value))
                            Assert.Equal(70D, CDec(grade.Rows(0).Cells("Total").Value))
                            Assert.Equal("POUCO " & m, grade.Rows(1).Cells("Produto").Value)
                        End Sub)
        Finally
            Encerrar()
        End Try
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub Etiquetas_DeDoisProdutosNoRelatorio()
        Dim m = Marca()
        Produto("P" & m, "PRIMEIRO " & m, 1.5D, 1D)
        Produto("S" & m, "SEGUNDO " & m, 2.5D, 1D)
        Dim pdv = AbrirPDV()
        Try
            Dim tela = AbrirPeloMenu(Of EtiquetasReport)(pdv, "EtiquetasToolStripMenuItem")
            For Each codigo In {"P" & m, "S" & m}
                Digitar(tela, "TextBox1", codigo)
                tela.Invoke(Sub() Achar(Of Button)(tela, "Button1").PerformClick())
            Next
            Dim texto = CStr(tela.Invoke(Function() Achar(Of Control)(tela, "ReportViewer1").Controls(0).Text))
            Assert.Contains("PRIMEIRO " & m, texto)
            Assert.Contains("SEGUNDO " & m, texto)
        Finally
            Encerrar()
        End Try
    End Sub

    <Fact(Skip:="issue 16 open: the screens' tests were being finished at the stop (a run could hang)")>
    Public Sub Remoto_MandaMensagemETelaAoServidor()
        Dim pasta = If(Environment.GetEnvironmentVariable("TELRERIO_RUN"), "/tmp/telrerio-run")
        Dim mensagens = Path.Combine(pasta, "mensagens.txt")
        Dim telas = If(Directory.Exists(pasta), Directory.GetFiles(pasta, "tela-*").Length, 0)
        Dim texto = "EXCLUIR VENDA " & Marca()
        Dim pdv = AbrirPDV()
        Try
            ClicarNoMenu(pdv, "RemotoToolStripMenuItem")
            Dim remoto = Janela(Function(f) TypeOf f Is FrmClienteRemoto)
            Assert.NotNull(remoto)
            remoto.Invoke(Sub() Achar(Of TextBox)(remoto, "TextBoxMensagem").Text = texto)
            Clicar(remoto, "btnEnviarMensagem")
            Esperar(Function() File.Exists(mensagens) AndAlso File.ReadAllText(mensagens).Contains(texto))
            Esperar(Function() Directory.GetFiles(pasta, "tela-*.jpg").Length > telas)
        Finally
            Encerrar()
        End Try
    End Sub
End Class
