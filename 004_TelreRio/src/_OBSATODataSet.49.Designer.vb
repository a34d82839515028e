Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVencimentosSegVendaNull()
            Me(Me.tableTAB_VENDA.VencimentosSegVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsComplVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.ComplVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetComplVendaNull()
            Me(Me.tableTAB_VENDA.ComplVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_CNPJVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA._CNPJVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_CNPJVendaNull()
            Me(Me.tableTAB_VENDA._CNPJVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVolumesVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.VolumesVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVolumesVendaNull()
            Me(Me.tableTAB_VENDA.VolumesVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumNFeVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_VENDA.NumNFeVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumNFeVendaNull()
            Me(Me.tableTAB_VENDA.NumNFeVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetTAB_VENDA_PRODUTOSRows() As TAB_VENDA_PRODUTOSRow()
            If (Me.Table.ChildRelations("TAB_VENDA_TAB_VENDA_PRODUTOS") Is Nothing) Then
                Return New TAB_VENDA_PRODUTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TAB_VENDA_TAB_VENDA_PRODUTOS")),TAB_VENDA_PRODUTOSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetTAB_VENDA_PAGAMENTOSRows() As TAB_VENDA_PAGAMENTOSRow()
            If (Me.Table.ChildRelations("TAB_VENDA_TAB_VENDA_PAGAMENTOS") Is Nothing) Then
                Return New TAB_VENDA_PAGAMENTOSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TAB_VENDA_TAB_VENDA_PAGAMENTOS")),TAB_VENDA_PAGAMENTOSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAB_VENDA_PRODUTOSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTAB_VENDA_PRODUTOS As TAB_VENDA_PRODUTOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAB_VENDA_PRODUTOS = CType(Me.Table,TAB_VENDA_PRODUTOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodigoBarrasProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CodigoBarrasProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodigoBarrasProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CodigoBarrasProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProdutoProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.ProdutoProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ProdutoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.ProdutoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UNProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.UNProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UNProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.UNProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantidadeProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.QuantidadeProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QuantidadeProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.QuantidadeProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecoUntProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PrecoUntProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrecoUntProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PrecoUntProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecoTotalProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PrecoTotalProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrecoTotalProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PrecoTotalProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VendedorProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.VendedorProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VendedorProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.VendedorProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarcaProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.MarcaProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MarcaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.MarcaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CorProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CorProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CorProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.DescontoProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.DescontoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TamanhoProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.TamanhoProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TamanhoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.TamanhoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PesoProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.PesoProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PesoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.PesoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalizacaoProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.LocalizacaoProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LocalizacaoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.LocalizacaoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantVarejoProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.QuantVarejoProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QuantVarejoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.QuantVarejoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantDepositoProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.QuantDepositoProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QuantDepositoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.QuantDepositoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataProd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.DataProdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.DataProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescPercentualItemProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.DescPercentualItemProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescPercentualItemProd' na tabela 'TAB_VENDA_PRODUTOS' "& _ 
                            "é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.DescPercentualItemProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDeQuantidadeProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.TipoDeQuantidadeProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoDeQuantidadeProd' na tabela 'TAB_VENDA_PRODUTOS' é "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.TipoDeQuantidadeProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CasasDecimaisProd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CasasDecimaisProdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CasasDecimaisProd' na tabela 'TAB_VENDA_PRODUTOS' é DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CasasDecimaisProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AliquotaProd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.AliquotaProdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AliquotaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.AliquotaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TributosProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.TributosProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TributosProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.TributosProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImpostosProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.ImpostosProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImpostosProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.ImpostosProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.CaixaProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.CaixaProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormaPagProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.FormaPagProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FormaPagProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.FormaPagProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsuarioProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.UsuarioProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsuarioProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.UsuarioProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoPrazoProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.TipoPrazoProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoPrazoProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.TipoPrazoProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusProd() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.StatusProdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'StatusProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.StatusProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataCancelProd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA_PRODUTOS.DataCancelProdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataCancelProd' na tabela 'TAB_VENDA_PRODUTOS' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA_PRODUTOS.DataCancelProdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
