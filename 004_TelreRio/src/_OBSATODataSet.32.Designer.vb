Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_CAIXA4Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaidaCaixa4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CAIXA4.SaidaCaixa4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaidaCaixa4' na tabela 'TAB_CAIXA4' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CAIXA4.SaidaCaixa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntradaCaixa4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CAIXA4.EntradaCaixa4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EntradaCaixa4' na tabela 'TAB_CAIXA4' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CAIXA4.EntradaCaixa4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescricaoCaixa4Null() As Boolean
            Return Me.IsNull(Me.tableTAB_CAIXA4.DescricaoCaixa4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescricaoCaixa4Null()
            Me(Me.tableTAB_CAIXA4.DescricaoCaixa4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOperacaoCaixa4Null() As Boolean
            Return Me.IsNull(Me.tableTAB_CAIXA4.OperacaoCaixa4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOperacaoCaixa4Null()
            Me(Me.tableTAB_CAIXA4.OperacaoCaixa4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoCaixa4Null() As Boolean
            Return Me.IsNull(Me.tableTAB_CAIXA4.CodigoCaixa4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoCaixa4Null()
            Me(Me.tableTAB_CAIXA4.CodigoCaixa4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSaidaCaixa4Null() As Boolean
            Return Me.IsNull(Me.tableTAB_CAIXA4.SaidaCaixa4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSaidaCaixa4Null()
            Me(Me.tableTAB_CAIXA4.SaidaCaixa4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEntradaCaixa4Null() As Boolean
            Return Me.IsNull(Me.tableTAB_CAIXA4.EntradaCaixa4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEntradaCaixa4Null()
            Me(Me.tableTAB_CAIXA4.EntradaCaixa4Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAB_CLIENTERow
        Inherits Global.System.Data.DataRow
        
        Private tableTAB_CLIENTE As TAB_CLIENTEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAB_CLIENTE = CType(Me.Table,TAB_CLIENTEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleCliente() As Integer
            Get
                Return CType(Me(Me.tableTAB_CLIENTE.ControleClienteColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ControleClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodigoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CodigoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodigoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CodigoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.NomeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.NomeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnderecoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.EnderecoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EnderecoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.EnderecoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BairroCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.BairroClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BairroCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.BairroClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CidadeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CidadeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CidadeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CidadeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EstadoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.EstadoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EstadoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.EstadoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CepCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CepClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CepCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CepClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TelefoneCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.TelefoneClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TelefoneCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.TelefoneClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefBanCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RefBanClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RefBanCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RefBanClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataCadastroCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DataCadastroClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataCadastroCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DataCadastroClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.TipoClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.TipoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VendedorCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.VendedorClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VendedorCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.VendedorClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ObsCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ObsClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ObsCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ObsClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eMailCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.eMailClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'eMailCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.eMailClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumCartaoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.NumCartaoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumCartaoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.NumCartaoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidadeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ValidadeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValidadeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ValidadeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CGCCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CGCClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CGCCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CGCClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimiteCredCliente() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.LimiteCredClienteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LimiteCredCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.LimiteCredClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContatoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ContatoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContatoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ContatoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InscricaoEstadCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.InscricaoEstadClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InscricaoEstadCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.InscricaoEstadClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AtividadeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.AtividadeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AtividadeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.AtividadeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaxCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.FaxClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FaxCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.FaxClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FisicaCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.FisicaClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FisicaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.FisicaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JuridicaCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.JuridicaClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JuridicaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.JuridicaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdentidadeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.IdentidadeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IdentidadeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.IdentidadeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpfCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CpfClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CpfCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CpfClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NascimentoCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.NascimentoClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NascimentoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.NascimentoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FiliacaoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.FiliacaoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FiliacaoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.FiliacaoClienteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
