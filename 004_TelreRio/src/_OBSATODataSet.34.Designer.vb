Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_CLIENTERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ContaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ContaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nChequeCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.nChequeClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nChequeCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.nChequeClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmitenteCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.EmitenteClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmitenteCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.EmitenteClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DepositoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DepositoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DepositoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DepositoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Devolucao1Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.Devolucao1ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Devolucao1Cliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.Devolucao1ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Devolucao2Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.Devolucao2ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Devolucao2Cliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.Devolucao2ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepresentacaoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RepresentacaoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RepresentacaoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RepresentacaoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImagemCliente() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ImagemClienteColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImagemCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ImagemClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LiberadoCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.LiberadoClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LiberadoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.LiberadoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BloqueadoPorAtrazoCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.BloqueadoPorAtrazoClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BloqueadoPorAtrazoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.BloqueadoPorAtrazoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BloqueadoPorAnalizeDeCreditoCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.BloqueadoPorAnalizeDeCreditoClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BloqueadoPorAnalizeDeCreditoCliente' na tabela 'TAB_CLIENTE' é DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.BloqueadoPorAnalizeDeCreditoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BloqueadoPorCriterioDaGerenciaCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.BloqueadoPorCriterioDaGerenciaClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BloqueadoPorCriterioDaGerenciaCliente' na tabela 'TAB_CLIENTE' é D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.BloqueadoPorCriterioDaGerenciaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiasPagMensalCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DiasPagMensalClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DiasPagMensalCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DiasPagMensalClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiasPagVencimentoCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DiasPagVencimentoClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DiasPagVencimentoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DiasPagVencimentoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaminhoDaImagemCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CaminhoDaImagemClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaminhoDaImagemCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CaminhoDaImagemClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ConjugueSocioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ConjugueSocioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ConjugueSocioCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ConjugueSocioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedidoVendaCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.PedidoVendaClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PedidoVendaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.PedidoVendaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContratoFichaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ContratoFichaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContratoFichaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ContratoFichaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorVencidoCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ValorVencidoClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorVencidoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ValorVencidoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarcCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.MarcClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MarcCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.MarcClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.CodigoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoClienteNull()
            Me(Me.tableTAB_CLIENTE.CodigoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomeClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.NomeClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomeClienteNull()
            Me(Me.tableTAB_CLIENTE.NomeClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEnderecoClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.EnderecoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEnderecoClienteNull()
            Me(Me.tableTAB_CLIENTE.EnderecoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBairroClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.BairroClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBairroClienteNull()
            Me(Me.tableTAB_CLIENTE.BairroClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCidadeClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.CidadeClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCidadeClienteNull()
            Me(Me.tableTAB_CLIENTE.CidadeClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEstadoClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.EstadoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEstadoClienteNull()
            Me(Me.tableTAB_CLIENTE.EstadoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCepClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.CepClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCepClienteNull()
            Me(Me.tableTAB_CLIENTE.CepClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTelefoneClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.TelefoneClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTelefoneClienteNull()
            Me(Me.tableTAB_CLIENTE.TelefoneClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefBanClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.RefBanClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefBanClienteNull()
            Me(Me.tableTAB_CLIENTE.RefBanClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataCadastroClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.DataCadastroClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataCadastroClienteNull()
            Me(Me.tableTAB_CLIENTE.DataCadastroClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipoClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.TipoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipoClienteNull()
            Me(Me.tableTAB_CLIENTE.TipoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVendedorClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.VendedorClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVendedorClienteNull()
            Me(Me.tableTAB_CLIENTE.VendedorClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsObsClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.ObsClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetObsClienteNull()
            Me(Me.tableTAB_CLIENTE.ObsClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IseMailClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.eMailClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SeteMailClienteNull()
            Me(Me.tableTAB_CLIENTE.eMailClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumCartaoClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.NumCartaoClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumCartaoClienteNull()
            Me(Me.tableTAB_CLIENTE.NumCartaoClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValidadeClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.ValidadeClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValidadeClienteNull()
            Me(Me.tableTAB_CLIENTE.ValidadeClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCGCClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.CGCClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCGCClienteNull()
            Me(Me.tableTAB_CLIENTE.CGCClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLimiteCredClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.LimiteCredClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLimiteCredClienteNull()
            Me(Me.tableTAB_CLIENTE.LimiteCredClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContatoClienteNull() As Boolean
            Return Me.IsNull(Me.tableTAB_CLIENTE.ContatoClienteColumn)
        End Function
        
    End Class
    
End Class
