Imports TelreRio
Imports TelreRio._OBSATODataSetTableAdapters

' SqlServer2014's statements (plain ADO.NET with the program's setting _OBSATOConnectionString) on rows
' written and read back through the program's TableAdapters. Each test marks its rows with a new code.
Public Class DataAccessTests

    ' As in DataSetTests: under the xunit runner Mono reads the connection string only from connectionStrings.
    Shared Sub New()
        ' The connection string is looked up by the setting's full name. When App.config has no
        ' such entry, the setting keeps the value compiled into the program.
        Dim cs = Configuration.ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString")
        ' The program's settings object is reached by reflection, through the assembly that holds
        ' _OBSATODataSet. Default is a shared property, so it is read with no instance.
        Dim ajustes = GetType(_OBSATODataSet).Assembly.GetType("TelreRio.My.MySettings").GetProperty("Default").GetValue(Nothing)
        ' The ApplicationSettingsBase indexer changes the value in memory only. It runs once, in
        ' the shared constructor, before the first test of the class.
        If cs IsNot Nothing Then CType(ajustes, Configuration.ApplicationSettingsBase)("_OBSATOConnectionString") = cs.ConnectionString
    End Sub

    ''' <summary>
    ''' Takes the first eight hex digits of a new GUID, in upper case. For example, the GUID
    ''' 3f2a9c01-… gives "3F2A9C01".
    ''' </summary>
    Private Shared Function Marca() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8).ToUpperInvariant()
    End Function

    ''' <summary>
    ''' Builds a completed cash sale of 12.50 for the given computer and saves it at once. After the
    ''' save, the returned row's PedidoVenda holds the key the database assigned.
    ''' </summary>
    Private Shared Function NovaVenda(ds As _OBSATODataSet, computador As String, nProt As String) As _OBSATODataSet.TAB_VENDARow
        Dim v = ds.TAB_VENDA.NewTAB_VENDARow()
        v.ComputadorVenda = computador : v.DataVenda = Date.Today : v.StatusVendaOrcPreVenda = "CONCLUIDA"
        v.FormasPagVenda = "DINHEIRO" : v.TotalComDescVenda = 12.5D : v.TipoVenda = "VENDA CONTIG"
        ' nProtNFeVenda is set only when a protocol is given. Otherwise the column stays null,
        ' which AtualizaCupons_TipoDaVendaPeloProtocolo relies on.
        If nProt IsNot Nothing Then v.nProtNFeVenda = nProt
        ds.TAB_VENDA.AddTAB_VENDARow(v)
        ' The sale is saved before anything uses PedidoVenda, because item rows and the
        ' SqlServer2014 calls refer to it by that key.
        Call New TAB_VENDATableAdapter().Update(ds.TAB_VENDA)
        Return v
    End Function

    <Fact>
    Public Sub BaixaEstoque_TiraOsItensDoEstoqueEOCancelamentoDevolve()
        Dim ds As New _OBSATODataSet
        Dim estoque As New TAB_ESTOQUETableAdapter, itens As New TAB_VENDA_PRODUTOSTableAdapter
        Dim codigo = Marca()
        ' A stock row of 10 units under the new code, saved before the sale item that points at it
        ' by barcode.
        Dim e = ds.TAB_ESTOQUE.NewTAB_ESTOQUERow()
        e.CodigoBarrasEstoque = codigo : e.ProdutoEstoque = "FEIJÃO " & codigo : e.SaldoQtdEstoque = 10D
        ds.TAB_ESTOQUE.AddTAB_ESTOQUERow(e)
        estoque.Update(ds.TAB_ESTOQUE)
        Dim pedido = NovaVenda(ds, "PDV-" & codigo, Nothing).PedidoVenda
        Dim i = ds.TAB_VENDA_PRODUTOS.NewTAB_VENDA_PRODUTOSRow()
        i.PedidoVendaProduto = pedido : i.CodigoBarrasProd = codigo : i.QuantidadeProd = 3D : i.StatusProd = "EM ANDAMENTO"
        ds.TAB_VENDA_PRODUTOS.AddTAB_VENDA_PRODUTOSRow(i)
        itens.Update(ds.TAB_VENDA_PRODUTOS)

        ' BaixaEstoque takes the item's 3 units from the stock, so 10 − 3 = 7, and marks the item
        ' CONCLUIDA.
        Dim sql As New SqlServer2014
        sql.BaixaEstoque(pedido)
        estoque.FillCodigo(ds.TAB_ESTOQUE, codigo)
        Assert.Equal(7D, ds.TAB_ESTOQUE.Single().SaldoQtdEstoque)
        itens.FillPedidoVenda(ds.TAB_VENDA_PRODUTOS, pedido)
        Assert.Equal("CONCLUIDA", ds.TAB_VENDA_PRODUTOS.Single().StatusProd)

        ' Cancelling gives the 3 units back, so 7 + 3 = 10, and marks the item CANCELADA.
        sql.cANCELAVendaBaixaEstoque(pedido)
        estoque.FillCodigo(ds.TAB_ESTOQUE, codigo)
        Assert.Equal(10D, ds.TAB_ESTOQUE.Single().SaldoQtdEstoque)
        itens.FillPedidoVenda(ds.TAB_VENDA_PRODUTOS, pedido)
        Assert.Equal("CANCELADA", ds.TAB_VENDA_PRODUTOS.Single().StatusProd)
    End Sub

    <Fact>
    Public Sub AtualizaContasReceber_DesmarcaQuitadaDasNaoPagas()
        Dim ds As New _OBSATODataSet
        Dim receber As New TAB_RECEBERTableAdapter
        Dim r = ds.TAB_RECEBER.NewTAB_RECEBERRow()
        ' An unpaid account wrongly flagged as settled; after AtualizaContasReceber, Quitada must
        ' be False.
        r.ClienteReceber = "CLIENTE " & Marca() : r.ValorReceber = 20 : r.StatusReceber = "NÃO PAGO" : r.Quitada = True
        ds.TAB_RECEBER.AddTAB_RECEBERRow(r)
        receber.Update(ds.TAB_RECEBER)

        Call New SqlServer2014().AtualizaContasReceber()
        ' The reload is by ControleReceber, the key filled into the row by the insert, so Single
        ' finds only this account.
        receber.FillTodosControle(ds.TAB_RECEBER, r.ControleReceber)
        Assert.False(ds.TAB_RECEBER.Single().Quitada)
    End Sub

    <Fact>
    Public Sub InserirPagamentosdavenda_RefazOsPagamentosPelasVendas()
        Dim ds As New _OBSATODataSet
        Dim computador = "PDV-" & Marca()
        Dim v = NovaVenda(ds, computador, Nothing)

        ' The computer name is new for each run, so filtering payments by today and that computer
        ' leaves exactly the one payment built from this sale's FormasPagVenda and
        ' TotalComDescVenda.
        Call New SqlServer2014().InserirPagamentosdavenda()
        Call New TAB_VENDA_PAGAMENTOSTableAdapter().FillComputadorData(ds.TAB_VENDA_PAGAMENTOS, Date.Today, Date.Today, computador)
        Dim p = ds.TAB_VENDA_PAGAMENTOS.Single()
        Assert.Equal(v.PedidoVenda, p.PedidoVendaPag)
        Assert.Equal("DINHEIRO", p.DescricaoPag)
        Assert.Equal(12.5D, p.ValorEntraPag)
        Assert.Equal("VENDA", p.TipoOperacaoPag)
    End Sub

    <Fact>
    Public Sub AtualizaCupons_TipoDaVendaPeloProtocolo()
        Dim ds As New _OBSATODataSet
        Dim autorizada = NovaVenda(ds, "PDV-" & Marca(), "135250000000001").PedidoVenda
        Dim semNota = NovaVenda(ds, "PDV-" & Marca(), Nothing).PedidoVenda

        ' The sale with a protocol becomes "VENDA ELETRÔNICA". The one without becomes "VENDA",
        ' even though NovaVenda saved it as "VENDA CONTIG".
        Call New SqlServer2014().AtualizaCupons()
        Dim vendas As New TAB_VENDATableAdapter
        vendas.FillPedido(ds.TAB_VENDA, autorizada)
        Assert.Equal("VENDA ELETRÔNICA", ds.TAB_VENDA.Single().TipoVenda)
        vendas.FillPedido(ds.TAB_VENDA, semNota)
        Assert.Equal("VENDA", ds.TAB_VENDA.Single().TipoVenda)
    End Sub

    ' One customer's totals from its receivables: open, received, and the limit left; another customer's stay.
    <Fact>
    Public Sub AtualizaLimitePorClienteReceber_SomaAsContasDoCliente()
        ' Each call inserts a customer with a limit of 500 and returns its new identity, read with
        ' SCOPE_IDENTITY in the same batch.
        Dim cliente = Function() CInt(Sql("INSERT INTO TAB_CLIENTE (NomeCliente, LimiteCliente) VALUES (@p0, 500); SELECT CAST(SCOPE_IDENTITY() AS INT)", "CLIENTE " & Marca()))
        Dim este = cliente(), outro = cliente()
        ' This customer has 100 open and 70 received; the other customer has 40 open.
        For Each conta In {(este, 100, "NÃO PAGO"), (este, 70, "RECEBIDA"), (outro, 40, "NÃO PAGO")}
            Sql("INSERT INTO TAB_RECEBER (ControleClienteReceber, ValorDividaReceber, StatusReceber) VALUES (@p0, @p1, @p2)", conta.Item1, conta.Item2, conta.Item3)
        Next

        ' Expected for this customer: ReceberCliente 100, RecebidasCliente 70, SaldoLimite 500 −
        ' 100 = 400. The other customer's ReceberCliente stays NULL despite its 40 open.
        Call New SqlServer2014().AtualizaLimitePorClienteReceber(este, CStr(este))
        ' The column name is pasted into the SQL text, so only the literal column names below are
        ' passed.
        Dim valor = Function(coluna As String, c As Integer) Sql("SELECT " & coluna & " FROM TAB_CLIENTE WHERE ControleCliente = @p0", c)
        Assert.Equal(100D, CDec(valor("ReceberCliente", este)))
        Assert.Equal(70D, CDec(valor("RecebidasCliente", este)))
        Assert.Equal(400D, CDec(valor("SaldoLimite", este)))
        Assert.IsType(Of DBNull)(valor("ReceberCliente", outro))
    End Sub

    ' A statement that fails is shown, as BaixaEstoque's are: Alterar Tabela on a database that has the column.
    <Fact>
    Public Sub AlterarTabela_ComAColunaJaCriada_MostraOErro()
        ' AlterarTabela runs on its own STA thread so its message box can be found by Mensagem and
        ' answered from this thread.
        Dim t As New Threading.Thread(Sub() Call New SqlServer2014().AlterarTabela())
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Dim caixa = Mensagem()
        Assert.NotNull(caixa)
        Assert.Contains("ComplVenda", TextoDaMensagem(caixa))
        Responder(caixa, DialogResult.OK)
        ' The thread ends only after the box is answered; 30 seconds bounds the wait.
        Assert.True(t.Join(30000))
    End Sub

End Class
