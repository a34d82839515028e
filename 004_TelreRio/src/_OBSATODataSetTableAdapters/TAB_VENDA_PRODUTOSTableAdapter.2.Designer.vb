Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    Partial Public Class TAB_VENDA_PRODUTOSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default._OBSATOConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        CodigoBarrasProd, ProdutoProd, UNProd, QuantidadeProd, PrecoUnt"& _ 
                "Prod, PrecoTotalProd, VendedorProd, MarcaProd, CorProd, DescontoProd, TamanhoPr"& _ 
                "od, PesoProd, LocalizacaoProd, QuantVarejoProd, QuantDepositoProd, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         DataProd, DescPercentu"& _ 
                "alItemProd, TipoDeQuantidadeProd, CasasDecimaisProd, AliquotaProd, TributosProd,"& _ 
                " ImpostosProd, CaixaProd, FormaPagProd, UsuarioProd, TipoPrazoProd, StatusProd, "& _ 
                "DataCancelProd, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         TipoVendaProd, nItemProd, CodCliProd, PreSaldoProd, QtdAt"& _ 
                "ualEstoqueProd, VolumesVendaProd, PedidoVendaProduto, ControleProduto, ValorLiqu"& _ 
                "idoProd, CustoMedioEstoqueProd, MargemMediaLucroEstoqueProd, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Servi"& _ 
                "coVendaProd, LucroRealProd, MargemLucroProd, PrTotalCustoProd, PrUnitCustoProd, "& _ 
                "IdFornecedor, NomeFornecedorProd, GrupoProd, SubGrupoProd, FiscalProd, CnpjProd" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FRO"& _ 
                "M            TAB_VENDA_PRODUTOS"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT AliquotaProd, CaixaProd, CasasDecimaisProd, CnpjProd, CodCliProd, CodigoBa"& _ 
                "rrasProd, ControleProduto, CorProd, CustoMedioEstoqueProd, DataCancelProd, DataP"& _ 
                "rod, DescPercentualItemProd, DescontoProd, FiscalProd, FormaPagProd, GrupoProd, "& _ 
                "IdFornecedor, ImpostosProd, LocalizacaoProd, LucroRealProd, MarcaProd, MargemLuc"& _ 
                "roProd, MargemMediaLucroEstoqueProd, NomeFornecedorProd, PedidoVendaProduto, Pes"& _ 
                "oProd, PrTotalCustoProd, PrUnitCustoProd, PreSaldoProd, PrecoTotalProd, PrecoUnt"& _ 
                "Prod, ProdutoProd, QtdAtualEstoqueProd, QuantDepositoProd, QuantVarejoProd, Quan"& _ 
                "tidadeProd, ServicoVendaProd, StatusProd, SubGrupoProd, TamanhoProd, TipoDeQuant"& _ 
                "idadeProd, TipoPrazoProd, TipoVendaProd, TributosProd, UNProd, UsuarioProd, Valo"& _ 
                "rLiquidoProd, VendedorProd, VolumesVendaProd, nItemProd FROM TAB_VENDA_PRODUTOS WHERE "& _ 
                "(CodigoBarrasProd = @PedidoVendaProd)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedidoVendaProd", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoBarrasProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AliquotaProd, CaixaProd, CasasDecimaisProd, CnpjProd, CodCliProd, CodigoBa"& _ 
                "rrasProd, ControleProduto, CorProd, CustoMedioEstoqueProd, DataCancelProd, DataP"& _ 
                "rod, DescPercentualItemProd, DescontoProd, FiscalProd, FormaPagProd, GrupoProd, "& _ 
                "IdFornecedor, ImpostosProd, LocalizacaoProd, LucroRealProd, MarcaProd, MargemLuc"& _ 
                "roProd, MargemMediaLucroEstoqueProd, NomeFornecedorProd, PedidoVendaProduto, Pes"& _ 
                "oProd, PrTotalCustoProd, PrUnitCustoProd, PreSaldoProd, PrecoTotalProd, PrecoUnt"& _ 
                "Prod, ProdutoProd, QtdAtualEstoqueProd, QuantDepositoProd, QuantVarejoProd, Quan"& _ 
                "tidadeProd, ServicoVendaProd, StatusProd, SubGrupoProd, TamanhoProd, TipoDeQuant"& _ 
                "idadeProd, TipoPrazoProd, TipoVendaProd, TributosProd, UNProd, UsuarioProd, Valo"& _ 
                "rLiquidoProd, VendedorProd, VolumesVendaProd, nItemProd FROM TAB_VENDA_PRODUTOS WHERE "& _ 
                "(FiscalProd = 1)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT TOP (1000) AliquotaProd, CaixaProd, CasasDecimaisProd, CnpjProd, CodCliPr"& _ 
                "od, CodigoBarrasProd, ControleProduto, CorProd, CustoMedioEstoqueProd, DataCance"& _ 
                "lProd, DataProd, DescPercentualItemProd, DescontoProd, FiscalProd, FormaPagProd,"& _ 
                " GrupoProd, IdFornecedor, ImpostosProd, LocalizacaoProd, LucroRealProd, MarcaPro"& _ 
                "d, MargemLucroProd, MargemMediaLucroEstoqueProd, NomeFornecedorProd, PedidoVenda"& _ 
                "Produto, PesoProd, PrTotalCustoProd, PrUnitCustoProd, PreSaldoProd, PrecoTotalPr"& _ 
                "od, PrecoUntProd, ProdutoProd, QtdAtualEstoqueProd, QuantDepositoProd, QuantVare"& _ 
                "joProd, QuantidadeProd, ServicoVendaProd, StatusProd, SubGrupoProd, TamanhoProd,"& _ 
                " TipoDeQuantidadeProd, TipoPrazoProd, TipoVendaProd, TributosProd, UNProd, Usuar"& _ 
                "ioProd, ValorLiquidoProd, VendedorProd, VolumesVendaProd, nItemProd FROM TAB_VEN"& _ 
                "DA_PRODUTOS WHERE (PedidoVendaProduto = @PedidoVendaProd)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PedidoVendaProd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PedidoVendaProduto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AliquotaProd, CaixaProd, CasasDecimaisProd, CnpjProd, CodCliProd, CodigoBa"& _ 
                "rrasProd, ControleProduto, CorProd, CustoMedioEstoqueProd, DataCancelProd, DataP"& _ 
                "rod, DescPercentualItemProd, DescontoProd, FiscalProd, FormaPagProd, GrupoProd, "& _ 
                "IdFornecedor, ImpostosProd, LocalizacaoProd, LucroRealProd, MarcaProd, MargemLuc"& _ 
                "roProd, MargemMediaLucroEstoqueProd, NomeFornecedorProd, PedidoVendaProduto, Pes"& _ 
                "oProd, PrTotalCustoProd, PrUnitCustoProd, PreSaldoProd, PrecoTotalProd, PrecoUnt"& _ 
                "Prod, ProdutoProd, QtdAtualEstoqueProd, QuantDepositoProd, QuantVarejoProd, Quan"& _ 
                "tidadeProd, ServicoVendaProd, StatusProd, SubGrupoProd, TamanhoProd, TipoDeQuant"& _ 
                "idadeProd, TipoPrazoProd, TipoVendaProd, TributosProd, UNProd, UsuarioP"& _ 
                "rod, ValorLiquidoProd, VendedorProd, VolumesVendaProd, nItemProd FROM TAB_VENDA_"& _ 
                "PRODUTOS WHERE ((ProdutoProd LIKE + '%' + @Param1 + '%') OR (CodigoBarrasProd LIKE + "& _ 
                "'%' + @Param1 + '%')) AND (DataProd >= @DataIni) AND (DataP"& _ 
                "rod <= @DataFim)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Param1", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdutoProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataIni", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataFim", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DataProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable = New _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillCodigoBarras(ByVal dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable, ByVal PedidoVendaProd As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (PedidoVendaProd Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PedidoVendaProd,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataBy1(ByVal PedidoVendaProd As String) As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (PedidoVendaProd Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PedidoVendaProd,String)
            End If
            Dim dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable = New _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillFiscal(ByVal dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataBy2() As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable = New _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillPedidoVenda(ByVal dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable, ByVal PedidoVendaProd As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (PedidoVendaProd.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PedidoVendaProd.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataBy(ByVal PedidoVendaProd As Global.System.Nullable(Of Integer)) As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (PedidoVendaProd.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(PedidoVendaProd.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable = New _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillProdutoPorData(ByVal dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable, ByVal Param1 As String, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Param1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,String)
            End If
            If (DataIni.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DataIni.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DataFim.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(DataFim.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataBy3(ByVal Param1 As String, ByVal DataIni As Global.System.Nullable(Of Date), ByVal DataFim As Global.System.Nullable(Of Date)) As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Param1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,String)
            End If
            If (DataIni.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DataIni.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DataFim.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(DataFim.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable = New _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As _OBSATODataSet.TAB_VENDA_PRODUTOSDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As _OBSATODataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TAB_VENDA_PRODUTOS")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
