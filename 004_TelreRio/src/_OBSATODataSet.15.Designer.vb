Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDA_PRODUTOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDA_PRODUTOSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecoUntProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecoUntProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecoTotalProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecoTotalProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VendedorProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarcaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CorProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TamanhoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTamanhoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PesoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalizacaoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalizacaoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantVarejoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantVarejoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantDepositoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantDepositoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescPercentualItemProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescPercentualItemProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoDeQuantidadeProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDeQuantidadeProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CasasDecimaisProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCasasDecimaisProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AliquotaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TributosProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTributosProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImpostosProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostosProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaixaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FormaPagProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPagProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsuarioProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoPrazoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrazoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCancelProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCancelProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoVendaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoVendaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nItemProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnItemProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodCliProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCliProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreSaldoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreSaldoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdAtualEstoqueProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdAtualEstoqueProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VolumesVendaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolumesVendaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedidoVendaProdutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoVendaProduto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleProdutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleProduto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorLiquidoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorLiquidoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustoMedioEstoqueProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustoMedioEstoqueProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MargemMediaLucroEstoqueProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargemMediaLucroEstoqueProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServicoVendaProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServicoVendaProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrUnitCustoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrUnitCustoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrTotalCustoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrTotalCustoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MargemLucroProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargemLucroProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LucroRealProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLucroRealProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IdFornecedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdFornecedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeFornecedorProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeFornecedorProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrupoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubGrupoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubGrupoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FiscalProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscalProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CnpjProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCnpjProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_VENDA_PRODUTOSRow
            Get
                Return CType(Me.Rows(index),TAB_VENDA_PRODUTOSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_VENDA_PRODUTOSRow(ByVal row As TAB_VENDA_PRODUTOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_VENDA_PRODUTOSRow(ByVal CodigoBarrasProd As String, ByVal ProdutoProd As String,  _
                    ByVal UNProd As String, ByVal QuantidadeProd As Decimal, ByVal PrecoUntProd As Decimal, ByVal PrecoTotalProd As Decimal,  _
                    ByVal VendedorProd As String, ByVal MarcaProd As String, ByVal CorProd As String, ByVal DescontoProd As Decimal,  _
                    ByVal TamanhoProd As String, ByVal PesoProd As String, ByVal LocalizacaoProd As String, ByVal QuantVarejoProd As Double,  _
                    ByVal QuantDepositoProd As Double, ByVal DataProd As Date, ByVal DescPercentualItemProd As Double, ByVal TipoDeQuantidadeProd As String,  _
                    ByVal CasasDecimaisProd As Integer, ByVal AliquotaProd As Double, ByVal TributosProd As Decimal, ByVal ImpostosProd As Decimal,  _
                    ByVal CaixaProd As String, ByVal FormaPagProd As String, ByVal UsuarioProd As String, ByVal TipoPrazoProd As String,  _
                    ByVal StatusProd As String, ByVal DataCancelProd As Date, ByVal TipoVendaProd As String, ByVal nItemProd As Integer,  _
                    ByVal CodCliProd As String, ByVal PreSaldoProd As Double, ByVal QtdAtualEstoqueProd As Decimal, ByVal VolumesVendaProd As Double,  _
                    ByVal parentTAB_VENDARowByTAB_VENDA_TAB_VENDA_PRODUTOS As TAB_VENDARow, ByVal ValorLiquidoProd As Decimal, ByVal CustoMedioEstoqueProd As Decimal, ByVal MargemMediaLucroEstoqueProd As Decimal,  _
                    ByVal ServicoVendaProd As String, ByVal PrUnitCustoProd As Decimal, ByVal PrTotalCustoProd As Decimal, ByVal MargemLucroProd As Decimal,  _
                    ByVal LucroRealProd As Decimal, ByVal IdFornecedor As Integer, ByVal NomeFornecedorProd As String, ByVal GrupoProd As String,  _
                    ByVal SubGrupoProd As String, ByVal FiscalProd As Boolean, ByVal CnpjProd As String) As TAB_VENDA_PRODUTOSRow
            Dim rowTAB_VENDA_PRODUTOSRow As TAB_VENDA_PRODUTOSRow = CType(Me.NewRow,TAB_VENDA_PRODUTOSRow)
            Dim columnValuesArray() As Object = New Object() {CodigoBarrasProd, ProdutoProd, UNProd, QuantidadeProd, PrecoUntProd, PrecoTotalProd, VendedorProd, MarcaProd, CorProd, DescontoProd, TamanhoProd, PesoProd, LocalizacaoProd, QuantVarejoProd, QuantDepositoProd, DataProd, DescPercentualItemProd, TipoDeQuantidadeProd, CasasDecimaisProd, AliquotaProd, TributosProd, ImpostosProd, CaixaProd, FormaPagProd, UsuarioProd, TipoPrazoProd, StatusProd, DataCancelProd, TipoVendaProd, nItemProd, CodCliProd, PreSaldoProd, QtdAtualEstoqueProd, VolumesVendaProd, Nothing, Nothing, ValorLiquidoProd, CustoMedioEstoqueProd, MargemMediaLucroEstoqueProd, ServicoVendaProd, PrUnitCustoProd, PrTotalCustoProd, MargemLucroProd, LucroRealProd, IdFornecedor, NomeFornecedorProd, GrupoProd, SubGrupoProd, FiscalProd, CnpjProd}
            If (Not (parentTAB_VENDARowByTAB_VENDA_TAB_VENDA_PRODUTOS) Is Nothing) Then
                columnValuesArray(34) = parentTAB_VENDARowByTAB_VENDA_TAB_VENDA_PRODUTOS(45)
            End If
            rowTAB_VENDA_PRODUTOSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_VENDA_PRODUTOSRow)
            Return rowTAB_VENDA_PRODUTOSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleProduto(ByVal ControleProduto As Integer) As TAB_VENDA_PRODUTOSRow
            Return CType(Me.Rows.Find(New Object() {ControleProduto}),TAB_VENDA_PRODUTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_VENDA_PRODUTOSDataTable = CType(MyBase.Clone,TAB_VENDA_PRODUTOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_VENDA_PRODUTOSDataTable()
        End Function
        
    End Class
    
End Class
