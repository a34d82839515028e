Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Threading

' Runs TelreRio from its entry point (Login, then PDV) on an STA thread and drives its windows, for
' the till and receivables tests. Needs the SQL Server stand-in and a display (xvfb-run).
Friend Module ProgramaCaixa

    Sub New()
        ' As in DataSetTests: under the xunit runner the setting takes App.config's connection string,
        ' again each time the program reloads its settings (My.Settings.Reload).
        Dim cs = ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString")
        Dim ajuste = Ajustes()
        ajuste("_OBSATOConnectionString") = cs.ConnectionString
        AddHandler ajuste.SettingsLoaded, Sub() ajuste("_OBSATOConnectionString") = cs.ConnectionString
    End Sub

    Function Ajustes() As ApplicationSettingsBase
        Return CType(GetType(Login).Assembly.GetType("TelreRio.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
    End Function

    ' Under the test runner each Reload of the program gives the settings' defaults: a value the
    ' program must keep is made the default.
    Sub Padrao(nome As String, valor As String)
        Ajustes().Properties(nome).DefaultValue = valor
        Ajustes()(nome) = Convert.ChangeType(valor, Ajustes().Properties(nome).PropertyType, Globalization.CultureInfo.InvariantCulture)
    End Sub

    Function Marca() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8).ToUpperInvariant()
    End Function

    Function Sql(comando As String, ParamArray valores() As Object) As Object
        Using cn As New SqlConnection(CStr(Ajustes()("_OBSATOConnectionString"))), cmd As New SqlCommand(comando, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, valores(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Starts the program, logs a new user of the level (3 by default) in and returns its PDV window.
    Function Abrir(ByRef login As Form, ByRef programa As Thread, Optional usuario As String = "CAIXA1", Optional nivel As Integer = 3) As Form
        Dim senha = "s" & Marca()
        Ajustes()("VendaPendente") = False
        Sql("INSERT INTO TAB_USUARIOS (Nivel, Usuario, Senha) VALUES (@p2, @p0, @p1)", usuario, senha, nivel)
        programa = New Thread(Sub() GetType(Login).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        programa.SetApartmentState(ApartmentState.STA)
        ' The program's dates and amounts are written and read in Brazilian format.
        programa.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        programa.IsBackground = True
        programa.Start()
        login = Janela(Function(f) TypeOf f Is Login)
        Dim l = login
        ' Mono runs the continuations of Await (WindowsFormsSynchronizationContext) on one control of
        ' the process, made on the first program thread: each start gives it one of its own thread.
        l.Invoke(Sub()
                     Dim c As New Control()
                     c.CreateControl()
                     GetType(WindowsFormsSynchronizationContext).GetField("invoke_control", BindingFlags.Static Or BindingFlags.NonPublic).SetValue(Nothing, c)
                 End Sub)
        l.BeginInvoke(Sub()
                          l.Controls.Find("MaskedTextBox1", True)(0).Text = senha
                          CType(l.Controls.Find("Button1", True)(0), Button).PerformClick()
                      End Sub)
        Return Janela(Function(f) TypeOf f Is PDV)
    End Function

    Sub Fechar(login As Form, programa As Thread)
        ' The topmost window first, each one gone before the next (a modal one holds those below); one
        ' that opens meanwhile (a message once a dialog closes) is closed too.
        Dim fechadas As New List(Of Form)
        Do
            Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x IsNot login AndAlso Not x.IsDisposed AndAlso Not fechadas.Contains(x))
            If f Is Nothing Then Exit Do
            fechadas.Add(f)
            f.Invoke(Sub() If f.Modal Then f.DialogResult = DialogResult.Cancel Else f.Close())
            For i = 1 To 50
                If Not f.Visible Then Exit For
                Thread.Sleep(200)
            Next
        Loop
        ' Mono: a dialog's message loop ends only at its next message once the dialog is gone, and Login's
        ' Close handled inside such a loop ends that loop, not the program's: messages go until none is left.
        Ate(Function() CInt(login.Invoke(Function() Text.RegularExpressions.Regex.Matches(Environment.StackTrace, "RunLoop").Count)) <= 1, 10)
        login.Invoke(Sub() login.Close())
        If Not programa.Join(30000) Then Janela(Function(f) False, 0)
        Assert.False(programa.IsAlive, "the program did not end when Login closed")
    End Sub

    ' The first open window that matches, waiting up to the given seconds; Nothing when none shows.
    Function Janela(aceita As Func(Of Form, Boolean), Optional segundos As Integer = 60) As Form
        Dim fim = DateTime.Now.AddSeconds(segundos)
        Do
            Try
                ' Mono runs an Invoke on the caller's thread while the window has no handle yet (no InvokeRequired).
                Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Visible AndAlso x.InvokeRequired AndAlso aceita(x))
                If f IsNot Nothing Then Return f
            Catch ex As InvalidOperationException
            End Try
            Thread.Sleep(200)
        Loop While DateTime.Now < fim
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible)
            Console.WriteLine("open: " & f.Text & If(f.GetType().Name = "MessageBoxForm", " - " & TextoDaMensagem(f), ""))
        Next
        Return Nothing
    End Function

    ' A message box: its text (Mono draws it as a form of its own) is answered with the button given.
    Function Mensagem(Optional segundos As Integer = 30) As Form
        Return Janela(Function(f) f.GetType().Name = "MessageBoxForm", segundos)
    End Function

    Function TextoDaMensagem(caixa As Form) As String
        Return CStr(caixa.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(caixa))
    End Function

    Sub Responder(caixa As Form, resposta As DialogResult)
        caixa.Invoke(Sub() caixa.DialogResult = resposta)
    End Sub

    Function Controle(Of T As Control)(f As Form, nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    ' A member the form holds that is not a control (menu item, binding source, print document).
    Function Membro(f As Form, nome As String) As Object
        Return f.GetType().GetProperty(nome, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f)
    End Function

    ' Clicks a menu item later, so that a modal window it opens does not hold the test.
    Sub Menu(f As Form, nome As String)
        f.BeginInvoke(Sub() CType(Membro(f, nome), ToolStripItem).PerformClick())
    End Sub

    Sub Clicar(f As Form, nome As String)
        f.Invoke(Sub() Controle(Of Button)(f, nome).PerformClick())
    End Sub

    ' Clicks later a control that has no PerformClick (picture, label), through its OnClick.
    Sub ClicarControle(f As Form, nome As String)
        f.BeginInvoke(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Controle(Of Control)(f, nome), New Object() {EventArgs.Empty}))
    End Sub

    ' Waits up to the given seconds for the condition; False when it never holds.
    Function Ate(condicao As Func(Of Boolean), Optional segundos As Integer = 30) As Boolean
        Dim fim = DateTime.Now.AddSeconds(segundos)
        Do Until condicao()
            If DateTime.Now > fim Then Return False
            Thread.Sleep(200)
        Loop
        Return True
    End Function

    ' Runs acao on the form's thread and waits for it: a modal window it leaves open (message box)
    ' fails the test after the seconds given instead of holding it, so that Fechar can close it.
    Sub Fazer(f As Form, acao As Action, Optional segundos As Integer = 30)
        Dim r = f.BeginInvoke(acao)
        If Not r.AsyncWaitHandle.WaitOne(segundos * 1000) Then
            Janela(Function(x) False, 0)
            Assert.True(False, "still running after " & segundos & " s")
        End If
        f.EndInvoke(r)
    End Sub

    Sub Tecla(c As Control, tecla As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {New KeyEventArgs(tecla)})
    End Sub

    ' Presses a key as the keyboard does, once a control of the form has the keyboard focus: in that
    ' control (after typing the text given into it), through the form's own key handling (menus'
    ' shortcut keys, AcceptButton). Does not wait for what the key does.
    Sub Teclar(f As Form, tecla As Keys, Optional texto As String = Nothing)
        Dim c As Control = Nothing
        Dim fim = DateTime.Now.AddSeconds(10)
        Do While c Is Nothing AndAlso DateTime.Now < fim
            Thread.Sleep(200)
            c = CType(f.Invoke(Function() If(f.Enabled AndAlso f.ActiveControl IsNot Nothing AndAlso f.ActiveControl.Focused, f.ActiveControl, Nothing)), Control)
        Loop
        Assert.True(c IsNot Nothing, f.Text & " takes no keys: it is disabled or none of its controls has the keyboard focus")
        f.BeginInvoke(Sub()
                          If texto IsNot Nothing Then c.Text = texto
                          c.PreProcessMessage(Message.Create(c.Handle, &H100, CType(tecla, IntPtr), IntPtr.Zero))
                      End Sub)
    End Sub

    ' Types the text into the box and leaves it: the box is validated, and its binding writes the text.
    Sub Digitar(c As Control, texto As String)
        c.Text = texto
        GetType(Control).GetMethod("OnValidating", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {New ComponentModel.CancelEventArgs()})
    End Sub

    ' Counts the pages the form's print document draws.
    Function Paginas(f As Form, documento As String) As Func(Of Integer)
        Dim n = 0
        AddHandler CType(Membro(f, documento), PrintDocument).PrintPage, Sub() n += 1
        Return Function() n
    End Function
End Module

' The till from PDV's menus, against the SQL Server stand-in: each test logs in an operator of its own,
' whose till row (TAB_CAIXA1) and payment rows (TAB_VENDA_PAGAMENTOS) it then reads.
Public Class TillTests

    Private Shared Sub Esperar(condicao As Func(Of Boolean), mensagem As String)
        Dim fim = DateTime.Now.AddSeconds(20)
        Do Until condicao()
            If DateTime.Now > fim Then
                Janela(Function(f) False, 0)
                Assert.True(False, "timed out: " & mensagem)
            End If
            Thread.Sleep(200)
        Loop
    End Sub

    ' The operator's latest till row.
    Private Shared Function Caixa(operador As String, coluna As String) As Object
        Return Sql("SELECT TOP 1 " & coluna & " FROM TAB_CAIXA1 WHERE OperadorAberCaixa1 = @p0 ORDER BY ControleCaixa1 DESC", operador)
    End Function

    ' Opens the dialog from PDV's menu, types the amount and presses Ok (Clique: the click's result).
    ' Under Mono the program goes on only once the dialog is gone: Concluir waits for that.
    Private Shared Clique As IAsyncResult

    Private Shared Function Lancar(origem As Form, item As String, tela As Type, valor As String, Optional descricao As String = "") As Form
        Dim m = origem.BeginInvoke(Sub()
                                       Dim botao = origem.Controls.Find(item, True)
                                       CType(If(botao.Length > 0, botao(0), Membro(origem, item)), Object).PerformClick()
                                   End Sub)
        Dim f = Janela(Function(x) tela.IsInstanceOfType(x))
        If f Is Nothing Then origem.EndInvoke(m)
        Clique = f.BeginInvoke(Sub()
                                   Controle(Of TextBox)(f, "TextBox1").Text = valor
                                   Controle(Of TextBox)(f, "TextBox2").Text = descricao
                                   Controle(Of Button)(f, "Button1").PerformClick()
                               End Sub)
        Return f
    End Function

    Private Shared Sub Concluir(dialogo As Form)
        Esperar(Function() dialogo.IsDisposed, dialogo.Text & " did not close")
        dialogo.EndInvoke(Clique)
        ' IsDisposed is true while the program still runs the dialog's Disposed handlers (back to Login
        ' and a new PDV): a call on its thread returns only after them.
        Dim tela = Application.OpenForms.Cast(Of Form)().First()
        tela.Invoke(Function() tela.Visible)
    End Sub

    ' Answers the till's messages (Yes to its question) until the form is gone; their texts.
    Private Shared Function Confirmar(tela As Form) As List(Of String)
        Dim textos As New List(Of String)
        Dim fim = DateTime.Now.AddSeconds(30)
        Do Until tela.IsDisposed OrElse DateTime.Now > fim
            Dim caixa = Janela(Function(f) f.GetType().Name = "MessageBoxForm", 1)
            If caixa IsNot Nothing Then
                textos.Add(TextoDaMensagem(caixa))
                Responder(caixa, If(textos.Last().StartsWith("Confirma"), DialogResult.Yes, DialogResult.OK))
                Esperar(Function() caixa.IsDisposed OrElse Not caixa.Visible, "the message did not close")
            End If
        Loop
        Return textos
    End Function

    ' Clicks PDV's "Usuário Abertura" label, which opens TelaUsuario.
    Private Shared Function UsuarioAbertura(pdv As Form) As Form
        ClicarControle(pdv, "Label13")
        Return Janela(Function(f) TypeOf f Is TelaUsuario)
    End Function

    ' Today's payment row of this computer with the given description.
    Private Shared Function Pagamento(historico As String, coluna As String) As Object
        Return Sql("SELECT " & coluna & " FROM TAB_VENDA_PAGAMENTOS WHERE Historico = @p0 AND MaquinaPag = @p1 AND DataPag = @p2", historico, Environment.MachineName, Date.Today)
    End Function

    <Fact>
    Public Sub Caixa_AbreComFundoSupreERetira()
        Dim operador = "OP" & Marca()
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa, operador)
        Try
            ' No till open for the operator: the first supply opens one with it as the float, and the
            ' program hands back to Login, which logs the operator in again.
            Concluir(Lancar(pdv, "SuprimentoToolStripMenuItem", GetType(Suprimento), "100"))
            Assert.Equal("ABERTO", Caixa(operador, "StatusCaixa1"))
            Assert.Equal(100.0, CDbl(Caixa(operador, "SuprimentoCaixa1")))
            Assert.Equal(Environment.MachineName, CStr(Caixa(operador, "ComputadorCaixa1")))
            Dim antigo = pdv
            pdv = Janela(Function(f) TypeOf f Is PDV AndAlso f IsNot antigo AndAlso f.IsHandleCreated)
            Assert.NotNull(pdv)

            Concluir(Lancar(pdv, "SuprimentoToolStripMenuItem", GetType(Suprimento), "50"))
            Assert.Equal(150.0, CDbl(Caixa(operador, "SuprimentoCaixa1")))
            ' An amount with cents, written with the decimal comma, is added whole.
            Concluir(Lancar(pdv, "SuprimentoToolStripMenuItem", GetType(Suprimento), "12,50"))
            Assert.Equal(162.5, CDbl(Caixa(operador, "SuprimentoCaixa1")))
            Concluir(Lancar(pdv, "SANGRIAToolStripMenuItem", GetType(Sangria), "30"))
            Assert.Equal(30.0, CDbl(Caixa(operador, "SangriaCaixa1")))

            ' An empty amount is not a number: the withdrawal stops there, unsaved.
            Dim sangria = Lancar(pdv, "SANGRIAToolStripMenuItem", GetType(Sangria), "")
            Assert.IsType(Of InvalidCastException)(Assert.Throws(Of Reflection.TargetInvocationException)(Sub() sangria.EndInvoke(Clique)).InnerException)
            Assert.True(sangria.Visible)
            Assert.Equal(30.0, CDbl(Caixa(operador, "SangriaCaixa1")))
            sangria.Invoke(Sub() sangria.Close())
            Esperar(Function() sangria.IsDisposed, "the withdrawal did not close")
            ' A withdrawal with cents is added whole too.
            Concluir(Lancar(pdv, "SANGRIAToolStripMenuItem", GetType(Sangria), "12,50"))
            Assert.Equal(42.5, CDbl(Caixa(operador, "SangriaCaixa1")))
            ' A receipt that fails to print (printer offline) adds nothing: Ok again adds the amount once.
            sangria = Lancar(pdv, "SANGRIAToolStripMenuItem", GetType(Sangria), "")
            Assert.Throws(Of Reflection.TargetInvocationException)(Sub() sangria.EndInvoke(Clique))
            Dim documento = CType(Membro(sangria, "PrintDocument1"), PrintDocument), offline = True
            AddHandler documento.PrintPage, Sub()
                                                If offline Then offline = False : Throw New InvalidOperationException("offline")
                                            End Sub
            Clique = sangria.BeginInvoke(Sub()
                                             Controle(Of TextBox)(sangria, "TextBox1").Text = "10"
                                             Controle(Of Button)(sangria, "Button1").PerformClick()
                                         End Sub)
            Assert.Throws(Of Reflection.TargetInvocationException)(Sub() sangria.EndInvoke(Clique))
            Clique = sangria.BeginInvoke(Sub() Controle(Of Button)(sangria, "Button1").PerformClick())
            Concluir(sangria)
            Assert.Equal(52.5, CDbl(Caixa(operador, "SangriaCaixa1")))

            ' Usuário Abertura (PDV) lists the users and hands the open till to the user named in its screen.
            Dim outro = "OP" & Marca(), linha = CInt(Caixa(operador, "ControleCaixa1"))
            Dim usuario = UsuarioAbertura(pdv), usuarios = CInt(Sql("SELECT COUNT(*) FROM TAB_USUARIOS"))
            usuario.Invoke(Sub() Assert.Equal(usuarios, Controle(Of DataGridView)(usuario, "TAB_USUARIOSDataGridView").RowCount))
            usuario.BeginInvoke(Sub()
                                    Controle(Of ComboBox)(usuario, "UsuarioComboBox").Text = outro
                                    Controle(Of Button)(usuario, "Button1").PerformClick()
                                End Sub)
            Esperar(Function() Equals(Sql("SELECT OperadorAberCaixa1 FROM TAB_CAIXA1 WHERE ControleCaixa1 = @p0", linha), outro), "the till was not handed over")
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub TelaDoCaixa_SupreRetiraEMostraORelatorio()
        Dim entrada = "TROCO " & Marca(), saida = "DEPOSITO " & Marca()
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa, "OP" & Marca())
        Try
            Menu(pdv, "CAIXAToolStripMenuItem")
            Dim caixa = Janela(Function(f) TypeOf f Is CaixaPDV)
            Concluir(Lancar(caixa, "Button1", GetType(SuprimentoCx), "40", entrada))
            Concluir(Lancar(caixa, "Button2", GetType(SangriaCx), "15", saida))
            Assert.Equal("SUPRIMENTO", Pagamento(entrada, "TipoOperacaoPag"))
            Assert.Equal(40D, CDec(Pagamento(entrada, "ValorEntraPag")))
            Assert.Equal("LANCAMENTO", Pagamento(saida, "TipoOperacaoPag"))
            Assert.Equal(15D, CDec(Pagamento(saida, "ValorSaiPag")))
            Assert.Equal("DINHEIRO", Pagamento(saida, "DescricaoPag"))

            ' Filtrar reloads the day's payments, Imprimir shows them in the till report.
            Clicar(caixa, "Button8")
            caixa.Invoke(Sub() Assert.Contains(saida, Controle(Of DataGridView)(caixa, "TAB_VENDA_PAGAMENTOSDataGridView").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value))))
            caixa.BeginInvoke(Sub() Controle(Of Button)(caixa, "Button3").PerformClick())
            Dim relatorio = Janela(Function(f) TypeOf f Is RelatorioCaixaReportvb)
            Dim texto = CStr(relatorio.Invoke(Function() Controle(Of Control)(relatorio, "ReportViewer1").Controls(0).Text))
            Assert.Contains(entrada, texto)
            Assert.Contains(saida, texto)
            relatorio.Invoke(Sub() relatorio.Close())
            Esperar(Function() relatorio.IsDisposed, "the report did not close")
            caixa.BeginInvoke(Sub() Controle(Of Button)(caixa, "Button4").PerformClick())
            Esperar(Function() caixa.IsDisposed, "the till screen did not close")

            ' Refazer Pagamentos rebuilds the sales' payment rows; the till's own rows stay.
            Menu(pdv, "EncerrarCaixaToolStripMenuItem")
            Dim fechamento = Janela(Function(f) TypeOf f Is InformaValorFechamento)
            Dim refazer = fechamento.BeginInvoke(Sub() Controle(Of Button)(fechamento, "Button7").PerformClick())
            Responder(Mensagem(), DialogResult.Yes)
            fechamento.EndInvoke(refazer)
            Assert.Equal(40D, CDec(Pagamento(entrada, "ValorEntraPag")))
            Assert.Equal(15D, CDec(Pagamento(saida, "ValorSaiPag")))
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    ' Excluir (level 3) deletes the current payment; the totals leave it out at once.
    <Fact>
    Public Sub TelaDoCaixa_ExcluiLancamentoERefazOsTotais()
        Dim saida = "ESTORNO " & Marca()
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa, "OP" & Marca())
        Try
            Menu(pdv, "CAIXAToolStripMenuItem")
            Dim caixa = Janela(Function(f) TypeOf f Is CaixaPDV)
            Concluir(Lancar(caixa, "Button2", GetType(SangriaCx), "15", saida))
            Clicar(caixa, "Button8")
            Dim retiradas = Function() CDec(caixa.Invoke(Function() CDec(Controle(Of Label)(caixa, "LabelSaida").Text)))
            Dim antes = retiradas()
            caixa.Invoke(Sub()
                             Dim grade = Controle(Of DataGridView)(caixa, "TAB_VENDA_PAGAMENTOSDataGridView")
                             grade.CurrentCell = grade.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = saida).Cells(2)
                         End Sub)
            caixa.BeginInvoke(Sub() Controle(Of Button)(caixa, "Button7").PerformClick())
            Responder(Mensagem(), DialogResult.Yes)
            Esperar(Function() Pagamento(saida, "ValorSaiPag") Is Nothing, "the payment was not deleted")
            Assert.Equal(antes - 15D, retiradas())
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub Fechamento_ComValorContado_FechaVoltaAoLoginEDesfaz()
        Dim operador = "OP" & Marca(), forma = "FORMA " & Marca(), produto = "P" & Marca()
        Sql("INSERT INTO TAB_FORMA_PAG_REC (DescricaoFormaPag, GerarConta) VALUES (@p0, 0)", forma)
        Sql("INSERT INTO TAB_ESTOQUE (CodigoBarrasEstoque, ProdutoEstoque, UnidadeEstoque, PrVendaVarejo1Estoque, PrCustoEstoque, SaldoQtdEstoque) VALUES (@p0, @p0, 'UN', 25, 10, 10)", produto)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa, operador)
        Try
            Concluir(Lancar(pdv, "SuprimentoToolStripMenuItem", GetType(Suprimento), "100"))
            Dim antigo = pdv
            pdv = Janela(Function(f) TypeOf f Is PDV AndAlso f IsNot antigo AndAlso f.IsHandleCreated)

            ' A sale of 25,00 paid with the new form.
            Dim venda = pdv
            pdv.BeginInvoke(Sub()
                                Controle(Of TextBox)(venda, "ProdutoTextBox").Text = produto
                                Tecla(Controle(Of TextBox)(venda, "ProdutoTextBox"), Keys.Enter)
                            End Sub)
            Esperar(Function() CBool(venda.Invoke(Function() Controle(Of DataGridView)(venda, "TAB_VENDA_PRODUTOSDataGridView").RowCount = 1)), "the item was not sold")
            Dim pedido = CInt(pdv.Invoke(Function() Controle(Of TextBox)(venda, "PedidoVendaTextBox").Text))
            pdv.BeginInvoke(Sub() Controle(Of Button)(venda, "BtnFinalizar").PerformClick())
            Dim avista = Janela(Function(f) TypeOf f Is JConcluirVenda)
            avista.BeginInvoke(Sub() Controle(Of Button)(avista, "BtnAvista").PerformClick())
            Dim pagar = Janela(Function(f) TypeOf f Is TabFinalizaVendaPDV)
            pagar.BeginInvoke(Sub()
                                  Controle(Of Control)(pagar, "ComboBoxFormaPag").Text = forma
                                  Controle(Of TextBox)(pagar, "TextBoxValorPago").Text = "25"
                                  Controle(Of Button)(pagar, "ButtonLancar").PerformClick()
                              End Sub)
            Esperar(Function() Equals(Sql("SELECT StatusVendaOrcPreVenda FROM TAB_VENDA WHERE PedidoVenda = @p0", pedido), "CONCLUIDA"), "the sale did not end")
            ' A payment of the form with no amount (blank) counts 0: the one after it still counts.
            For Each valor In {Nothing, CObj(10)}
                Sql("INSERT INTO TAB_VENDA_PAGAMENTOS (DescricaoPag, ValorEntraPag, MaquinaPag, DataPag) VALUES (@p0, @p1, @p2, @p3)", forma, If(valor, DBNull.Value), Environment.MachineName, Date.Today)
            Next

            ' The closing form lists every payment form with its total; the counted amount gives the cash
            ' difference (Diferença só do dinheiro, on by default): no withdrawal counts 0.
            Menu(pdv, "EncerrarCaixaToolStripMenuItem")
            Dim fechamento = Janela(Function(f) TypeOf f Is InformaValorFechamento)
            fechamento.Invoke(Sub()
                                  Dim formas = Controle(Of DataGridView)(fechamento, "TAB_FORMA_PAG_RECDataGridView").Rows.Cast(Of DataGridViewRow)()
                                  Assert.Equal(CInt(Sql("SELECT COUNT(*) FROM TAB_FORMA_PAG_REC")), formas.Count(Function(r) Not r.IsNewRow))
                                  Assert.Equal(35D, CDec(formas.First(Function(r) Equals(r.Cells(0).Value, forma)).Cells(1).Value))
                                  Controle(Of TextBox)(fechamento, "TextBox1").Text = "20"
                                  Controle(Of Button)(fechamento, "Button2").PerformClick()
                                  Assert.Equal(FormatNumber(20 - CDbl(Controle(Of Label)(fechamento, "LabelDinheiro").Text) + 100), Controle(Of Label)(fechamento, "Label5").Text)
                              End Sub)
            Assert.Equal(35D, CDec(Sql("SELECT EntradasResumoCx FROM TAB_FORMA_PAG_REC WHERE DescricaoFormaPag = @p0", forma)))

            ' Fechar Caixa marks the day's payments and the till closed, prints the slip and hands back to Login.
            Dim slip = Paginas(fechamento, "PrintDocument1")
            fechamento.BeginInvoke(Sub() Controle(Of Button)(fechamento, "Button1").PerformClick())
            Assert.Contains("Operação realizada", Confirmar(fechamento))
            Assert.Equal(1, slip())
            Assert.Equal("FECHADO", Sql("SELECT SituacaoPag FROM TAB_VENDA_PAGAMENTOS WHERE PedidoVendaPag = @p0", pedido))
            Assert.Equal("FECHADO", Caixa(operador, "StatusCaixa1"))
            Esperar(Function() Not Application.OpenForms.OfType(Of PDV)().Any(), "PDV did not close")
            Assert.True(login.Visible)

            ' Logged in again, Desfazer Fechamento opens the payments again, and the till row is reopened
            ' from the operator's screen (Usuário Abertura).
            login.BeginInvoke(Sub() Controle(Of Button)(login, "Button1").PerformClick())
            pdv = Janela(Function(f) TypeOf f Is PDV AndAlso f.IsHandleCreated)
            Menu(pdv, "EncerrarCaixaToolStripMenuItem")
            fechamento = Janela(Function(f) TypeOf f Is InformaValorFechamento)
            fechamento.BeginInvoke(Sub() Controle(Of Button)(fechamento, "Button8").PerformClick())
            Assert.Contains("Operação realizada", Confirmar(fechamento))
            Assert.Equal("ABERTO", Sql("SELECT SituacaoPag FROM TAB_VENDA_PAGAMENTOS WHERE PedidoVendaPag = @p0", pedido))
            Dim usuario = UsuarioAbertura(pdv)
            usuario.Invoke(Sub() Controle(Of Button)(usuario, "Button3").PerformClick())
            Assert.Equal("ABERTO", Caixa(operador, "StatusCaixa1"))
        Finally
            ' CaixaPDV's day totals stop at the blank payment: it is not left for the tests after this one.
            Sql("DELETE FROM TAB_VENDA_PAGAMENTOS WHERE DescricaoPag = @p0 AND ValorEntraPag IS NULL", forma)
            Fechar(login, programa)
        End Try
    End Sub
End Class
