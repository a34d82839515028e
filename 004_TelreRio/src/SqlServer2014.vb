Imports System.Data.SqlClient
Imports NFeLib.Danfes

Public Class SqlServer2014

    ''' <summary>
    ''' Connection, command and statement text are fields shared by every method, so each call
    ''' overwrites what the previous one left, and two calls running at once on one instance would
    ''' replace each other's objects.
    ''' </summary>
    Private reader As SqlDataReader = Nothing
    Private conn As SqlConnection = Nothing
    Private cmd As SqlCommand = Nothing
    Private sql As String = Nothing
    Private connectionstring As String
    ''' <summary>
    ''' Filled by BuscarUltimoCupomPorSerie and left open for the caller; closing it also closes its
    ''' connection because of CommandBehavior.CloseConnection.
    ''' </summary>
    Public LeitorDadosSQL As SqlDataReader

    ''' <summary>
    ''' Runs one statement without parameters on a new connection and shows a SqlException in a
    ''' message box instead of throwing, so callers get no signal of failure.
    ''' </summary>
    Private Sub ExecuteSQLStmtEstoque(ByVal sql As String)
        conn = New SqlConnection(connectionstring)
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If

        ' The setting is written to the field and then to the connection before Open, so Open
        ' always uses the configured string, whatever the field held when the object was built.
        connectionstring = My.Settings._OBSATOConnectionString

        conn.ConnectionString = connectionstring

        ' Open sits outside the Try, so a failure to connect reaches the caller instead of the
        ' message box.
        conn.Open()
        cmd = New SqlCommand(sql, conn)
        Try
            cmd.ExecuteNonQuery()


        Catch err As SqlException
            MessageBox.Show(err.Message)
        End Try
        conn.Close()

    End Sub

    ''' <summary>
    ''' Same flow as ExecuteSQLStmtEstoque but takes parameters; when it is called with none,
    ''' parametros is an empty array and AddRange adds nothing.
    ''' </summary>
    Private Sub ExecuteSQLStmt(ByVal sql As String, ParamArray parametros() As SqlParameter)
        conn = New SqlConnection(connectionstring)
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If

        connectionstring = My.Settings._OBSATOConnectionString

        conn.ConnectionString = connectionstring

        conn.Open()
        cmd = New SqlCommand(sql, conn)
        cmd.Parameters.AddRange(parametros)
        Try
            cmd.ExecuteNonQuery()


        Catch err As SqlException
            MessageBox.Show(err.Message)
        End Try
        conn.Close()

    End Sub
    ''' <summary>
    ''' Same flow as ExecuteSQLStmtEstoque. The stock methods make three separate calls to it, so
    ''' each statement commits on its own and a later error does not undo an earlier one.
    ''' </summary>
    Private Sub ExecuteSQLStmtbAIXA(ByVal sql As String)
        conn = New SqlConnection(connectionstring)
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If

        connectionstring = My.Settings._OBSATOConnectionString

        conn.ConnectionString = connectionstring

        conn.Open()
        cmd = New SqlCommand(sql, conn)
        Try
            cmd.ExecuteNonQuery()


        Catch err As SqlException
            MessageBox.Show(err.Message)
        End Try
        conn.Close()

    End Sub
    ''' <summary>
    ''' Like the other helpers, but confirms success with a message box; the confirmation is skipped
    ''' when a SqlException is shown.
    ''' </summary>
    Private Sub ExecuteSQLStmtFechamentoAbertura(ByVal sql As String)
        conn = New SqlConnection(connectionstring)
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If

        connectionstring = My.Settings._OBSATOConnectionString

        conn.ConnectionString = connectionstring

        conn.Open()
        cmd = New SqlCommand(sql, conn)
        Try
            cmd.ExecuteNonQuery()
            MsgBox("Operação realizada", MsgBoxStyle.Information, "Executa instrução")

        Catch err As SqlException
            MessageBox.Show(err.Message)
        End Try
        conn.Close()

    End Sub
    ''' <summary>
    ''' Puts LeitorDadosSQL on the highest NumNFeVenda for the configured series and the CNPJ typed
    ''' in PDV.CnpjEmitenteTextBox, and leaves the connection open so the caller can read.
    ''' </summary>
    Public Sub BuscarUltimoCupomPorSerie()

        conn = New SqlConnection(connectionstring)
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If

        connectionstring = My.Settings._OBSATOConnectionString

        conn.ConnectionString = connectionstring

        conn.Open()

        ' Only concluded electronic sales that have a protocol pass, because nProtNFeVenda <> ''
        ' rejects both empty and NULL values. The series is concatenated from settings, while the
        ' CNPJ goes in as a parameter. If numbers 10, 11 and 12 match, TOP 1 with DESC returns 12.
        sql = "SELECT top 1  NumNFeVenda FROM TAB_VENDA WHERE  StatusVendaOrcPreVenda = 'CONCLUIDA' AND TipoVenda = 'VENDA ELETRÔNICA' AND nProtNFeVenda <> '' and SerieNFeVenda = " & My.Settings.SerieNFCe & " AND CNPJVENDA = @CnpjVenda ORDER BY NumNFeVenda DESC"

        cmd = New SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@CnpjVenda", PDV.CnpjEmitenteTextBox.Text)

        Try

            ' There is no conn.Close here; the connection closes when the caller closes
            ' LeitorDadosSQL.
            LeitorDadosSQL = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            ' Read is called once. When no row matches it returns False, and reading a column
            ' afterwards throws.
            LeitorDadosSQL.Read()

        Catch err As SqlException
            MessageBox.Show(err.Message)

        End Try

    End Sub
    Public Sub ReparaçãoAvancadaBancodeDadosSql()
        ' Order matters: the repair option of DBCC CHECKDB needs single-user mode. SET SINGLE_USER
        ' with ROLLBACK IMMEDIATE therefore first drops other sessions and rolls back their open
        ' work, and MULTI_USER reopens access at the end. REPAIR_ALLOW_DATA_LOSS may remove
        ' damaged data.
        sql = "DBCC CHECKDB ('_ObsaTo') WITH ALL_ERRORMSGS
ALTER DATABASE _ObsaTo SET SINGLE_USER WITH ROLLBACK IMMEDIATE
DBCC CheckDB ('_ObsaTo', REPAIR_ALLOW_DATA_LOSS) WITH ALL_ERRORMSGS
ALTER DATABASE _ObsaTo SET MULTI_USER"
        ExecuteSQLStmt(sql)
    End Sub


    Public Sub AtualizaNumeroCupom()
        sql = "UPDATE TAB_VENDA SET NumNFeVenda = @NumNFeVenda where PedidoVenda = @PedidoVenda"

        ' Both values are read from text boxes and sent as text parameters.
        ExecuteSQLStmt(sql, New SqlParameter("@NumNFeVenda", EnviaCupomNFCe.TextBoxNumNFCe.Text), New SqlParameter("@PedidoVenda", PDV.PedidoVendaTextBox.Text))
    End Sub
    Public Sub AtualizaContasReceberControlePeloNome()
        ' Copies ControleCliente onto unpaid receivables by matching the client name text.
        ' Receivables whose name matches no client stay unchanged; when two clients share a name,
        ' the statement does not determine whose value is written.
        sql = "Update TAB_RECEBER Set ControleClienteReceber = ControleCliente from TAB_CLIENTE inner Join TAB_RECEBER On NomeCliente = ClienteReceber where statusreceber = 'NÃO PAGO'"

        ExecuteSQLStmt(sql)
    End Sub
    Public Sub AtualizaContasReceberCodigoPeloNome()
        ' Same name match as above, copying CodigoCliente instead.
        sql = "Update TAB_RECEBER Set CodClienteReceber = CodigoCliente from TAB_CLIENTE inner Join TAB_RECEBER On NomeCliente = ClienteReceber where statusreceber = 'NÃO PAGO'"

        ExecuteSQLStmt(sql)
    End Sub
    Public Sub AtualizaContasReceber()
        ' Every unpaid receivable gets Quitada 0; rows with other statuses keep their value.
        sql = "Update tab_Receber set Quitada = 0 where statusreceber = 'NÃO PAGO'"

        ExecuteSQLStmt(sql)
    End Sub
    Public Sub AtualizaFiscal()
        ' Only NULL fiscal flags change; existing non-null values stay.
        sql = "Update tab_estoque set FiscalProdEstoque = 0 where FiscalProdEstoque is null"

        ExecuteSQLStmtEstoque(sql)
    End Sub
    Public Sub InserirPagamentosdavenda()
        ' COALESCE maps NULL to 'VENDA', so payment rows with TipoOperacaoPag NULL or 'VENDA' are
        ' deleted and rows with other operation types survive. Then one row is inserted per
        ' tab_venda row, whatever its status.
        sql = "delete  from TAB_VENDA_PAGAMENTOS where coalesce(TipoOperacaoPag, 'VENDA') = 'VENDA'
Insert Into TAB_VENDA_PAGAMENTOS(DescricaoPag, ValorEntraPag,pedidovendapag, StatusVendaPag,MaquinaPag,DataPag)
Select FormasPagVenda, TotalComDescVenda, PedidoVenda,StatusVendaOrcPreVenda, ComputadorVenda,DataVenda from tab_venda"

        ExecuteSQLStmt(sql)
    End Sub
    Public Sub AlterarTabela()
        ' Adding a column that already exists raises a SqlException, which only shows a message;
        ' the second ALTER still runs because each statement is a separate call.
        sql = "alter table tab_Venda add   ComplVenda varchar (500) null"

        ExecuteSQLStmt(sql)

        sql = "alter table tab_VENDA_PAGAMENTOS ALTER COLUMN CODIGOPAG varchar (500) null"

        ExecuteSQLStmt(sql)
    End Sub
    Public Sub FechaCaixa()

        ' The machine name matters because the update below only touches payments whose MaquinaPag
        ' equals it.
        MessageBox.Show("Nome dessa Máquina " & My.Computer.Name)

        ' Both bounds are today's date in dd/MM/yyyy, so the range is a single day; the '/' in the
        ' format becomes the current culture's date separator. Only concluded payments of this
        ' machine are marked FECHADO.
        sql = "Update TAB_VENDA_PAGAMENTOS set  SituacaoPag = 'FECHADO'  WHERE(DataPag >= '" & DateTime.Now.ToString("dd/MM/yyyy") & "' And DataPag <= '" & DateTime.Now.ToString("dd/MM/yyyy") & "') And  (StatusVendaPag = 'CONCLUIDA') AND (MaquinaPag = '" & My.Computer.Name & "')"

        ExecuteSQLStmtFechamentoAbertura(sql)
    End Sub
    Public Sub DesfazerFechaCaixa()

        MessageBox.Show("Nome dessa Máquina " & My.Computer.Name)
        ' Same filter as FechaCaixa, setting SituacaoPag back to ABERTO.
        sql = "Update TAB_VENDA_PAGAMENTOS set  SituacaoPag = 'ABERTO'  WHERE(DataPag >= '" & DateTime.Now.ToString("dd/MM/yyyy") & "' And DataPag <= '" & DateTime.Now.ToString("dd/MM/yyyy") & "') And  (StatusVendaPag = 'CONCLUIDA') AND (MaquinaPag = '" & My.Computer.Name & "')"

        ExecuteSQLStmtFechamentoAbertura(sql)
    End Sub
    Public Sub AtualizaCupons()
        ' Two passes: non-empty protocols become electronic and NULL ones become plain VENDA. A
        ' row whose protocol is an empty string matches neither and keeps its TipoVenda.
        sql = "update tab_venda set TipoVenda = 'VENDA ELETRÔNICA' WHERE nProtNFeVenda <> ''"

        ExecuteSQLStmt(sql)


        sql = "update tab_venda Set TipoVenda = 'VENDA' WHERE nProtNFeVenda is null"

        ExecuteSQLStmt(sql)
    End Sub
    Public Sub AtualizaCupons2()
        ' Uses the TentativaCupomVenda flag instead of the protocol, so it can also reach rows
        ' with an empty or NULL protocol.
        sql = "update tab_venda set TipoVenda = 'VENDA ELETRÔNICA' WHERE TentativaCupomVenda = 'OK'"

        ExecuteSQLStmt(sql)
    End Sub
    Public Sub BaixaEstoque(PedidoVenda As Integer)
        ' Subtracts each sold quantity from the stock row with the same barcode: stock 10 with
        ' quantity 3 gives 7. If the order has two lines with one barcode, the join matches that
        ' stock row twice, but SQL Server updates it once, using one of the quantities.
        ' PedidoVenda is an Integer, so only digits reach the text.
        sql = "Update tab_Estoque set SaldoQtdEstoque = (Saldoqtdestoque - tab_Venda_produtos.QuantidadeProd)  
               from  tab_Venda_produtos inner Join tab_estoque On tab_Venda_produtos.CodigoBarrasProd = tab_estoque.CodigoBarrasEstoque 
               Where Tab_Venda_Produtos.PedidoVendaProduto = " & PedidoVenda

        ExecuteSQLStmtbAIXA(sql)

        sql = "Update tab_VENDA_PRODUTOS set StatusProd = 'CONCLUIDA'  
              WHERE PedidoVendaProduto = " & PedidoVenda

        ExecuteSQLStmtbAIXA(sql)

        sql = "Update tab_VENDA_PRODUTOS set TIPOVENDAprod = 'VENDA'  
              WHERE PedidoVendaProduto = " & PedidoVenda

        ExecuteSQLStmtbAIXA(sql)


    End Sub
    ''' <summary>
    ''' Reverses BaixaEstoque with the same join but adds the quantities back, so 7 plus 3 returns
    ''' to 10. It then marks the lines ALTERADA and closes TabProcessamento.
    ''' </summary>
    Public Sub AlteraVendaBaixaEstoque(PedidoVenda As Integer)
        sql = "Update tab_Estoque set SaldoQtdEstoque = (Saldoqtdestoque + tab_Venda_produtos.QuantidadeProd)  
               from  tab_Venda_produtos inner Join tab_estoque On tab_Venda_produtos.CodigoBarrasProd = tab_estoque.CodigoBarrasEstoque 
               Where Tab_Venda_Produtos.PedidoVendaProduto = " & PedidoVenda

        ExecuteSQLStmtbAIXA(sql)

        sql = "Update tab_VENDA_PRODUTOS set StatusProd = 'ALTERADA'  
              WHERE PedidoVendaProduto = " & PedidoVenda

        ExecuteSQLStmtbAIXA(sql)

        sql = "Update tab_VENDA_PRODUTOS set TIPOVENDAprod = 'VENDA'  
              WHERE PedidoVendaProduto = " & PedidoVenda

        ExecuteSQLStmtbAIXA(sql)

        ' Reached after all three statements, even when they showed an error message.
        TabProcessamento.Close()

    End Sub
    ''' <summary>
    ''' Same stock return as AlteraVendaBaixaEstoque; only the CANCELADA status differs.
    ''' </summary>
    Public Sub cANCELAVendaBaixaEstoque(PedidoVenda As Integer)
        sql = "Update tab_Estoque set SaldoQtdEstoque = (Saldoqtdestoque + tab_Venda_produtos.QuantidadeProd)  
               from  tab_Venda_produtos inner Join tab_estoque On tab_Venda_produtos.CodigoBarrasProd = tab_estoque.CodigoBarrasEstoque 
               Where Tab_Venda_Produtos.PedidoVendaProduto = " & PedidoVenda

        ExecuteSQLStmtbAIXA(sql)

        sql = "Update tab_VENDA_PRODUTOS set StatusProd = 'CANCELADA'  
              WHERE PedidoVendaProduto = " & PedidoVenda

        ExecuteSQLStmtbAIXA(sql)

        sql = "Update tab_VENDA_PRODUTOS set TIPOVENDAprod = 'VENDA'  
              WHERE PedidoVendaProduto = " & PedidoVenda

        ExecuteSQLStmtbAIXA(sql)


        TabProcessamento.Close()
    End Sub
    Public Sub VerificaPendenciasClienteDoBancoDeDados()


        ' Three updates in one batch. The subquery sums VALORDIVIDARECEBER per client and status,
        ' so each client has one 'NÃO PAGO' sum: limit 1000 with unpaid debts 200 and 100 gives
        ' RECEBERCLIENTE 300 and SALDOLIMITE 700. The inner join leaves clients without a matching
        ' row at their old totals. A client with several other statuses gets one of those sums in
        ' RECEBIDASCLIENTE.
        sql = "
