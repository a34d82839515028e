Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports System.Threading

' The sale at PDV, driven from the program's start (Login) through PDV's own buttons and keys.
' Needs the SQL Server stand-in on 127.0.0.1:1433, a display (xvfb-run) and CUPS with the cups-pdf
' printer as default (the receipt lands in ~/PDF).
Public Class SaleTests

    ' Under the xunit runner Mono's settings provider reads the runner's config, and each Reload of
    ' the program (PDV's check boxes) goes back to the defaults: App.config's connection string is
    ' made the default.
    Shared Sub New()
        ' The shared constructor runs once, before the first test. It reads App.config's
        ' connection string through the runner's ConfigurationManager and makes it the setting's
        ' default, so every Reload ends on the test database.
        Padrao("_OBSATOConnectionString", ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString").ConnectionString)
    End Sub

    Private Shared Sub Produto(codigo As String, nome As String, preco As Decimal, saldo As Decimal)
        ' The cost is half the price (10 gives 5), the unit is UN, and `saldo` is the starting
        ' stock the tests compare against.
        Sql("INSERT INTO TAB_ESTOQUE (CodigoBarrasEstoque, ProdutoEstoque, UnidadeEstoque, PrVendaVarejo1Estoque, PrCustoEstoque, SaldoQtdEstoque) VALUES (@p0, @p1, 'UN', @p2, @p3, @p4)", codigo, nome, preco, preco / 2, saldo)
    End Sub

    Private Shared Function Saldo(codigo As String) As Decimal
        ' Reads the current stock of the product back from the database.
        Return CDec(Sql("SELECT SaldoQtdEstoque FROM TAB_ESTOQUE WHERE CodigoBarrasEstoque = @p0", codigo))
    End Function

    ' Logs a new user of the level (3 by default) in and returns the Login and PDV windows.
    Private Shared Function AbrirPDV(ByRef login As Form, Optional nivel As Integer = 3) As Form
        ' The settings the sale reads, as shipped (user.config is shared with other runs): no sale left
        ' pending by an earlier test (RecuperarVenda), the discount limit, printing and stock options.
        For Each nome In {"VendaPendente", "AbilitaAlteracaoQtdPreco", "AbilitaGaveta", "BaixaEstoquePeloSqlServer", "BloquearAtacado", "BloqueiaiTemSemEstoque", "Bloqueiaregistros", "CalcularPercVendaNosItens",
                          "CorFontePanelVendaAndamento", "CorFontePanelVendaConcluida", "CorFundoPanelVendaAndamento", "CorFundoPanelVendaConcluida", "DescontoMaxVendedor", "DistanciaTextoY", "EspacoLinas",
                          "FimDoc", "GravarVendasFim", "HabilitaDiversos", "ImpressaoGenerica", "LocalTextoCabecalho", "MelhoraPesquisaPDV", "ModoMercado", "NaoImprimirVenda", "NaoPerguntarAcumulaItemVenda",
                          "PagamentoSelecionado", "PedirVendedorNaFinalizacao", "PrecoAtacado", "TaxaCartao", "TaxaCrediario", "TaxaOutros", "TemaPDV", "TemaPadrao", "TipodePedido", "UsuPDV", "VendaFiscal", "VenderControleEstPDV"}
            ' Each named setting is set back to its DefaultValue, which is stored as text. The
            ' property type's converter parses it under the invariant culture, so numbers and
            ' booleans read the same whatever the thread's culture.
            Dim p = Ajustes().Properties(nome)
            Ajustes()(nome) = ComponentModel.TypeDescriptor.GetConverter(p.PropertyType).ConvertFromString(Nothing, Globalization.CultureInfo.InvariantCulture, CStr(p.DefaultValue))
        Next
        ' Save writes the reset values before the program starts and reads them.
        Ajustes().Save()
        ' Abrir sets the shared `programa` field by reference; Encerrar needs that thread.
        Dim pdv = Abrir(login, programa, "CAIXA1", nivel)
        ' Invoke runs on the Login window's thread to capture that thread's
        ' SynchronizationContext. Encerrar later posts ExitThread through it, so this must come
        ' after the window exists.
        contexto = CType(login.Invoke(Function() SynchronizationContext.Current), SynchronizationContext)
        Return pdv
    End Function

    Private Shared Sub Entrar(login As Form, senha As String)
        ' BeginInvoke does not wait, since the click can open a modal window and keep the UI
        ' thread busy.
        login.BeginInvoke(Sub()
                         login.Controls.Find("MaskedTextBox1", True)(0).Text = senha
                         CType(login.Controls.Find("Button1", True)(0), Button).PerformClick()
                     End Sub)
    End Sub

    ' The open windows, with the text of the message boxes.
    Private Shared Function Abertas() As String
        ' Used only in failure messages. Message boxes are shown with their title and text so a
        ' stuck test reports what the program was asking.
        Return String.Join("; ", Application.OpenForms.Cast(Of Form)().Select(Function(f) If(f.GetType().Name = "MessageBoxForm", f.Text & ": " & TextoDaMensagem(f), f.GetType().Name)))
    End Function

    ' The thread of the program's Main, and its synchronization context.
    Private Shared programa As Thread
    ''' <summary>
    ''' Set by AbrirPDV and used by Encerrar to post to the program's message loop.
    ''' </summary>
    Private Shared contexto As SynchronizationContext

    ' Ends the program whatever state the test left it in: closes its windows (message boxes and
    ' dialogs first), then ends its message loop, and waits for its thread, which would otherwise keep
    ' the test domain from unloading and the run from ending.
    Private Shared Sub Encerrar()
        ' Repeats the close pass for up to 20 seconds while the program's thread is alive.
        Dim fim = DateTime.Now.AddSeconds(20)
        Do While programa IsNot Nothing AndAlso programa.IsAlive AndAlso DateTime.Now < fim
            ' The list is reversed so the newest windows, such as dialogs, close before the
            ' windows they sit on. ToList takes a copy, since closing forms changes OpenForms.
            Dim janelas = Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            For Each f In janelas
                Try
                    ' A question (Sim/Não) cannot be closed: it is answered with its last button.
                    f.BeginInvoke(Sub()
                                      Dim botao = f.Controls.OfType(Of Button)().LastOrDefault()
                                      ' For a message box, the last button is pressed; every other
                                      ' window gets Close.
                                      If f.GetType().Name = "MessageBoxForm" AndAlso botao IsNot Nothing Then botao.PerformClick() Else f.Close()
                                  End Sub)
                Catch ex As Exception
                End Try
            Next
            ' If the thread ends within 2 seconds, nothing more is needed.
            If programa.Join(2000) Then Exit Do
            ' A dialog whose window is already gone keeps its loop: the program's thread is told to end.
            contexto.Post(Sub(x) Application.ExitThread(), Nothing)
            programa.Join(2000)
        Loop
        ' If the thread is still alive after 20 seconds, it is aborted so the test domain can
        ' unload.
        If programa IsNot Nothing AndAlso programa.IsAlive Then programa.Abort()
    End Sub

    ' Runs a test with a time limit (a dialog left open fails it instead of blocking the run), then
    ' closes every window the program left open.
    Private Shared Sub ComLimite(teste As Action)
        Dim erro As Exception = Nothing
        ' The test body runs on its own thread. Its exception is kept in `erro`, not thrown there,
        ' so this thread can report it after cleanup.
        Dim t As New Thread(Sub()
                                Try
                                    teste()
                                Catch ex As Exception
                                    erro = ex
                                End Try
                            End Sub)
        ' A background thread does not keep the process alive if the test hangs.
        t.IsBackground = True
        t.Start()
        ' After 50 seconds the test counts as hung and the failure names the windows still open.
        If Not t.Join(50000) Then erro = New TimeoutException("the test did not end in 50 s; open: " & Abertas())
        ' Encerrar runs whether the test passed, failed or timed out, so the next test starts with
        ' no program running.
        Encerrar()
        ' ExceptionDispatchInfo rethrows the captured exception with its original stack trace.
        If erro IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(erro).Throw()
    End Sub

    Private Shared Function Campo(f As Form, nome As String) As Control
        ' Searches every nested control by name; indexing (0) throws if no control has that name.
        Return f.Controls.Find(nome, True)(0)
    End Function

    ' Runs acao on the form's thread without waiting (a modal dialog it opens keeps it busy).
    Private Shared Sub Fazer(f As Form, acao As Action)
        ' BeginInvoke does not wait: a modal dialog the action opens would otherwise block the
        ' test thread.
        f.BeginInvoke(acao)
    End Sub

    ' Types text into PDV's product box and presses Enter there.
    Private Shared Sub Digitar(pdv As Form, texto As String, Optional quantidade As String = "1")
        Fazer(pdv, Sub()
                       ' The quantity is set before the product, because Enter in the product box
                       ' adds the item with the quantity then in its box.
                       Campo(pdv, "QuantidadeTextBox").Text = quantidade
                       Dim caixa = Campo(pdv, "ProdutoTextBox")
                       caixa.Text = texto
                       ' OnKeyDown is protected, so it is called by reflection. It raises the
                       ' box's KeyDown handlers with Enter, with no focus or real keystroke
                       ' needed.
                       GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(caixa, New Object() {New KeyEventArgs(Keys.Enter)})
                   End Sub)
    End Sub

    Private Shared Sub Clicar(f As Form, botao As String)
        Fazer(f, Sub() CType(Campo(f, botao), Button).PerformClick())
    End Sub

    Private Shared Sub Esperar(pdv As Form, condicao As Func(Of Boolean))
        Dim fim = DateTime.Now.AddSeconds(20)
        ' The condition runs on the form's thread through Invoke, checked every 200 ms for up to
        ' 20 seconds.
        Do Until CBool(pdv.Invoke(condicao))
            ' The assert runs each time the condition is false. On timeout it fails with the open
            ' windows, the item count and the total.
            Assert.True(DateTime.Now < fim, "PDV did not get there in time; open: " & Abertas() & "; items: " & CInt(pdv.Invoke(Function() Itens(pdv))) & "; total: " & CStr(pdv.Invoke(Function() Campo(pdv, "TotalComDescVendaTextBox").Text)))
            Thread.Sleep(200)
        Loop
    End Sub

    Private Shared Function Itens(pdv As Form) As Integer
        ' RowCount of the item grid; callers read it through Invoke on the form's thread.
        Return CType(Campo(pdv, "TAB_VENDA_PRODUTOSDataGridView"), DataGridView).RowCount
    End Function

    ' The sale holds one item row in the database, of the given quantity.
    Private Shared Sub UmItem(pedido As Integer, quantidade As Decimal)
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM TAB_VENDA_PRODUTOS WHERE PedidoVendaProduto = @p0", pedido)))
        ' The quantity query reads one value, which the count check above makes exact.
        Assert.Equal(quantidade, CDec(Sql("SELECT QuantidadeProd FROM TAB_VENDA_PRODUTOS WHERE PedidoVendaProduto = @p0", pedido)))
    End Sub

    <Fact>
    Public Sub Venda_DoisItensDescontosDuasFormas_GravaTudoBaixaEstoqueEImprime()
        ComLimite(Sub()
                  Dim id = Guid.NewGuid().ToString("N").Substring(0, 8)
                  ' Prices 10, 5 and 3 with stocks 50, 20 and 9.
                  Produto("A" & id, "ALFA " & id, 10D, 50D)
                  Produto("B" & id, "BETA " & id, 5D, 20D)
                  Produto("C" & id, "GAMA " & id, 3D, 9D)
                  ' DINHEIRO creates no receivable (GerarConta 0). The CREDIARIO form, named with
                  ' this test's id, creates one (GerarConta 1).
                  Sql("INSERT INTO TAB_FORMA_PAG_REC (DescricaoFormaPag, GerarConta) VALUES ('DINHEIRO', 0), ('CREDIARIO ' + @p0, 1)", id)
                  ' Counts the files already in ~/PDF, creating the folder if needed, so a new
                  ' receipt shows up as one more file.
                  Dim pdfs = Directory.GetFiles(Directory.CreateDirectory(Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")).FullName).Length
                  Dim login As Form = Nothing
                  Dim pdv = AbrirPDV(login)
                  ' Unchecking CheckBoxNaoImprimirVenda makes the sale print its receipt.
                  pdv.Invoke(Sub() CType(Campo(pdv, "CheckBoxNaoImprimirVenda"), CheckBox).Checked = False)

                  ' Two items by code and by name, a third by code that is then cancelled (F9, authorised).
                  Digitar(pdv, "A" & id, "2")
                  ' Two of ALFA at 10 give 20.
                  Esperar(pdv, Function() Itens(pdv) = 1)
                  Digitar(pdv, "BETA " & id)
                  Esperar(pdv, Function() Itens(pdv) = 2)
                  Digitar(pdv, "C" & id)
                  Esperar(pdv, Function() Itens(pdv) = 3)
                  ' The sale number is read while the sale is open; the database checks below use
                  ' it.
                  Dim pedido = CInt(pdv.Invoke(Function() Campo(pdv, "PedidoVendaTextBox").Text))
                  Clicar(pdv, "BtnCancelarItem")
                  ' Cancelling an item asks for authorisation in LoginAutorizavb.
                  Dim autoriza = Janela(Function(f) TypeOf f Is LoginAutorizavb)
                  ' The highest ControleUsuario is the user AbrirPDV just created, so its password
                  ' authorises.
                  Dim senha = CStr(Sql("SELECT Senha FROM TAB_USUARIOS WHERE ControleUsuario = (SELECT MAX(ControleUsuario) FROM TAB_USUARIOS)"))
                  Entrar(autoriza, senha)
                  ' With GAMA cancelled, 20 + 5 = 25 remains.
                  Esperar(pdv, Function() Itens(pdv) = 2)

                  ' 10% off the sale (22,50), then 1,00 off BETA: 25,00 - 2,00 - 1,00 = 22,00.
                  Clicar(pdv, "Button1")
                  Dim descVenda = Janela(Function(f) TypeOf f Is TabDescVenda)
                  Fazer(descVenda, Sub()
                                       Campo(descVenda, "TextBoxDescPercentual").Text = "10"
                                       CType(Campo(descVenda, "ButtonOk"), Button).PerformClick()
                                   End Sub)
                  Esperar(pdv, Function() CDec(Campo(pdv, "TotalComDescVendaTextBox").Text) = 22.5D)
                  ' Row 1 is BETA, the second item. Invoke makes it current before ButtonDescItem
                  ' acts on the current row.
                  pdv.Invoke(Sub() CType(pdv.Controls.Find("TAB_VENDA_PRODUTOSDataGridView", True)(0), DataGridView).CurrentCell = CType(Campo(pdv, "TAB_VENDA_PRODUTOSDataGridView"), DataGridView).Rows(1).Cells(1))
                  Clicar(pdv, "ButtonDescItem")
                  Dim descItem = Janela(Function(f) TypeOf f Is TabDescItem)
                  Fazer(descItem, Sub()
                                      Campo(descItem, "TextBoxDescValor").Text = "1"
                                      CType(Campo(descItem, "ButtonOk"), Button).PerformClick()
                                  End Sub)
                  Esperar(pdv, Function() CDec(Campo(pdv, "TotalComDescVendaTextBox").Text) = 22D)

                  ' F10, à vista: 10,00 in cash and the rest on a form that makes a receivable.
                  Clicar(pdv, "BtnFinalizar")
                  Dim concluir = Janela(Function(f) TypeOf f Is JConcluirVenda)
                  Clicar(concluir, "BtnAvista")
                  Dim pagamento = Janela(Function(f) TypeOf f Is TabFinalizaVendaPDV)
                  ' The cash payment goes through Invoke, so it is in place before the second
                  ' payment.
                  pagamento.Invoke(Sub()
                                       Campo(pagamento, "ComboBoxFormaPag").Text = "DINHEIRO"
                                       Campo(pagamento, "TextBoxValorPago").Text = "10"
                                       CType(Campo(pagamento, "ButtonLancar"), Button).PerformClick()
                                   End Sub)
                  ' The CREDIARIO entry pays the rest (22 - 10 = 12). That may end the sale, so it
                  ' goes through Fazer without waiting.
                  Fazer(pagamento, Sub()
                                       Campo(pagamento, "ComboBoxFormaPag").Text = "CREDIARIO " & id
                                       CType(Campo(pagamento, "ButtonLancar"), Button).PerformClick()
                                   End Sub)
                  ' CONCLUIDA in PDV's status box means the payment finished and the sale was
                  ' saved.
                  Esperar(pdv, Function() Campo(pdv, "StatusVendaOrcPreVendaTextBox").Text = "CONCLUIDA")

                  Assert.Equal("CONCLUIDA", Sql("SELECT StatusVendaOrcPreVenda FROM TAB_VENDA WHERE PedidoVenda = @p0", pedido))
                  Assert.Equal(22D, CDec(Sql("SELECT TotalComDescVenda FROM TAB_VENDA WHERE PedidoVenda = @p0", pedido)))
                  ' Only two item rows are saved, since the cancelled GAMA is not among them.
                  Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM TAB_VENDA_PRODUTOS WHERE PedidoVendaProduto = @p0", pedido)))
                  Assert.Equal(1D, CDec(Sql("SELECT DescontoProd FROM TAB_VENDA_PRODUTOS WHERE PedidoVendaProduto = @p0 AND CodigoBarrasProd = @p1", pedido, "B" & id)))
                  Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM TAB_VENDA_PAGAMENTOS WHERE PedidoVendaPag = @p0", pedido)))
                  ' The receivable holds what CREDIARIO paid: 22 - 10 = 12.
                  Assert.Equal(12D, CDec(Sql("SELECT SUM(ValorReceber) FROM TAB_RECEBER WHERE PedidoVendaReceber = @p0", pedido)))
                  ' Stock drops by what was sold: ALFA 50 - 2 = 48, BETA 20 - 1 = 19, and GAMA
                  ' stays 9 because it was cancelled.
                  Assert.Equal(48D, Saldo("A" & id))
                  Assert.Equal(19D, Saldo("B" & id))
                  Assert.Equal(9D, Saldo("C" & id))
                  Dim fim = DateTime.Now.AddSeconds(20)
                  ' The receipt file is written some time after the sale, so the folder is polled
                  ' every half second for up to 20 seconds.
                  Do While Directory.GetFiles(Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")).Length = pdfs AndAlso DateTime.Now < fim
                      Thread.Sleep(500)
                  Loop
                  Assert.True(Directory.GetFiles(Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")).Length > pdfs, "no receipt printed")
                  End Sub)
    End Sub

    <Fact>
    Public Sub Produto_CodigoDesconhecido_RecusaComMensagem()
        ComLimite(Sub()
                  Dim login As Form = Nothing
                  Dim pdv = AbrirPDV(login)
                  ' A code with a new GUID matches no product.
                  Digitar(pdv, "NAOEXISTE" & Guid.NewGuid().ToString("N"))
                  Dim mensagem = Janela(Function(f) f.Text = "Mensagem!")
                  ' TextoDaMensagem reads the message box's text, which must be the not-registered
                  ' message.
                  Assert.Equal("Produto não cadastrado!", TextoDaMensagem(mensagem))
                  mensagem.Invoke(Sub() mensagem.Close())
                  ' The refused code adds no item.
                  Assert.Equal(0, CInt(pdv.Invoke(Function() Itens(pdv))))
                  End Sub)
    End Sub

    <Fact>
    Public Sub Sair_ComVendaEmAndamento_FicaPendenteERecupera()
        ComLimite(Sub()
                  Dim id = Guid.NewGuid().ToString("N").Substring(0, 8)
                  Produto("P" & id, "PENDENTE " & id, 4D, 10D)
                  Dim login As Form = Nothing
                  Dim pdv = AbrirPDV(login)
                  Digitar(pdv, "P" & id)
                  Esperar(pdv, Function() Itens(pdv) = 1)
                  ' Kept as text so it can be matched against PDV's box after recovery.
                  Dim pedido = CStr(pdv.Invoke(Function() Campo(pdv, "PedidoVendaTextBox").Text))
                  Clicar(pdv, "BtnSair")
                  Dim fim = DateTime.Now.AddSeconds(10)
                  ' BtnSair closes PDV; the loop waits up to 10 seconds for it to hide.
                  Do While pdv.Visible AndAlso DateTime.Now < fim
                      Thread.Sleep(200)
                  Loop
                  Assert.False(pdv.Visible, "PDV did not close; open: " & Abertas())
                  ' Leaving with an item keeps the sale in the database as EM ANDAMENTO.
                  Assert.Equal("EM ANDAMENTO", Sql("SELECT StatusVendaOrcPreVenda FROM TAB_VENDA WHERE PedidoVenda = @p0", CInt(pedido)))

                  ' Logging in again offers the pending sale, which comes back with its item.
                  Dim senha = CStr(Sql("SELECT Senha FROM TAB_USUARIOS WHERE ControleUsuario = (SELECT MAX(ControleUsuario) FROM TAB_USUARIOS)"))
                  ' The same Login window is used again with the last user's password.
                  Entrar(login, senha)
                  Dim recuperar = Janela(Function(f) TypeOf f Is RecuperarVenda)
                  ' Recovering gives a PDV window, which is looked up again because the earlier
                  ' one was closed.
                  Clicar(recuperar, "ButtonRecuperar")
                  pdv = Janela(Function(f) TypeOf f Is PDV)
                  ' The same sale number with its one item shows the pending sale came back.
                  Esperar(pdv, Function() Campo(pdv, "PedidoVendaTextBox").Text = pedido AndAlso Itens(pdv) = 1)
                  End Sub)
    End Sub

    <Fact>
    Public Sub Sair_DepoisDeItemCanceladoComSenha_EntraDeNovoComSenhaEEnter()
        ComLimite(Sub()
                  Dim id = Marca()
                  Produto("S" & id, "SAIR " & id, 2D, 10D)
                  Produto("T" & id, "TORNAR " & id, 3D, 10D)
                  Dim login As Form = Nothing
                  Dim pdv = AbrirPDV(login)
                  Dim senha = CStr(Sql("SELECT Senha FROM TAB_USUARIOS WHERE ControleUsuario = (SELECT MAX(ControleUsuario) FROM TAB_USUARIOS)"))
                  Digitar(pdv, "S" & id)
                  Esperar(pdv, Function() Itens(pdv) = 1)
                  Digitar(pdv, "T" & id)
                  Esperar(pdv, Function() Itens(pdv) = 2)
                  ' F9 cancels the current item after the password, leaving one of the two.
                  Teclar(pdv, Keys.F9)
                  Entrar(Janela(Function(f) TypeOf f Is LoginAutorizavb), senha)
                  Esperar(pdv, Function() Itens(pdv) = 1)

                  ' F12 goes back to Login, where the password and Enter open PDV (with the sale left pending).
                  Teclar(pdv, Keys.F12)
                  ' Teclar types the password into Login and presses Enter, the path the test name
                  ' describes.
                  Teclar(login, Keys.Enter, senha)
                  ' The sale left pending by F12 is offered and recovered.
                  Clicar(Janela(Function(f) TypeOf f Is RecuperarVenda), "ButtonRecuperar")
                  pdv = Janela(Function(f) TypeOf f Is PDV)
                  ' The recovered sale still has only one item.
                  Esperar(pdv, Function() Itens(pdv) = 1)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ExcluirVenda_F3_AbaixoDoNivel3ComSenhaDoGerenteNoNivel3Direto()
        ComLimite(Sub()
                  Dim id = Marca()
                  Produto("E" & id, "EXCLUIR " & id, 5D, 10D)
                  Dim gerente = "g" & id
                  ' Adds a level-3 user whose password is unique to this test; its password is
                  ' what authorises the deletion.
                  Sql("INSERT INTO TAB_USUARIOS (Nivel, Usuario, Senha) VALUES (3, 'GERENTE', @p0)", gerente)
                  Dim login As Form = Nothing
                  ' PDV opens with a level-1 user, below the level that deletes without asking.
                  Dim pdv = AbrirPDV(login, 1)
                  ' Sells the product at sight and returns the concluded sale's number.
                  Dim Vender = Function()
                                   Digitar(pdv, "E" & id)
                                   Esperar(pdv, Function() Itens(pdv) = 1)
                                   Clicar(pdv, "BtnFinalizar")
                                   Clicar(Janela(Function(f) TypeOf f Is JConcluirVenda), "BtnAvista")
                                   Clicar(Janela(Function(f) TypeOf f Is TabFinalizaVendaPDV), "ButtonLancar")
                                   Esperar(pdv, Function() Campo(pdv, "StatusVendaOrcPreVendaTextBox").Text = "CONCLUIDA")
                                   Return CInt(pdv.Invoke(Function() Campo(pdv, "PedidoVendaTextBox").Text))
                               End Function
                  ' Reads a sale's status straight from TAB_VENDA.
                  Dim Status = Function(pedido As Integer) CStr(Sql("SELECT StatusVendaOrcPreVenda FROM TAB_VENDA WHERE PedidoVenda = @p0", pedido))

                  ' Level 1: F3 asks for a manager's password; a wrong one is refused.
                  Dim primeira = Vender()
                  Teclar(pdv, Keys.F3)
                  Entrar(Janela(Function(f) TypeOf f Is LoginAutorizavb), "errada")
                  ' The wrong password gets a message, answered with OK, and the sale stays
                  ' CONCLUIDA.
                  Responder(Mensagem(), DialogResult.OK)
                  Assert.Equal("CONCLUIDA", Status(primeira))
                  Teclar(pdv, Keys.F3)
                  Entrar(Janela(Function(f) TypeOf f Is LoginAutorizavb), gerente)
                  ' The manager's password leads to a confirmation. Yes deletes the sale and PDV
                  ' starts a new one, shown as EM ANDAMENTO.
                  Responder(Mensagem(), DialogResult.Yes)
                  Esperar(pdv, Function() Campo(pdv, "StatusVendaOrcPreVendaTextBox").Text = "EM ANDAMENTO")
                  Assert.Equal("EXCLUIDA", Status(primeira))
                  ' The new sale holds no item: F12 (PDV_Closing) does not leave it pending.
                  Assert.Equal("", CStr(pdv.Invoke(Function() Campo(pdv, "ProdutoProdTextBox").Text)))

                  ' Level 3 (the manager, logged in again): F3 deletes at once.
                  Teclar(pdv, Keys.F12)
                  ' The password typed at Login decides who logs in, here the manager at level 3.
                  Teclar(login, Keys.Enter, gerente)
                  pdv = Janela(Function(f) TypeOf f Is PDV)
                  Dim segunda = Vender()
                  Teclar(pdv, Keys.F3)
                  ' At level 3, F3 goes straight to the confirmation with no password window.
                  Responder(Mensagem(), DialogResult.Yes)
                  Esperar(pdv, Function() Campo(pdv, "StatusVendaOrcPreVendaTextBox").Text = "EM ANDAMENTO")
                  Assert.Equal("EXCLUIDA", Status(segunda))
                  End Sub)
    End Sub

    <Fact>
    Public Sub AcumulaQuantidade_MesmoProdutoDuasVezes_UmItemDeQuantidade2()
        ComLimite(Sub()
                  Dim id = Marca()
                  ' 3.86 twice gives 7.72.
                  Produto("Q" & id, "LATA " & id, 3.86D, 10D)
                  Dim login As Form = Nothing
                  Dim pdv = AbrirPDV(login)
                  ' The menu item turns quantity accumulation on before the product is typed.
                  Menu(pdv, "AcumulaQuantidadeToolStripMenuItem")
                  Digitar(pdv, "Q" & id)
                  Esperar(pdv, Function() Itens(pdv) = 1)
                  Digitar(pdv, "Q" & id)
                  ' Waits on the total, not the row count, since the second entry leaves the count
                  ' at 1.
                  Esperar(pdv, Function() CDec(Campo(pdv, "TotalComDescVendaTextBox").Text) = 7.72D)
                  Dim pedido = CInt(pdv.Invoke(Function() Campo(pdv, "PedidoVendaTextBox").Text))
                  Assert.Equal(1, CInt(pdv.Invoke(Function() Itens(pdv))))
                  ' The database holds one row with quantity 2, not two rows.
                  UmItem(pedido, 2D)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ItemJaLancado_SimAcumulaENaoDescarta_UmItemDeQuantidade2()
        ComLimite(Sub()
                  Dim id = Marca()
                  Produto("R" & id, "REPETIDO " & id, 3D, 10D)
                  Dim login As Form = Nothing
                  Dim pdv = AbrirPDV(login)
                  Digitar(pdv, "R" & id)
                  Esperar(pdv, Function() Itens(pdv) = 1)
                  Dim pedido = CInt(pdv.Invoke(Function() Campo(pdv, "PedidoVendaTextBox").Text))

                  ' "Yes": both items go and the boxes hold the product with quantity 2, which Enter launches.
                  Digitar(pdv, "R" & id)
                  ' The second entry of the same product asks a question, and Yes is the answer.
                  Responder(Mensagem(), DialogResult.Yes)
                  Esperar(pdv, Function() Itens(pdv) = 0)
                  ' Enter in the product box adds the product with the quantity 2 left in the
                  ' boxes.
                  Fazer(pdv, Sub() Tecla(Campo(pdv, "ProdutoTextBox"), Keys.Enter))
                  Esperar(pdv, Function() Itens(pdv) = 1)
                  UmItem(pedido, 2D)

                  ' "No": the product typed again goes, and F10 saves the sale with its one item.
                  Digitar(pdv, "R" & id)
                  ' No keeps the item already in the sale; the product typed again is dropped.
                  Responder(Mensagem(), DialogResult.No)
                  Esperar(pdv, Function() Itens(pdv) = 1)
                  Clicar(pdv, "BtnFinalizar")
                  ' Waits for the finish dialog, so the sale is saved before its rows are checked.
                  Janela(Function(f) TypeOf f Is JConcluirVenda)
                  ' Still one row of quantity 2, so the refused entry was not saved.
                  UmItem(pedido, 2D)
                  End Sub)
    End Sub

    ' A quote (ORCAMENTO) never lowered the stock: cancelling it in Registros gives none back, whatever
    ' type the sale PDV holds (a VENDA here).
    <Fact>
    Public Sub Registros_CancelaOrcamentoComVendaNoPDV_NaoDevolveEstoque()
        ComLimite(Sub()
                  Dim id = Marca()
                  Produto("O" & id, "ORCADO " & id, 4D, 10D)
                  ' Inserts a concluded ORCAMENTO of 8 (2 × 4) made on this machine by CAIXA1, the
                  ' user PDV opens with.
                  Dim pedido = CInt(Sql("INSERT INTO TAB_VENDA (ComputadorVenda, UsuarioVenda, DataVenda, StatusVendaOrcPreVenda, TipoVenda, FormasPagVenda, ItemVenda, SubTotalVenda, DescontoVenda, AcrescimoVenda, TotalComDescVenda, ValorPagoVenda, APrazoVenda, TrocoVenda) " &
                                        "VALUES (@p0, 'CAIXA1', @p1, 'CONCLUIDA', 'ORCAMENTO', 'DINHEIRO', 1, 8, 0, 0, 8, 8, 0, 0); SELECT CAST(SCOPE_IDENTITY() AS INT)", Environment.MachineName, Date.Today))
                  ' The quote's item row is 2 units of the product, whose stock stays at 10.
                  Sql("INSERT INTO TAB_VENDA_PRODUTOS (PedidoVendaProduto, nItemProd, CodigoBarrasProd, ProdutoProd, UNProd, QuantidadeProd, PrecoUntProd, PrecoTotalProd, DescontoProd, ImpostosProd, StatusProd, TIPOVENDAprod) " &
                      "VALUES (@p0, 1, @p1, @p2, 'UN', 2, 4, 8, 0, 0, 'CONCLUIDA', 'ORCAMENTO')", pedido, "O" & id, "ORCADO " & id)
                  Dim login As Form = Nothing
                  Dim pdv = AbrirPDV(login)
                  ' The sale open in PDV is a VENDA, the type the test name refers to.
                  Assert.Equal("VENDA", CStr(pdv.Invoke(Function() Campo(pdv, "TipoVendaTextBox").Text)))

                  Clicar(pdv, "BtnConsulVendas")
                  Dim registros = Janela(Function(f) TypeOf f Is Registros)
                  registros.Invoke(Sub()
                                       Dim grade = CType(Campo(registros, "TAB_VENDADataGridView"), DataGridView)
                                       ' The row is found through its bound DataRowView's
                                       ' PedidoVenda, not by column position.
                                       Dim linha = grade.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(CType(r.DataBoundItem, DataRowView)("PedidoVenda")) = pedido)
                                       ' The first visible cell becomes current, since a hidden
                                       ' cell cannot be the current cell.
                                       grade.CurrentCell = linha.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                                   End Sub)
                  Clicar(registros, "Button9")
                  ' Button9 asks to confirm the cancel; Yes goes on and a success message follows.
                  Responder(Mensagem(), DialogResult.Yes)
                  Dim feito = Mensagem()
                  Assert.Equal("Venda Cancelada com sucesso!", TextoDaMensagem(feito))
                  Responder(feito, DialogResult.OK)
                  Assert.Equal("CANCELADA", Sql("SELECT StatusVendaOrcPreVenda FROM TAB_VENDA WHERE PedidoVenda = @p0", pedido))
                  ' The stock stays 10: cancelling the quote gives no stock back.
                  Assert.Equal(10D, Saldo("O" & id))
                  End Sub)
    End Sub
End Class
