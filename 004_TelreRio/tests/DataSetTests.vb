Imports TelreRio
Imports TelreRio._OBSATODataSetTableAdapters

' The typed DataSet and its TableAdapters against the database named by the program's setting
' _OBSATOConnectionString (App.config; the SQL Server stand-in in tests). Each test marks its rows
' with a new code, so runs do not depend on each other.
Public Class DataSetTests

    ' Mono's settings provider does not read a class library's applicationSettings under the xunit
    ' runner, so the setting is given the value of the same entry of App.config (connectionStrings).
    Shared Sub New()
        Dim cs = Configuration.ConfigurationManager.ConnectionStrings("TelreRio.My.MySettings._OBSATOConnectionString")
        Dim ajustes = GetType(_OBSATODataSet).Assembly.GetType("TelreRio.My.MySettings").GetProperty("Default").GetValue(Nothing)
        If cs IsNot Nothing Then CType(ajustes, Configuration.ApplicationSettingsBase)("_OBSATOConnectionString") = cs.ConnectionString
    End Sub

    Private Shared Function Marca() As String
        Return Guid.NewGuid().ToString("N").Substring(0, 8).ToUpperInvariant()
    End Function

    ''' <summary>
    ''' A sale with one item and one payment is inserted, each row is changed once, and everything
    ''' is read back. Each Update must report one affected row.
    ''' </summary>
    <Fact>
    Public Sub VendaComItensEPagamentosGravaEAltera()
        Dim ds As New _OBSATODataSet
        Dim vendas As New TAB_VENDATableAdapter, itens As New TAB_VENDA_PRODUTOSTableAdapter, pags As New TAB_VENDA_PAGAMENTOSTableAdapter
        Dim usuario = Marca(), hoje = Date.Today

        Dim v = ds.TAB_VENDA.NewTAB_VENDARow()
        v.UsuarioVenda = usuario : v.DataVenda = hoje : v.ComputadorVenda = "PDV-" & usuario : v.TotalComDescVenda = 10.5D : v.StatusVendaOrcPreVenda = "CONCLUIDA"
        ds.TAB_VENDA.AddTAB_VENDARow(v)
        Assert.Equal(1, vendas.Update(ds.TAB_VENDA))
        ' A positive PedidoVenda shows the database key came back into the row; the item and the
        ' payment use it as their order number.
        Assert.True(v.PedidoVenda > 0)

        Dim i = ds.TAB_VENDA_PRODUTOS.NewTAB_VENDA_PRODUTOSRow()
        ' 2 × 5.25 = 10.50, matching the sale's total and the payment.
        i.PedidoVendaProduto = v.PedidoVenda : i.CodigoBarrasProd = usuario : i.QuantidadeProd = 2D : i.PrecoUntProd = 5.25D : i.DataProd = hoje
        ds.TAB_VENDA_PRODUTOS.AddTAB_VENDA_PRODUTOSRow(i)
        Dim p = ds.TAB_VENDA_PAGAMENTOS.NewTAB_VENDA_PAGAMENTOSRow()
        p.PedidoVendaPag = v.PedidoVenda : p.DescricaoPag = "DINHEIRO" : p.ValorEntraPag = 10.5D : p.DataPag = hoje : p.MaquinaPag = v.ComputadorVenda : p.nAberturaPag = 1 : p.TipoOperacaoPag = "VENDA" : p.GeraContaPag = False : p.ValorSaiPag = 0D : p.Historico = "VENDA PEDIDO " & v.PedidoVenda
        ds.TAB_VENDA_PAGAMENTOS.AddTAB_VENDA_PAGAMENTOSRow(p)
        ' The item and the payment are saved only after the sale, whose key they carry.
        Assert.Equal(1, itens.Update(ds.TAB_VENDA_PRODUTOS))
        Assert.Equal(1, pags.Update(ds.TAB_VENDA_PAGAMENTOS))

        ' Now 3 × 5.25 = 15.75. The three rows are Modified, so each Update sends one UPDATE.
        v.TotalComDescVenda = 15.75D : i.QuantidadeProd = 3D : p.ValorEntraPag = 15.75D
        Assert.Equal(1, vendas.Update(ds.TAB_VENDA))
        Assert.Equal(1, itens.Update(ds.TAB_VENDA_PRODUTOS))
        Assert.Equal(1, pags.Update(ds.TAB_VENDA_PAGAMENTOS))

        ' A fresh DataSet, so the values checked come from the database and not from the rows
        ' edited above.
        Dim lido As New _OBSATODataSet
        vendas.FillPedido(lido.TAB_VENDA, v.PedidoVenda)
        Assert.Equal(15.75D, lido.TAB_VENDA.Single().TotalComDescVenda)
        itens.FillPedidoVenda(lido.TAB_VENDA_PRODUTOS, v.PedidoVenda)
        Assert.Equal(3D, lido.TAB_VENDA_PRODUTOS.Single().QuantidadeProd)
        pags.FillTop20(lido.TAB_VENDA_PAGAMENTOS, v.PedidoVenda)
        Assert.Equal(15.75D, lido.TAB_VENDA_PAGAMENTOS.Single().ValorEntraPag)
        ' The cash screens: by user and opening, by machine, and all machines but one.
        pags.FillDataUsuarioPag(lido.TAB_VENDA_PAGAMENTOS, usuario, 1, hoje, "DINHEIRO")
        ' The user name is this run's code, so the user, opening 1, today and DINHEIRO match only
        ' this payment, identified by the ControlePag filled at insert.
        Assert.Equal(p.ControlePag, lido.TAB_VENDA_PAGAMENTOS.Single().ControlePag)
        pags.FillComputadorData(lido.TAB_VENDA_PAGAMENTOS, hoje, hoje, v.ComputadorVenda)
        Assert.Single(lido.TAB_VENDA_PAGAMENTOS)
        ' Other runs' payments may be listed here, so the check is only that this machine's
        ' payment is excluded.
        pags.FillDataMenos1Maquina(lido.TAB_VENDA_PAGAMENTOS, hoje, hoje, v.ComputadorVenda)
        Assert.DoesNotContain(lido.TAB_VENDA_PAGAMENTOS, Function(r) r.ControlePag = p.ControlePag)
    End Sub

    <Fact>
    Public Sub EstoqueGravadoPeloTableAdapterManagerEAchadoPorCodigoENome()
        Dim ds As New _OBSATODataSet
        Dim estoque As New TAB_ESTOQUETableAdapter
        ' The manager has only the stock adapter and applies inserts, then updates, then deletes.
        ' UpdateAll returns the total number of rows written.
        Dim gerente As New TableAdapterManager With {.TAB_ESTOQUETableAdapter = estoque, .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        Dim codigo = Marca()
        Dim r = ds.TAB_ESTOQUE.NewTAB_ESTOQUERow()
        r.CodigoBarrasEstoque = codigo : r.ProdutoEstoque = "ARROZ " & codigo : r.PrVendaVarejo1Estoque = 4.99D
        ds.TAB_ESTOQUE.AddTAB_ESTOQUERow(r)
        ' One insert.
        Assert.Equal(1, gerente.UpdateAll(ds))

        ' A typed TableAdapter clears the table before filling by default, so Single sees only the
        ' reloaded row.
        estoque.FillCodigo(ds.TAB_ESTOQUE, codigo)
        ds.TAB_ESTOQUE.Single().PrVendaVarejo1Estoque = 5.49D
        ' One update.
        Assert.Equal(1, gerente.UpdateAll(ds))

        estoque.FillnOME(ds.TAB_ESTOQUE, "ARROZ " & codigo)
        Assert.Equal(5.49D, ds.TAB_ESTOQUE.Single().PrVendaVarejo1Estoque)
        ' Four lowered characters from the middle of the code must still find this row alone. For
        ' example, "3F2A9C01" gives "2a9c".
        estoque.FillNomeLikeCodBarras(ds.TAB_ESTOQUE, codigo.Substring(2, 4).ToLowerInvariant())
        Assert.Equal(codigo, ds.TAB_ESTOQUE.Single().CodigoBarrasEstoque)
    End Sub

    <Fact>
    Public Sub ClienteContaAReceberEHaver()
        Dim ds As New _OBSATODataSet
        Dim clientes As New TAB_CLIENTETableAdapter, receber As New TAB_RECEBERTableAdapter, haver As New TAB_HAVER_RECTableAdapter
        Dim codigo = Marca(), nome = "CLIENTE " & codigo
        Dim c = ds.TAB_CLIENTE.NewTAB_CLIENTERow()
        c.CodigoCliente = codigo : c.NomeCliente = nome : c.LimiteCliente = 100
        ds.TAB_CLIENTE.AddTAB_CLIENTERow(c)
        ' The insert fills ControleCliente, which the receivable uses as its customer link.
        Assert.Equal(1, clientes.Update(ds.TAB_CLIENTE))

        Dim r = ds.TAB_RECEBER.NewTAB_RECEBERRow()
        r.ClienteReceber = nome : r.CodClienteReceber = codigo : r.ControleClienteReceber = c.ControleCliente
        r.ValorReceber = 50.5 : r.VencimentoReceber = Date.Today.AddDays(30) : r.StatusReceber = "NÃO PAGO"
        ds.TAB_RECEBER.AddTAB_RECEBERRow(r)
        Assert.Equal(1, receber.Update(ds.TAB_RECEBER))
        Dim controle = r.ControleReceber
        ' An open account is listed under the customer's code.
        receber.FillNomeNaoPago(ds.TAB_RECEBER, codigo)
        Assert.Equal(controle, ds.TAB_RECEBER.Single().ControleReceber)

        ' Single returns the same row both times, so status and amount change on one row.
        ds.TAB_RECEBER.Single().StatusReceber = "RECEBIDA"
        ds.TAB_RECEBER.Single().TotalPagoReceber = 50.5
        Assert.Equal(1, receber.Update(ds.TAB_RECEBER))
        receber.FillControleRecebida(ds.TAB_RECEBER, c.ControleCliente)
        Assert.Equal(50.5, ds.TAB_RECEBER.Single().TotalPagoReceber)
        ' Once RECEBIDA, the account no longer appears among the customer's unpaid ones, and the
        ' table is emptied by the fill.
        receber.FillCodClientenaopago(ds.TAB_RECEBER, codigo)
        Assert.Empty(ds.TAB_RECEBER)

        Dim h = ds.TAB_HAVER_REC.NewTAB_HAVER_RECRow()
        h.CodCliHaver = controle : h.DevedorHaver = nome : h.ValorHaver = 10 : h.DataHaver = Date.Today
        ds.TAB_HAVER_REC.AddTAB_HAVER_RECRow(h)
        Assert.Equal(1, haver.Update(ds.TAB_HAVER_REC))
        ' The credit row was accepted by the insert, so this change sends one UPDATE.
        h.ValorHaver = 12.5
        Assert.Equal(1, haver.Update(ds.TAB_HAVER_REC))

        ' The customer row is still in the DataSet after its insert, so renaming it updates the
        ' same record.
        ds.TAB_CLIENTE.Single().NomeCliente = nome & " ALTERADO"
        Assert.Equal(1, clientes.Update(ds.TAB_CLIENTE))
        clientes.FillCodigo(ds.TAB_CLIENTE, codigo)
        Assert.Equal(nome & " ALTERADO", ds.TAB_CLIENTE.Single().NomeCliente)
    End Sub

    <Fact>
    Public Sub FornecedorEContaAPagar()
        Dim ds As New _OBSATODataSet
        Dim fornecedores As New TAB_FORNECEDORTableAdapter, pagar As New TAB_PAGARTableAdapter
        Dim nome = "FORNECEDOR " & Marca()
        Dim f = ds.TAB_FORNECEDOR.NewTAB_FORNECEDORRow()
        f.EmpresaFor = nome : f.LimiteFor = 1000 : f.DataFor = Date.Today
        ds.TAB_FORNECEDOR.AddTAB_FORNECEDORRow(f)
        Assert.Equal(1, fornecedores.Update(ds.TAB_FORNECEDOR))
        f.LimiteFor = 1500
        Assert.Equal(1, fornecedores.Update(ds.TAB_FORNECEDOR))
        Dim todos As New _OBSATODataSet
        ' Fill reads every supplier. The new one is found by its unique name, skipping suppliers
        ' with a null name.
        fornecedores.Fill(todos.TAB_FORNECEDOR)
        Assert.Equal(1500.0, todos.TAB_FORNECEDOR.Single(Function(x) Not x.IsEmpresaForNull AndAlso x.EmpresaFor = nome).LimiteFor)

        Dim p = ds.TAB_PAGAR.NewTAB_PAGARRow()
        p.FornEmpresaPagar = nome : p.ValorPagar = 250.75 : p.VencimentoPagar = Date.Today : p.StatusPagar = "A PAGAR"
        ds.TAB_PAGAR.AddTAB_PAGARRow(p)
        Assert.Equal(1, pagar.Update(ds.TAB_PAGAR))
        ' Marking the payable paid in full, then reading it back by status and supplier.
        p.StatusPagar = "PAGA" : p.TotalPagoPagar = 250.75
        Assert.Equal(1, pagar.Update(ds.TAB_PAGAR))
        pagar.FillStatusFornecedor(ds.TAB_PAGAR, "PAGA", nome)
        Assert.Equal(250.75, ds.TAB_PAGAR.Single().TotalPagoPagar)
    End Sub

    <Fact>
    Public Sub CadastrosECaixaPeloTableAdapterManager()
        Dim ds As New _OBSATODataSet
        Dim gerente As New TableAdapterManager With {
            .TAB_CAIXA1TableAdapter = New TAB_CAIXA1TableAdapter, .TAB_CAIXA4TableAdapter = New TAB_CAIXA4TableAdapter,
            .TAB_FORMA_PAG_RECTableAdapter = New TAB_FORMA_PAG_RECTableAdapter, .TAB_EMPRESATableAdapter = New TAB_EMPRESATableAdapter,
            .TAB_VENDEDORTableAdapter = New TAB_VENDEDORTableAdapter, .TAB_USUARIOSTableAdapter = New TAB_USUARIOSTableAdapter,
            .TAB_PRODUTOS_SUBSTTableAdapter = New TAB_PRODUTOS_SUBSTTableAdapter, .IBPTAX_NFeTableAdapter = New IBPTAX_NFeTableAdapter,
            .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        ' The NCM is a random eight-digit number from 10000000 to 99999998, since Next excludes
        ' its upper bound. It is the key that FillCodigo reads back.
        Dim m = Marca(), ncm = New Random().Next(10000000, 99999999)
        ' The positional Add…Row overloads take column values in the table's column order.
        ds.TAB_CAIXA1.AddTAB_CAIXA1Row(0D, Date.Today, "ABERTO", m, 100, 0, "PC-" & m, 1)
        ds.TAB_CAIXA4.AddTAB_CAIXA4Row("CONTA " & m, "E", m.Substring(0, 5), True, False, True)
        ds.TAB_FORMA_PAG_REC.AddTAB_FORMA_PAG_RECRow(True, False, False, "FORMA " & m, "0", 0D, 0D, 0D, 0D)
        Dim e = ds.TAB_EMPRESA.NewTAB_EMPRESARow() : e.NomeEmitente = "EMPRESA " & m : e.UFEmitente = "RJ" : ds.TAB_EMPRESA.AddTAB_EMPRESARow(e)
        Dim v = ds.TAB_VENDEDOR.NewTAB_VENDEDORRow() : v.NomeVendedor = "VENDEDOR " & m : v.CmPercAvistaVendedor = 2.5 : ds.TAB_VENDEDOR.AddTAB_VENDEDORRow(v)
        Dim u = ds.TAB_USUARIOS.NewTAB_USUARIOSRow() : u.Usuario = "U" & m : u.Senha = m : u.Nivel = 1 : ds.TAB_USUARIOS.AddTAB_USUARIOSRow(u)
        Dim s = ds.TAB_PRODUTOS_SUBST.NewTAB_PRODUTOS_SUBSTRow() : s.CodigoPS = 1 : s.DescricaoPS = "SUBST " & m : ds.TAB_PRODUTOS_SUBST.AddTAB_PRODUTOS_SUBSTRow(s)
        Dim t = ds.IBPTAX_NFe.NewIBPTAX_NFeRow() : t.Codigo = ncm : t.Descricao = m : t.NacionalFederal = 13.45D : ds.IBPTAX_NFe.AddIBPTAX_NFeRow(t)
        ' Eight tables, one new row each: eight inserts.
        Assert.Equal(8, gerente.UpdateAll(ds))

        ds.TAB_CAIXA1.Single().StatusCaixa1 = "FECHADO"
        ds.TAB_CAIXA4.Single().SaidaCaixa4 = True
        ds.TAB_FORMA_PAG_REC.Single().OcultaNaVenda = True
        ' e, v, u and s still point at rows in the DataSet, so these edits mark them Modified.
        e.FantasiaEmitente = "FANTASIA " & m : v.Inativo = True : u.Nivel = 3 : s.NCMST = "12345678"
        ' Seven rows changed; the IBPTAX row is unchanged, so 8 − 1 = 7 updates.
        Assert.Equal(7, gerente.UpdateAll(ds))

        Dim lido As New _OBSATODataSet
        ' The cash row is found by operator, today and closed status, so it matches only after the
        ' change to FECHADO.
        gerente.TAB_CAIXA1TableAdapter.FilloPERADORDataFechado(lido.TAB_CAIXA1, m, Date.Today)
        Assert.Single(lido.TAB_CAIXA1)
        gerente.TAB_FORMA_PAG_RECTableAdapter.FillForma(lido.TAB_FORMA_PAG_REC, "FORMA " & m)
        Assert.True(lido.TAB_FORMA_PAG_REC.Single().OcultaNaVenda)
        gerente.TAB_EMPRESATableAdapter.Fill(lido.TAB_EMPRESA)
        ' Every company is read, and this one is picked by the ControleEmitente filled at insert.
        Assert.Equal("FANTASIA " & m, lido.TAB_EMPRESA.Single(Function(x) x.ControleEmitente = e.ControleEmitente).FantasiaEmitente)
        gerente.TAB_VENDEDORTableAdapter.Fill(lido.TAB_VENDEDOR)
        Assert.True(lido.TAB_VENDEDOR.Single(Function(x) x.ControleVendedor = v.ControleVendedor).Inativo)
        ' The user is read back by the password it was given, this run's code.
        gerente.TAB_USUARIOSTableAdapter.FillSenha(lido.TAB_USUARIOS, m)
        Assert.Equal(3, lido.TAB_USUARIOS.Single().Nivel)
        gerente.TAB_PRODUTOS_SUBSTTableAdapter.FillLikeProd(lido.TAB_PRODUTOS_SUBST, m)
        Assert.Equal("12345678", lido.TAB_PRODUTOS_SUBST.Single().NCMST)
        gerente.IBPTAX_NFeTableAdapter.FillCodigo(lido.IBPTAX_NFe, ncm)
        Assert.Equal(13.45D, lido.IBPTAX_NFe.Single().NacionalFederal)
    End Sub
End Class