UPDATE tab_cliente
SET RECEBERCLIENTE = R.SOMA
FROM TAB_CLIENTE C
INNER JOIN (
    SELECT CONTROLECLIENTERECEBER ,STATUSRECEBER, SUM(VALORDIVIDARECEBER) AS SOMA
    FROM TAB_RECEBER GROUP BY ControleClienteReceber, STATUSRECEBER) as R ON R.CONTROLECLIENTERECEBER = C.ControleCliente
	WHERE R.StatusReceber = 'NÃO PAGO' 

	UPDATE tab_cliente
SET RECEBIDASCLIENTE = R.SOMA
FROM TAB_CLIENTE C
INNER JOIN (
    SELECT CONTROLECLIENTERECEBER ,STATUSRECEBER, SUM(VALORDIVIDARECEBER) AS SOMA
    FROM TAB_RECEBER GROUP BY ControleClienteReceber, STATUSRECEBER) as R ON R.CONTROLECLIENTERECEBER = C.ControleCliente
	WHERE R.StatusReceber <> 'NÃO PAGO' 


	UPDATE tab_cliente
SET SALDOLIMITE = LIMITECLIENTE - R.SOMA
FROM TAB_CLIENTE C
INNER JOIN (
    SELECT CONTROLECLIENTERECEBER ,STATUSRECEBER, SUM(VALORDIVIDARECEBER) AS SOMA
    FROM TAB_RECEBER GROUP BY ControleClienteReceber, STATUSRECEBER) as R ON R.CONTROLECLIENTERECEBER = C.ControleCliente
	WHERE R.StatusReceber = 'NÃO PAGO' "


        ExecuteSQLStmt(sql)

    End Sub
    ''' <summary>
    ''' Same three updates, limited to one client. The join requires CONTROLECLIENTERECEBER =
    ''' ControleCliente, so no row changes unless both arguments carry the same control value.
    ''' </summary>
    Public Sub AtualizaLimitePorClienteReceber(ContClienteReceber As Integer, ContCliente As String)

        sql = "
