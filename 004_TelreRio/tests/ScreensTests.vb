Imports System.Configuration
Imports System.IO
Imports System.Threading

' The other screens of PDV's menus, each opened from the program's start (ProgramaCaixa: Login, then
' PDV) as its menu does and driven through its own buttons. Needs the SQL Server stand-in, the
' remote-message stand-in on 127.0.0.1:8081 (keeping what it gets in $TELRERIO_RUN) and a display.
Public Class ScreensTests

    ' Under the xunit runner the program's settings (also after a Reload) get App.config's remote server.
    Shared Sub New()
        ' Reads App.config's userSettings section for the program's settings class, where the
        ' remote server's values are stored as XML elements.
        Dim usuario = CType(ConfigurationManager.GetSection("userSettings/TelreRio.My.MySettings"), ClientSettingsSection)
        ' For ServidorIP and Porta, Padrao makes the App.config text both the setting's default
        ' and its current value, so the program keeps it after a Reload.
        For Each nome In {"ServidorIP", "Porta"}
            Padrao(nome, usuario.Settings.Get(nome).Value.ValueXml.InnerText)
        Next
    End Sub

    Private Shared Sub Produto(codigo As String, nome As String, preco As Decimal, saldo As Decimal)
        ' The cost is half the sale price (10 gives 5). Sql names the values @p0 to @p4 by their
        ' position, so they must stay in this order.
        Sql("INSERT INTO TAB_ESTOQUE (CodigoBarrasEstoque, ProdutoEstoque, UnidadeEstoque, PrVendaVarejo1Estoque, PrCustoEstoque, SaldoQtdEstoque) VALUES (@p0, @p1, 'UN', @p2, @p3, @p4)", codigo, nome, preco, preco / 2, saldo)
    End Sub

    ''' <summary>
    ''' Polls every 200 ms. The condition is checked before the deadline, so a condition that holds
    ''' at the last poll still passes. After the deadline the failing assert ends the wait with "not
    ''' reached in time".
    ''' </summary>
    Private Shared Sub Esperar(condicao As Func(Of Boolean), Optional segundos As Integer = 30)
        Dim fim = DateTime.Now.AddSeconds(segundos)
        Do Until condicao()
            Assert.True(DateTime.Now < fim, "not reached in time")
            Thread.Sleep(200)
        Loop
    End Sub

    Private Shared Function Linhas(f As Form, grade As String) As Integer
        ' The grid belongs to the form's thread, so its RowCount is read there through a
        ' synchronous Invoke.
        Return CInt(f.Invoke(Function() Controle(Of DataGridView)(f, grade).RowCount))
    End Function

    ' Opens the window of a PDV menu item.
    Private Shared Function PeloMenu(Of T As Form)(pdv As Form, item As String) As Form
        ' Menu clicks the item through BeginInvoke, so a modal window it opens cannot hold the
        ' test. Janela then waits up to 60 s for a visible window of type T.
        Menu(pdv, item)
        Dim f = Janela(Function(x) TypeOf x Is T)
        ' Janela returns Nothing when no such window shows in time; this turns that into a test
        ' failure.
        Assert.NotNull(f)
        Return f
    End Function

    ' Enters an item at PDV: its code in the product box, then Enter.
    Private Shared Sub LancarItem(pdv As Form, codigo As String)
        Dim itens = Linhas(pdv, "TAB_VENDA_PRODUTOSDataGridView")
        ' Posted, not invoked: the test does not wait on what the Enter key starts on PDV's
        ' thread. Tecla raises OnKeyDown directly.
        pdv.BeginInvoke(Sub()
                            Controle(Of TextBox)(pdv, "ProdutoTextBox").Text = codigo
                            Tecla(Controle(Of TextBox)(pdv, "ProdutoTextBox"), Keys.Enter)
                        End Sub)
        Esperar(Function() Linhas(pdv, "TAB_VENDA_PRODUTOSDataGridView") > itens)
    End Sub

    <Fact>
    Public Sub Clientes_CadastraNovoEAchaNaConsulta()
        ' Marca gives eight uppercase hex characters, so each run's customer name is unique in the
        ' shared database.
        Dim nome = "CLIENTE " & Marca()
        ' A row with the fixed code '1' goes in first, and its identity (ControleCliente) is
        ' returned. If that identity is 57, the customer saved below must get code "58".
        Dim ultimo = CInt(Sql("INSERT INTO TAB_CLIENTE (CodigoCliente, NomeCliente) VALUES ('1', 'CONSUMIDOR'); SELECT CAST(SCOPE_IDENTITY() AS INT)"))
        ' Abrir fills both variables by reference, so Finally can close the program even when
        ' Abrir fails partway.
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim cadastro = PeloMenu(Of TabClientes)(pdv, "CadClienteToolStripMenuItem")
            ' Runs on the form's thread and returns only after Salvar. Digitar sets the text and
            ' raises Validating, so the binding writes the name before the save.
            cadastro.Invoke(Sub()
                                Controle(Of Button)(cadastro, "ButtonNovo").PerformClick()
                                Digitar(Controle(Of TextBox)(cadastro, "NomeClienteTextBox"), nome)
                                Controle(Of Button)(cadastro, "ButtonSAlvar").PerformClick()
                            End Sub)
            ' A new record, whose code follows the last control number.
            Assert.Equal(CStr(ultimo + 1), Sql("SELECT CodigoCliente FROM TAB_CLIENTE WHERE NomeCliente = @p0", nome))
            ' The CONSUMIDOR row still holds its own name: the save added a row rather than
            ' changing the last one.
            Assert.Equal("CONSUMIDOR", Sql("SELECT NomeCliente FROM TAB_CLIENTE WHERE ControleCliente = @p0", ultimo))
            Clicar(cadastro, "ButtonCancel")

            Dim consulta = PeloMenu(Of TabConsultaClientes)(pdv, "ClientesToolStripMenuItem")
            ' The name is the search filter. Button1 searches, and exactly one row must match.
            consulta.Invoke(Sub() Controle(Of TextBox)(consulta, "TextBox1").Text = nome)
            Clicar(consulta, "Button1")
            Assert.Equal(1, Linhas(consulta, "TAB_CLIENTEDataGridView"))
            ' Button2 confirms the choice and closes the consultation. Only after it is disposed
            ' does PDV's name box get checked.
            Clicar(consulta, "Button2")
            Esperar(Function() consulta.IsDisposed)
            pdv.Invoke(Sub() Assert.Equal(nome, Controle(Of TextBox)(pdv, "NomeCliVendaTextBox").Text))
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    ' Enter on the consultation's list confirms the customer as Selecionar does: the sale takes the
    ' state registration (for the invoice) of that customer, not of the one picked before.
    <Fact>
    Public Sub Clientes_EnterNaConsultaLevaAInscricaoEstadual()
        Dim m = Marca()
        ' Two customers with different state registrations, both named with one mark so that each
        ' search finds only its own row.
        Sql("INSERT INTO TAB_CLIENTE (NomeCliente, InscricaoEstadCliente) VALUES (@p0, '111111111'), (@p1, '222222222')", "PRIMEIRO " & m, "SEGUNDO " & m)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            For Each nome In {"PRIMEIRO ", "SEGUNDO "}
                Dim consulta = PeloMenu(Of TabConsultaClientes)(pdv, "ClientesToolStripMenuItem")
                consulta.Invoke(Sub() Controle(Of TextBox)(consulta, "TextBox1").Text = nome & m)
                Clicar(consulta, "Button1")
                If nome = "PRIMEIRO " Then
                    Clicar(consulta, "Button2")
                Else
                    ' Posted, since Enter closes the window from its own thread. The wait on
                    ' IsDisposed below takes the place of a synchronous call.
                    consulta.BeginInvoke(Sub() Tecla(Controle(Of DataGridView)(consulta, "TAB_CLIENTEDataGridView"), Keys.Enter))
                End If
                ' Each consultation must be gone before the menu opens the next one.
                Esperar(Function() consulta.IsDisposed)
            Next
            pdv.Invoke(Sub() Assert.Equal("222222222", Controle(Of TextBox)(pdv, "DocRGVendaTextBox").Text))
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub AlteracaoEstoque_MudaSaldoEPrecoNaGrade()
        Dim codigo = "E" & Marca()
        ' Starts at price 10 and balance 5, so the 42 and 12.5 read back can only come from the
        ' edit.
        Produto(codigo, "ESTOQUE " & codigo, 10D, 5D)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = PeloMenu(Of AlteracaoEstoqueSimples)(pdv, "AlteraçãoRápidaEstoqueToolStripMenuItem")
            tela.Invoke(Sub() Controle(Of TextBox)(tela, "TextBox1").Text = codigo)
            Clicar(tela, "Button1")
            tela.Invoke(Sub()
                            ' The search on the unique code leaves this product as the grid's
                            ' first row. Its cells are changed directly, as if typed.
                            Dim linha = Controle(Of DataGridView)(tela, "TAB_ESTOQUEDataGridView").Rows(0)
                            linha.Cells("SaldoQtdEstoque").Value = 42D
                            linha.Cells("PrVendaVarejo1Estoque").Value = 12.5D
                        End Sub)
            ' Button2 asks a question in a message box, so it is posted; a synchronous Invoke
            ' would block until the box closed.
            tela.BeginInvoke(Sub() Controle(Of Button)(tela, "Button2").PerformClick())
            Dim pergunta = Mensagem()
            Assert.Equal("Fazer alterações no estoque?", TextoDaMensagem(pergunta))
            ' Yes lets the save go on. The balance is polled because the save ends on the
            ' program's thread after the box closes.
            Responder(pergunta, DialogResult.Yes)
            Esperar(Function() CDec(Sql("SELECT SaldoQtdEstoque FROM TAB_ESTOQUE WHERE CodigoBarrasEstoque = @p0", codigo)) = 42D)
            Assert.Equal(12.5D, CDec(Sql("SELECT PrVendaVarejo1Estoque FROM TAB_ESTOQUE WHERE CodigoBarrasEstoque = @p0", codigo)))
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub Tributacao_GravaCFOPDoItemDaVenda()
        Dim codigo = "T" & Marca()
        Produto(codigo, "TRIBUTADO " & codigo, 3D, 10D)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            ' An item is put into the sale first, so the taxation screen has this product to work
            ' on.
            LancarItem(pdv, codigo)
            Dim tela = PeloMenu(Of TabTributacao)(pdv, "TributaçãoToolStripMenuItem")
            ' Digitar validates the box, so its binding takes the CFOP before Button1 saves it to
            ' the product's stock row.
            tela.Invoke(Sub() Digitar(Controle(Of TextBox)(tela, "CFOPSaidaPdEstoqueTextBox"), "5405"))
            Clicar(tela, "Button1")
            Assert.Equal("5405", Sql("SELECT CFOPSaidaPdEstoque FROM TAB_ESTOQUE WHERE CodigoBarrasEstoque = @p0", codigo))
            ' Ok closes it, Origem and CST (Integer columns) left empty.
            Esperar(Function() tela.IsDisposed)
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    ' Registros' Sair, its list holding a finished sale of the user: after that sale PDV closes and the
    ' same user is logged in again in a new PDV; with the new sale in progress, back to it.
    <Fact>
    Public Sub Registros_SairVoltaAoPDV()
        ' The user is unique, so Registros lists only the sale this test finishes.
        Dim codigo = "R" & Marca(), usuario = "REG" & Marca()
        Produto(codigo, "REGISTROS " & codigo, 2D, 10D)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa, usuario)
        Dim Sair = Sub()
                       Dim registros = PeloMenu(Of Registros)(pdv, "RegistrosToolStripMenuItem")
                       Assert.Equal(1, Linhas(registros, "TAB_VENDADataGridView"))
                       Clicar(registros, "Button13")
                       Esperar(Function() registros.IsDisposed)
                   End Sub
        Try
            LancarItem(pdv, codigo)
            ' Finalizar opens the choice of payment kind. Each modal window is clicked through
            ' BeginInvoke so that the next one can be found.
            Menu(pdv, "FinalizarToolStripMenuItem")
            Dim concluir = Janela(Function(f) TypeOf f Is JConcluirVenda)
            concluir.BeginInvoke(Sub() Controle(Of Button)(concluir, "BtnAvista").PerformClick())
            Dim pagamento = Janela(Function(f) TypeOf f Is TabFinalizaVendaPDV)
            pagamento.BeginInvoke(Sub() Controle(Of Button)(pagamento, "ButtonLancar").PerformClick())
            ' The sale is finished once PDV's status box reads CONCLUIDA, read on PDV's thread.
            Esperar(Function() CStr(pdv.Invoke(Function() Controle(Of TextBox)(pdv, "StatusVendaOrcPreVendaTextBox").Text)) = "CONCLUIDA")
            Sair()
            Dim antigo = pdv
            ' The new PDV is told apart from the old one, which may still be listed while it
            ' closes, by identity and by an existing handle.
            pdv = Janela(Function(f) TypeOf f Is PDV AndAlso f IsNot antigo AndAlso f.IsHandleCreated)
            pdv.Invoke(Sub() Assert.Equal(usuario, Controle(Of TextBox)(pdv, "UsuarioVendaTextBox").Text))
            Sair()
            ' After the second Sair the same PDV still takes an item.
            LancarItem(pdv, codigo)
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub FormasDePagamento_NovaFormaGravadaESelecionada()
        Dim m = Marca()
        Dim forma = "CHEQUE " & m
        Sql("INSERT INTO TAB_FORMA_PAG_REC (DescricaoFormaPag) VALUES (@p0)", "DINHEIRO " & m)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = PeloMenu(Of TabCriaFormas)(pdv, "CriaçãoEFormasDePagamentoToolStripMenuItem")
            tela.Invoke(Sub()
                            ' Nothing lies over the navigator's Novo and the description box.
                            Dim barra = Controle(Of ToolStrip)(tela, "TAB_FORMA_PAG_RECBindingNavigator"), novo = barra.Items("BindingNavigatorAddNewItem")
                            Dim caixa = Controle(Of TextBox)(tela, "DescricaoFormaPagTextBox")
                            ' GetChildAtPoint at the centre of Novo, in form coordinates: the
                            ' bar's location plus the item's bounds, with halves taken by integer
                            ' division. The assert holds only if the bar is the topmost control
                            ' there.
                            Assert.Same(barra, tela.GetChildAtPoint(barra.Location + New Drawing.Size(novo.Bounds.X + novo.Width \ 2, novo.Bounds.Y + novo.Height \ 2)))
                            Assert.Same(caixa, tela.GetChildAtPoint(caixa.Location + New Drawing.Size(caixa.Width \ 2, caixa.Height \ 2)))
                            ' Novo adds a row, Digitar writes the description through its binding,
                            ' and Button1 saves it.
                            novo.PerformClick()
                            Digitar(caixa, forma)
                            Controle(Of Button)(tela, "Button1").PerformClick()
                        End Sub)
            Assert.Equal(1, Sql("SELECT COUNT(*) FROM TAB_FORMA_PAG_REC WHERE DescricaoFormaPag = @p0", forma))
            Assert.Equal(1, Sql("SELECT COUNT(*) FROM TAB_FORMA_PAG_REC WHERE DescricaoFormaPag = @p0", "DINHEIRO " & m))
            ' Typing the new form into the search box and pressing Button2 makes it PDV's payment
            ' button text.
            tela.Invoke(Sub() Controle(Of TextBox)(tela, "TextBox1").Text = forma)
            Clicar(tela, "Button2")
            pdv.Invoke(Sub() Assert.Equal(forma, Controle(Of Button)(pdv, "ButtonFromaPag").Text))

            ' ARQUIVO, SAIR closes the screen.
            tela = PeloMenu(Of TabCriaFormas)(pdv, "CriaçãoEFormasDePagamentoToolStripMenuItem")
            ' The SAIR item is on the screen's own menu, not on PDV's.
            Menu(tela, "SAIRToolStripMenuItem")
            Esperar(Function() tela.IsDisposed)
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub NotaA4_MostraAVendaEOsItens()
        Dim codigo = "A" & Marca()
        Produto(codigo, "NOTA A4 " & codigo, 7D, 10D)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            LancarItem(pdv, codigo)
            ' The order number is read before the report opens, to be found in the report's sale
            ' part.
            Dim pedido = CStr(pdv.Invoke(Function() Controle(Of TextBox)(pdv, "PedidoVendaTextBox").Text))
            Dim nota = PeloMenu(Of NotaVendaA4)(pdv, "VisualizaImpressao80A4ToolStripMenuItem")
            ' The first child control of the ReportViewer holds the report's text, including the
            ' report's resource name.
            Dim texto = CStr(nota.Invoke(Function() Controle(Of Control)(nota, "ReportViewer1").Controls(0).Text))
            Assert.Contains("TelreRio.NotaA4Reporte.rdlc", texto)
            Assert.Contains("NOTA A4 " & codigo, texto)
            ' Only the text after "[Venda]" is searched. If the marker is absent, Substring(-1)
            ' throws and the test fails.
            Assert.Contains(pedido, texto.Substring(texto.IndexOf("[Venda]")))
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub ContasAPagar_LancaEListaPeloFornecedor()
        Dim fornecedor = "FORNECEDOR " & Marca()
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = PeloMenu(Of TabPagar)(pdv, "PAGARToolStripMenuItem")
            Clicar(tela, "ButtonNovo")
            tela.Invoke(Sub()
                            ' The user clicks the new row, the last one.
                            Dim grade = Controle(Of DataGridView)(tela, "TAB_PAGARDataGridView")
                            ' Making the last row current works like the user clicking the new
                            ' row. The values are then written into its cells.
                            grade.CurrentCell = grade.Rows(grade.RowCount - 1).Cells(0)
                            Dim linha = grade.CurrentRow
                            linha.Cells("FornEmpresaPagarColumn").Value = fornecedor
                            linha.Cells("NumeroDocPagarColumn").Value = "NF 123"
                            linha.Cells("VencimentoPagarColumn").Value = Date.Today.AddDays(30)
                            linha.Cells("ValorPagarColumn").Value = 250D
                        End Sub)
            Clicar(tela, "ButtonSalvar")
            ' The amount was saved under the supplier's unique name.
            Assert.Equal(250D, CDec(Sql("SELECT ValorPagar FROM TAB_PAGAR WHERE FornEmpresaPagar = @p0", fornecedor)))

            ' A search by that supplier must list only the new row, with its document number.
            tela.Invoke(Sub() Controle(Of TextBox)(tela, "TextBox1").Text = fornecedor)
            Clicar(tela, "ButtonPesquisar")
            Assert.Equal(1, Linhas(tela, "TAB_PAGARDataGridView"))
            tela.Invoke(Sub() Assert.Equal("NF 123", Controle(Of DataGridView)(tela, "TAB_PAGARDataGridView").Rows(0).Cells("NumeroDocPagarColumn").Value))
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub ContasAPagar_NivelAbaixoDe3NaoAbre()
        Dim login As Form = Nothing, programa As Thread = Nothing
        ' A user at level 2, one below the level the menu demands.
        Dim pdv = Abrir(login, programa, nivel:=2)
        Try
            Menu(pdv, "PAGARToolStripMenuItem")
            Dim aviso = Mensagem()
            Assert.Equal("Não permitido", TextoDaMensagem(aviso))
            Responder(aviso, DialogResult.OK)
            ' After OK, no TabPagar window may show within 2 s.
            Assert.Null(Janela(Function(f) TypeOf f Is TabPagar, 2))
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub ItensMaisVendidos_SomaPorProdutoNaOrdemDaQuantidade()
        Dim m = Marca()
        ' Three item rows: POUCO with quantity 2 (total 20), and MUITO twice, with 3 and 4 (totals
        ' 30 and 40). Grouped, MUITO gives 7 and 70 and comes first, and POUCO gives 2 and comes
        ' second.
        For Each item In {("X" & m, "POUCO " & m, 2D), ("Y" & m, "MUITO " & m, 3D), ("Y" & m, "MUITO " & m, 4D)}
            Sql("INSERT INTO TAB_VENDA_PRODUTOS (CodigoBarrasProd, ProdutoProd, QuantidadeProd, PrecoTotalProd, DataProd) VALUES (@p0, @p1, @p2, @p3, @p4)", item.Item1, item.Item2, item.Item3, item.Item3 * 10D, Date.Today)
        Next
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = PeloMenu(Of TabItensVendidos)(pdv, "ItensMaisVendidosToolStripMenuItem")
            ' The mark is in every code and name, so the search sees only these rows.
            tela.Invoke(Sub() Controle(Of TextBox)(tela, "TextBox1").Text = m)
            Clicar(tela, "Button1")
            tela.Invoke(Sub()
                            Dim grade = Controle(Of DataGridView)(tela, "DataGridView1")
                            Assert.Equal(2, grade.RowCount)
                            Assert.Equal("MUITO " & m, grade.Rows(0).Cells("Produto").Value)
                            Assert.Equal(7D, CDec(grade.Rows(0).Cells("Quantidade").Value))
                            Assert.Equal(70D, CDec(grade.Rows(0).Cells("Total").Value))
                            Assert.Equal("POUCO " & m, grade.Rows(1).Cells("Produto").Value)
                        End Sub)
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub Etiquetas_DeDoisProdutosNoRelatorio()
        Dim m = Marca()
        Produto("P" & m, "PRIMEIRO " & m, 1.5D, 1D)
        Produto("S" & m, "SEGUNDO " & m, 2.5D, 1D)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = PeloMenu(Of EtiquetasReport)(pdv, "EtiquetasToolStripMenuItem")
            ' Each code is searched and added in turn, so the report must hold both products.
            For Each codigo In {"P" & m, "S" & m}
                tela.Invoke(Sub() Controle(Of TextBox)(tela, "TextBox1").Text = codigo)
                Clicar(tela, "Button1")
            Next
            Dim texto = CStr(tela.Invoke(Function() Controle(Of Control)(tela, "ReportViewer1").Controls(0).Text))
            Assert.Contains("PRIMEIRO " & m, texto)
            Assert.Contains("SEGUNDO " & m, texto)
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub Remoto_MandaMensagemETelaAoServidor()
        Dim pasta = If(Environment.GetEnvironmentVariable("TELRERIO_RUN"), "/tmp/telrerio-run")
        Dim mensagens = Path.Combine(pasta, "mensagens.txt")
        Dim telas = Directory.GetFiles(pasta, "tela-*").Length
        Dim texto = "EXCLUIR VENDA " & Marca()
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim remoto = PeloMenu(Of FrmClienteRemoto)(pdv, "RemotoToolStripMenuItem")
            remoto.Invoke(Sub() Controle(Of TextBox)(remoto, "TextBoxMensagem").Text = texto)
            Clicar(remoto, "btnEnviarMensagem")
            ' The message file may not exist yet, so existence is checked before reading it.
            Esperar(Function() File.Exists(mensagens) AndAlso File.ReadAllText(mensagens).Contains(texto))
            Esperar(Function() Directory.GetFiles(pasta, "tela-*.jpg").Length > telas)
        Finally
            Fechar(login, programa)
        End Try
    End Sub
End Class
