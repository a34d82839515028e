Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDA_PRODUTOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoVendaProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.TipoVendaProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoVendaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.TipoVendaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nItemProd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.nItemProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nItemProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.nItemProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodCliProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CodCliProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodCliProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CodCliProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreSaldoProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PreSaldoProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PreSaldoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PreSaldoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdAtualEstoqueProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.QtdAtualEstoqueProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QtdAtualEstoqueProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.QtdAtualEstoqueProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VolumesVendaProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.VolumesVendaProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VolumesVendaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.VolumesVendaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedidoVendaProduto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PedidoVendaProdutoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PedidoVendaProduto' na tabela 'TAB_VENDA_PRODUTOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PedidoVendaProdutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleProduto() As Integer
            Get
                Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.ControleProdutoColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.ControleProdutoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorLiquidoProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.ValorLiquidoProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorLiquidoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.ValorLiquidoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustoMedioEstoqueProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CustoMedioEstoqueProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CustoMedioEstoqueProd' na tabela 'TAB_VENDA_PRODUTOS' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CustoMedioEstoqueProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MargemMediaLucroEstoqueProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.MargemMediaLucroEstoqueProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MargemMediaLucroEstoqueProd' na tabela 'TAB_VENDA_PRODUTOS"& _ 
                            "' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.MargemMediaLucroEstoqueProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServicoVendaProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.ServicoVendaProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ServicoVendaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.ServicoVendaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrUnitCustoProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PrUnitCustoProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrUnitCustoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PrUnitCustoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrTotalCustoProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PrTotalCustoProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrTotalCustoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PrTotalCustoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MargemLucroProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.MargemLucroProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MargemLucroProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.MargemLucroProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LucroRealProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.LucroRealProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LucroRealProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.LucroRealProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdFornecedor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.IdFornecedorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdFornecedor' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.IdFornecedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeFornecedorProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.NomeFornecedorProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeFornecedorProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.NomeFornecedorProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrupoProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.GrupoProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'GrupoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.GrupoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubGrupoProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.SubGrupoProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SubGrupoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.SubGrupoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FiscalProd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.FiscalProdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FiscalProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.FiscalProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CnpjProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CnpjProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CnpjProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CnpjProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAB_VENDARow() As TAB_VENDARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TAB_VENDA_TAB_VENDA_PRODUTOS")),TAB_VENDARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TAB_VENDA_TAB_VENDA_PRODUTOS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoBarrasProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.CodigoBarrasProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoBarrasProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.CodigoBarrasProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProdutoProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.ProdutoProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProdutoProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.ProdutoProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUNProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.UNProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUNProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.UNProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQuantidadeProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.QuantidadeProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQuantidadeProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.QuantidadeProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrecoUntProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.PrecoUntProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrecoUntProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.PrecoUntProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrecoTotalProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.PrecoTotalProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrecoTotalProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.PrecoTotalProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVendedorProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.VendedorProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVendedorProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.VendedorProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarcaProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.MarcaProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarcaProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.MarcaProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCorProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.CorProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCorProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.CorProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescontoProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.DescontoProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescontoProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.DescontoProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTamanhoProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.TamanhoProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTamanhoProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.TamanhoProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPesoProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.PesoProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPesoProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.PesoProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLocalizacaoProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.LocalizacaoProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLocalizacaoProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.LocalizacaoProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQuantVarejoProdNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA_PRODUTOS.QuantVarejoProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQuantVarejoProdNull()
            Me(Me.tableTAB_VENDA_PRODUTOS.QuantVarejoProdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