UPDATE tab_cliente
SET RECEBERCLIENTE = R.SOMA
FROM TAB_CLIENTE C
INNER JOIN (
    SELECT CONTROLECLIENTERECEBER ,STATUSRECEBER, SUM(VALORDIVIDARECEBER) AS SOMA
    FROM TAB_RECEBER GROUP BY ControleClienteReceber, STATUSRECEBER) as R ON R.CONTROLECLIENTERECEBER = C.ControleCliente
	WHERE R.StatusReceber = 'NÃO PAGO' and R.CONTROLECLIENTERECEBER = @ContClienteReceber and C.ControleCliente = @ContCliente"

        ' Each call gets new SqlParameter objects because one SqlParameter cannot belong to two
        ' commands' collections.
        ExecuteSQLStmt(sql, New SqlParameter("@ContClienteReceber", ContClienteReceber), New SqlParameter("@ContCliente", ContCliente))

        sql = "UPDATE tab_cliente
SET RECEBIDASCLIENTE = R.SOMA
FROM TAB_CLIENTE C
INNER JOIN (
    SELECT CONTROLECLIENTERECEBER ,STATUSRECEBER, SUM(VALORDIVIDARECEBER) AS SOMA
    FROM TAB_RECEBER GROUP BY ControleClienteReceber, STATUSRECEBER) as R ON R.CONTROLECLIENTERECEBER = C.ControleCliente
	WHERE R.StatusReceber <> 'NÃO PAGO'  and R.CONTROLECLIENTERECEBER = @ContClienteReceber and C.ControleCliente = @ContCliente"

        ExecuteSQLStmt(sql, New SqlParameter("@ContClienteReceber", ContClienteReceber), New SqlParameter("@ContCliente", ContCliente))

        sql = "UPDATE tab_cliente
