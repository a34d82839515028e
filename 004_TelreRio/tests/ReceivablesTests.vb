Imports System.Drawing
Imports System.Threading

' Receivables (TabReceber) from PDV's CONTAS menu, against the SQL Server stand-in: each test has a
' customer of its own, found by name as the cashier types it.
Public Class ReceivablesTests

    ' An open receivable of the customer, due the given days from today; returns its ControleReceber.
    Private Shared Function Conta(cliente As String, valor As Double, vence As Integer) As Integer
        ' Inserts one open receivable for the customer: issued 40 days ago and due `vence` days
        ' from today, so a negative `vence` makes it overdue (-30 gives 30 days late). The value
        ' goes three times through @p4, as ValorReceber, ValorDividaReceber and
        ' ValorApagarReceber. Paid amount, interest, additions and discount are all 0 and the
        ' status is 'NÃO PAGO'. The trailing SELECT CAST(SCOPE_IDENTITY() AS INT) returns the new
        ' row's identity. The tests match that number against grid column 32 and pass it to Campo.
        Return CInt(Sql("INSERT INTO TAB_RECEBER (ClienteReceber, NumeroDocReceber, ParcelaReceber, DataEmissaoReceber, VencimentoReceber, ValorReceber, TotalPagoReceber, ValorDividaReceber, JurosReceber, AcrescimoReceber, DescontoReceber, ValorApagarReceber, StatusReceber, Quitada) " &
                            "VALUES (@p0, @p1, '1/1', @p2, @p3, @p4, 0, @p4, 0, 0, 0, @p4, 'NÃO PAGO', 0); SELECT CAST(SCOPE_IDENTITY() AS INT)",
                            cliente, Marca(), Date.Today.AddDays(-40), Date.Today.AddDays(vence), valor))
    End Function

    Private Shared Function Campo(numero As Integer, coluna As String) As Object
        ' The column name is joined into the SQL text and only the receivable number is a
        ' parameter, so callers must pass a column name of TAB_RECEBER as it stands.
        Return Sql("SELECT " & coluna & " FROM TAB_RECEBER WHERE ControleReceber = @p0", numero)
    End Function

    ' Opens receivables from the menu and finds the customer as Pesquisa Avançada (on by default) does:
    ' the name typed lists the customers (Enter), and Enter on that list shows its receivables.
    Private Shared Function Pesquisar(pdv As Form, cliente As String) As Form
        ' The customer row has to exist before the screen opens, because the typed name is
        ' searched in TAB_CLIENTE.
        Sql("INSERT INTO TAB_CLIENTE (NomeCliente) VALUES (@p0)", cliente)
        Menu(pdv, "TITULOSCONTASToolStripMenuItem")
        ' Waits for the TabReceber window that the menu item opens; the later steps act on that
        ' window.
        Dim tela = Janela(Function(f) TypeOf f Is TabReceber)
        Fazer(tela, Sub()
                        ' Checks that Pesquisa Avançada is on before relying on it, because the
                        ' two Enters below follow that path.
                        Assert.True(Controle(Of CheckBox)(tela, "CheckBox1").Checked)
                        Controle(Of TextBox)(tela, "TextBox1").Text = cliente
                        ' Enter in the box fills the customer list with this test's customer.
                        Tecla(Controle(Of TextBox)(tela, "TextBox1"), Keys.Enter)
                        ' Enter on the customer grid acts on its current row, so it must come
                        ' after the list is filled. It loads that customer's receivables into
                        ' TAB_RECEBERDataGridView.
                        Tecla(Controle(Of DataGridView)(tela, "TAB_CLIENTEDataGridView"), Keys.Enter)
                    End Sub)
        ' The same window is returned so the later steps act on the screen whose receivables are
        ' now loaded.
        Return tela
    End Function

    Private Shared Function Linhas(tela As Form) As DataGridViewRowCollection
        ' Callers read the rows inside Fazer, on the form's own thread.
        Return Controle(Of DataGridView)(tela, "TAB_RECEBERDataGridView").Rows
    End Function

    ' Makes the row of the receivable current and presses Seleciona.
    Private Shared Sub Selecionar(tela As Form, numero As Integer)
        Fazer(tela, Sub()
                        Dim grade = Controle(Of DataGridView)(tela, "TAB_RECEBERDataGridView")
                        ' Column 32 holds ControleReceber, so the row is found by the number Conta
                        ' returned. First fails the test here if that receivable is not listed.
                        ' Its column-1 cell is made current because Seleciona acts on the current
                        ' row.
                        grade.CurrentCell = grade.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(32).Value) = numero).Cells(1)
                        Controle(Of Button)(tela, "Button2").PerformClick()
                    End Sub)
    End Sub

    ' As the screen opens, the user sees the search box and both grids: at their middle is what they
    ' draw, not Panel2 (the screen's background).
    <Fact>
    Public Sub Tela_MostraABuscaEAsGrades()
        Dim login As Form = Nothing, programa As Thread = Nothing
        ' Abrir fills login and the program's thread by reference so the Finally can end the
        ' program even when an assertion fails.
        Dim pdv = Abrir(login, programa)
        Try
            ' The screen is opened straight from the menu, without searching, so this checks how
            ' it is drawn as it first appears.
            Menu(pdv, "TITULOSCONTASToolStripMenuItem")
            Dim tela = Janela(Function(f) TypeOf f Is TabReceber)
            Fazer(tela, Sub()
                            Dim fundo = Controle(Of Panel)(tela, "Panel2")
                            ' Panel2's colour is the reference: a sampled pixel equal to it means
                            ' the control did not paint over the background.
                            fundo.Refresh()
                            For Each nome In {"TextBox1", "TAB_RECEBERDataGridView", "TAB_HAVER_RECDataGridView"}
                                Dim c = Controle(Of Control)(tela, nome)
                                ' Refresh paints the control at once, so the screen holds its
                                ' current drawing before the pixel is copied.
                                c.Refresh()
                                Using visto As New Bitmap(1, 1), g = Graphics.FromImage(visto)
                                    ' Copies the single screen pixel at the control's centre into
                                    ' the 1×1 bitmap; integer division gives (100, 12) for a
                                    ' 200×24 box.
                                    g.CopyFromScreen(c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2)), Point.Empty, visto.Size)
                                    ' Whole ARGB values are compared, so any difference in colour
                                    ' or alpha counts as the control being visible.
                                    Assert.True(fundo.BackColor.ToArgb() <> visto.GetPixel(0, 0).ToArgb(), nome & " lies under Panel2")
                                End Using
                            Next
                        End Sub)
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    ' The screen has no exit of its own: the title bar's close request (Close) leaves it, the customer's
    ' receivables loaded, and PDV's menu opens it again.
    <Fact>
    Public Sub Fechar_ComContasCarregadas_VoltaAoPDV()
        Dim cliente = "CLIENTE " & Marca()
        ' A single receivable of 100 due in 5 days is open and not overdue, so the grid must hold
        ' exactly one row before closing.
        Conta(cliente, 100, 5)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = Pesquisar(pdv, cliente)
            Fazer(tela, Sub()
                            Assert.Equal(1, Linhas(tela).Count)
                            ' Close runs on the form's thread, the same request the title bar
                            ' makes.
                            tela.Close()
                        End Sub)
            ' The window must end up disposed, not just hidden, so the reopen below cannot match
            ' it.
            Assert.True(Ate(Function() tela.IsDisposed), "the receivables did not close")
            Menu(pdv, "TITULOSCONTASToolStripMenuItem")
            ' `f IsNot tela` requires a new TabReceber instance, so a leftover of the closed one
            ' cannot satisfy the check.
            Assert.NotNull(Janela(Function(f) TypeOf f Is TabReceber AndAlso f IsNot tela))
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub Pesquisa_MostraAsContasAbertasComAtrasoEJuros()
        Dim cliente = "CLIENTE " & Marca()
        ' The 100 receivable is 30 days late and the 50 one is not yet due; both are open and must
        ' be listed.
        Dim vencida = Conta(cliente, 100, -30), aVencer = Conta(cliente, 50, 10)
        ' A third receivable of 70 is created and marked RECEBIDA at once. It must not show, so
        ' the grid holds two rows and it adds nothing to any total.
        Sql("UPDATE TAB_RECEBER SET StatusReceber = 'RECEBIDA' WHERE ControleReceber = @p0", Conta(cliente, 70, -5))
        ' A TaxaCrediario of 3 drives the interest; the Finally sets it back to 0 even when an
        ' assertion fails.
        Padrao("TaxaCrediario", "3")
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = Pesquisar(pdv, cliente)
            Fazer(tela, Sub()
                            Assert.Equal(2, Linhas(tela).Count)
                            Dim atrasada = Linhas(tela).Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(32).Value) = vencida)
                            ' Cell 6 is the days late: due 30 days ago gives 30.
                            Assert.Equal(30, CInt(atrasada.Cells(6).Value))
                            ' 3% a month of 100 over 30 days
                            Assert.Equal(3.0, CDbl(atrasada.Cells(10).Value), 2)
                            ' Cell 14 is the amount due: 100 plus 3 interest gives 103.
                            Assert.Equal(103.0, CDbl(atrasada.Cells(14).Value), 2)
                            ' The debt is 100 + 50 = 150; the 70 already received is left out.
                            Assert.Equal(FormatNumber(150), Controle(Of Label)(tela, "LabelDivida").Text)
                            Assert.Equal(FormatNumber(3), Controle(Of Label)(tela, "LabelJuros").Text)
                            ' Only the overdue 100 counts as vencido; the 50 due in 10 days does
                            ' not.
                            Assert.Equal(FormatNumber(100), Controle(Of Label)(tela, "LabelvalorVencido").Text)
                            ' Nothing is selected yet, so Quitar stays disabled.
                            Assert.False(Controle(Of Button)(tela, "ButtonQuitar").Enabled)
                        End Sub)
        Finally
            ' Setting the rate back in the Finally keeps the 3% from reaching tests that expect no
            ' interest.
            Padrao("TaxaCrediario", "0")
            Fechar(login, programa)
        End Try
    End Sub

    ' Por Controle finds the receivables by the customer's control number; the customer's name, which
    ' the search leaves in the box, finds nothing and the list stays.
    <Fact>
    Public Sub Pesquisa_PorControle_AchaPeloNumeroEComONomeMantemALista()
        Dim cliente = "CLIENTE " & Marca()
        Dim a = Conta(cliente, 100, 5)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            ' The search runs first so the customer row exists. Its ControleCliente is then read,
            ' and that number is written into the receivable's ControleClienteReceber, the field
            ' Por Controle finds it by.
            Dim tela = Pesquisar(pdv, cliente)
            Dim numero = CInt(Sql("SELECT ControleCliente FROM TAB_CLIENTE WHERE NomeCliente = @p0", cliente))
            Sql("UPDATE TAB_RECEBER SET ControleClienteReceber = @p0 WHERE ControleReceber = @p1", numero, a)
            Fazer(tela, Sub()
                            Dim grade = Controle(Of DataGridView)(tela, "TAB_CLIENTEDataGridView")
                            ' RadioButton3 is Por Controle; the number is typed into the same box
                            ' the name search uses.
                            Controle(Of RadioButton)(tela, "RadioButton3").Checked = True
                            Controle(Of TextBox)(tela, "TextBox1").Text = CStr(numero)
                            ' Enter is sent to the customer grid, not to the box.
                            Tecla(grade, Keys.Enter)
                            ' Single fails if the search shows none or more than one receivable,
                            ' so exactly this customer's one must be listed.
                            Assert.Equal(a, CInt(Linhas(tela).Cast(Of DataGridViewRow)().Single().Cells(32).Value))
                            Controle(Of TextBox)(tela, "TextBox1").Text = cliente
                            Tecla(grade, Keys.Enter)
                            ' The same Single check after searching by name shows the earlier list
                            ' was kept.
                            Assert.Equal(a, CInt(Linhas(tela).Cast(Of DataGridViewRow)().Single().Cells(32).Value))
                        End Sub)
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub Quitar_DuasSelecionadas_FicamRecebidasEImprimeRecibo()
        Dim cliente = "CLIENTE " & Marca()
        ' Receivables of 100, 50 and 30, due in 5, 35 and 65 days; only the first two get
        ' selected.
        Dim a = Conta(cliente, 100, 5), b = Conta(cliente, 50, 35), c = Conta(cliente, 30, 65)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = Pesquisar(pdv, cliente)
            ' The print counter is read at the end, to check that PrintDocument1 printed one
            ' receipt.
            Dim impressas = Paginas(tela, "PrintDocument1")
            Selecionar(tela, a)
            ' Each Seleciona adds one receivable, so the selected total is 100 + 50 = 150.
            Selecionar(tela, b)
            Fazer(tela, Sub()
                            Assert.Equal(FormatNumber(150), Controle(Of Label)(tela, "LabelValorReceberSelecionado").Text)
                            Controle(Of Button)(tela, "ButtonQuitar").PerformClick()
                            ' After Quitar only the 30 receivable remains, and the debt label
                            ' shows 30.
                            Assert.Equal(1, Linhas(tela).Count)
                            Assert.Equal(FormatNumber(30), Controle(Of Label)(tela, "LabelDivida").Text)
                        End Sub)
            Assert.Equal("RECEBIDA", Campo(a, "StatusReceber"))
            Assert.Equal("RECEBIDA", Campo(b, "StatusReceber"))
            ' The expected value is today's date as dd/MM/yyyy text, so the column must read back
            ' as that exact string.
            Assert.Equal(Date.Now.ToString("dd/MM/yyyy"), Campo(b, "DataPagamentoReceber"))
            Assert.Equal("NÃO PAGO", Campo(c, "StatusReceber"))
            ' One receipt is printed for both receivables paid together.
            Assert.Equal(1, impressas())
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub Quitar_SemSelecao_NaoFazNada()
        Dim cliente = "CLIENTE " & Marca()
        Dim a = Conta(cliente, 100, 5)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = Pesquisar(pdv, cliente)
            Dim impressas = Paginas(tela, "PrintDocument1")
            ' Seleciona then Desmarcar Todas: nothing selected again, and Quitar is off.
            Selecionar(tela, a)
            Fazer(tela, Sub()
                            Assert.True(Controle(Of Button)(tela, "ButtonQuitar").Enabled)
                            ' Button5 is Desmarcar Todas. After it Quitar is disabled, and
                            ' PerformClick on a disabled button raises no click, so the list, the
                            ' status and the print count stay as they were.
                            Controle(Of Button)(tela, "Button5").PerformClick()
                            Assert.False(Controle(Of Button)(tela, "ButtonQuitar").Enabled)
                            Controle(Of Button)(tela, "ButtonQuitar").PerformClick()
                            Assert.Equal(1, Linhas(tela).Count)
                        End Sub)
            Assert.Equal("NÃO PAGO", Campo(a, "StatusReceber"))
            Assert.Equal(0, impressas())
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub Haver_BaixaParteDaDividaECancelarDesfaz()
        Dim cliente = "CLIENTE " & Marca()
        Dim a = Conta(cliente, 100, 5)
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = Pesquisar(pdv, cliente)
            Dim impressas = Paginas(tela, "PrintDocument1")
            Fazer(tela, Sub()
                            ' Button4 turns the credit (haver) box on, which the assert right
                            ' after checks.
                            Controle(Of Button)(tela, "Button4").PerformClick()
                            Dim haver = Controle(Of TextBox)(tela, "TextBoxHaver")
                            Assert.True(haver.Enabled)
                            haver.Text = "40"
                            Tecla(haver, Keys.Enter)
                            ' A credit of 40 on a debt of 100 leaves 60.
                            Assert.Equal(FormatNumber(60), Controle(Of Label)(tela, "LabelDivida").Text)
                        End Sub)
            Assert.Equal(60.0, CDbl(Campo(a, "ValorDividaReceber")), 2)
            Assert.Equal(40.0, CDbl(Campo(a, "TotalPagoReceber")), 2)
            ' CodCliHaver is matched with the receivable's number a. DataCancelamentoHaver IS NULL
            ' keeps only credits still in force.
            Assert.Equal(40.0, CDbl(Sql("SELECT ValorHaver FROM TAB_HAVER_REC WHERE CodCliHaver = @p0 AND DataCancelamentoHaver IS NULL", a)), 2)
            ' The credit prints one receipt.
            Assert.Equal(1, impressas())

            ' Button9 cancels the credit: the debt goes back to 100, the paid amount to 0, and no
            ' credit of this receivable is left in force.
            Fazer(tela, Sub() Controle(Of Button)(tela, "Button9").PerformClick())
            Assert.Equal(100.0, CDbl(Campo(a, "ValorDividaReceber")), 2)
            Assert.Equal(0.0, CDbl(Campo(a, "TotalPagoReceber")), 2)
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM TAB_HAVER_REC WHERE CodCliHaver = @p0 AND DataCancelamentoHaver IS NULL", a)))
        Finally
            Fechar(login, programa)
        End Try
    End Sub

    <Fact>
    Public Sub RemoverJuros_ZeraOsJurosDasSelecionadas()
        Dim cliente = "CLIENTE " & Marca()
        ' Receivable of 100 is 30 days late; at the 3% rate set below its interest is 3.
        Dim a = Conta(cliente, 100, -30)
        Padrao("TaxaCrediario", "3")
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Try
            Dim tela = Pesquisar(pdv, cliente)
            Fazer(tela, Sub()
                            Assert.Equal(FormatNumber(3), Controle(Of Label)(tela, "LabelJuros").Text)
                            ' Button3 is pressed before Button1. The test name ties the removal to
                            ' the selected receivables, and the interest label must then read 0.
                            Controle(Of Button)(tela, "Button3").PerformClick()
                            Controle(Of Button)(tela, "Button1").PerformClick()
                            Assert.Equal(FormatNumber(0), Controle(Of Label)(tela, "LabelJuros").Text)
                        End Sub)
            Assert.Equal(0.0, CDbl(Campo(a, "JurosReceber")), 2)
            ' Only the interest is cleared: the amount to pay goes back to the 100 value and the
            ' 30 days late are kept.
            Assert.Equal(100.0, CDbl(Campo(a, "ValorApagarReceber")), 2)
            Assert.Equal(30, CInt(Campo(a, "DiasReceber")))
        Finally
            Padrao("TaxaCrediario", "0")
            Fechar(login, programa)
        End Try
    End Sub
End Class
