Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_FORMA_PAG_RECRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGerarContaNull()
            Me(Me.tableTAB_FORMA_PAG_REC.GerarContaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOcultaNaVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORMA_PAG_REC.OcultaNaVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOcultaNaVendaNull()
            Me(Me.tableTAB_FORMA_PAG_REC.OcultaNaVendaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOcultaNaCompraNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORMA_PAG_REC.OcultaNaCompraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOcultaNaCompraNull()
            Me(Me.tableTAB_FORMA_PAG_REC.OcultaNaCompraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescricaoFormaPagNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORMA_PAG_REC.DescricaoFormaPagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescricaoFormaPagNull()
            Me(Me.tableTAB_FORMA_PAG_REC.DescricaoFormaPagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescontoFormaPagNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORMA_PAG_REC.DescontoFormaPagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescontoFormaPagNull()
            Me(Me.tableTAB_FORMA_PAG_REC.DescontoFormaPagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEntradasResumoCxNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORMA_PAG_REC.EntradasResumoCxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEntradasResumoCxNull()
            Me(Me.tableTAB_FORMA_PAG_REC.EntradasResumoCxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSaidasResumoCxNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORMA_PAG_REC.SaidasResumoCxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSaidasResumoCxNull()
            Me(Me.tableTAB_FORMA_PAG_REC.SaidasResumoCxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSaldosResumoCxNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORMA_PAG_REC.SaldosResumoCxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSaldosResumoCxNull()
            Me(Me.tableTAB_FORMA_PAG_REC.SaldosResumoCxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotaisPrazoVendaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORMA_PAG_REC.TotaisPrazoVendaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotaisPrazoVendaNull()
            Me(Me.tableTAB_FORMA_PAG_REC.TotaisPrazoVendaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAB_RECEBERRow
        Inherits Global.System.Data.DataRow
        
        Private tableTAB_RECEBER As TAB_RECEBERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAB_RECEBER = CType(Me.Table,TAB_RECEBERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleReceber() As Integer
            Get
                Return CType(Me(Me.tableTAB_RECEBER.ControleReceberColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ControleReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataEmissaoReceber() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DataEmissaoReceberColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataEmissaoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DataEmissaoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClienteReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ClienteReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ClienteReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ClienteReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroDocReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.NumeroDocReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroDocReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.NumeroDocReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelaReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ParcelaReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ParcelaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ParcelaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VencimentoReceber() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.VencimentoReceberColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VencimentoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.VencimentoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiasReceber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DiasReceberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DiasReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DiasReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ValorReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ValorReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalPagoReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.TotalPagoReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TotalPagoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.TotalPagoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorDividaReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ValorDividaReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorDividaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ValorDividaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JurosReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.JurosReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JurosReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.JurosReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcrescimoReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.AcrescimoReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcrescimoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.AcrescimoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DescontoReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DescontoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoPercReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DescontoPercReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoPercReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DescontoPercReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorApagarReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ValorApagarReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorApagarReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ValorApagarReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDocReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.TipoDocReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoDocReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.TipoDocReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HaverReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.HaverReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'HaverReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.HaverReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CobrancaReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.CobrancaReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CobrancaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.CobrancaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoMaxValorReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DescontoMaxValorReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoMaxValorReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DescontoMaxValorReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoMaxPercReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DescontoMaxPercReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoMaxPercReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DescontoMaxPercReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VendedorReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.VendedorReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VendedorReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.VendedorReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorFaturaReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ValorFaturaReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorFaturaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ValorFaturaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.CaixaReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.CaixaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsuarioReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.UsuarioReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsuarioReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.UsuarioReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComputadorReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ComputadorReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComputadorReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ComputadorReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataPagamentoReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DataPagamentoReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataPagamentoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DataPagamentoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecebimentoEmReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.RecebimentoEmReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecebimentoEmReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.RecebimentoEmReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComissaoReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ComissaoReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComissaoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ComissaoReceberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