SET SALDOLIMITE = LIMITECLIENTE - R.SOMA
From TAB_CLIENTE C
INNER Join(
    SELECT CONTROLECLIENTERECEBER , STATUSRECEBER, SUM(VALORDIVIDARECEBER) AS SOMA
    From TAB_RECEBER Group By ControleClienteReceber, STATUSRECEBER) as R ON R.CONTROLECLIENTERECEBER = C.ControleCliente
	Where R.StatusReceber = 'NÃO PAGO'  and R.CONTROLECLIENTERECEBER = @ContClienteReceber and C.ControleCliente = @ContCliente"

        ExecuteSQLStmt(sql, New SqlParameter("@ContClienteReceber", ContClienteReceber), New SqlParameter("@ContCliente", ContCliente))

    End Sub
    ''' <summary>
    ''' Removes receivables whose valorreceber is NULL or equals '0'; both deletes run in one batch.
    ''' </summary>
    Public Sub DeletaNulosReceber()


        sql = "
   delete from tab_receber where valorreceber is null
   delete from tab_receber where valorreceber = '0'"

        ExecuteSQLStmt(sql)

    End Sub
    ''' <summary>
    ''' Appends an unpaid receivable for the given control with every amount at zero and installment
    ''' '0/0'. This gives that client a 'NÃO PAGO' row for the sum queries to join, and each call
    ''' adds another row.
    ''' </summary>
    Public Sub verificasomaquitacao(ControleCliente2 As Integer)
        sql = "insert into TAB_receber(controleclienteReceber,CodClienteReceber,clientereceber , ValorReceber, TotalPagoReceber ,valordividareceber ,ValorApagarReceber,DiasReceber,JUROSRECEBER, ParcelaReceber, statusreceber)

   VALUES(" & ControleCliente2 & " , '1','MARCOS PEREIRA', '0','0','0','0','0','0','0/0','NÃO PAGO')"

        ExecuteSQLStmt(sql)
    End Sub

End Class
