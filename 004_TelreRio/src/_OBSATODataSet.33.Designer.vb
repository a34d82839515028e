Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_CLIENTERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProfissaoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ProfissaoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ProfissaoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ProfissaoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FantasiaApelidoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.FantasiaApelidoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FantasiaApelidoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.FantasiaApelidoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UlTvendaCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.UlTvendaClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UlTvendaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.UlTvendaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InativoCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.InativoClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InativoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.InativoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RdMensalCliente() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RdMensalClienteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RdMensalCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RdMensalClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmpresaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.EmpresaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmpresaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.EmpresaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataCobrancaCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DataCobrancaClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataCobrancaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DataCobrancaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplementoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ComplementoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComplementoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ComplementoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodRegimeTribCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CodRegimeTribClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodRegimeTribCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CodRegimeTribClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegimeTributarioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RegimeTributarioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RegimeTributarioCliente' na tabela 'TAB_CLIENTE' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RegimeTributarioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CelularCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CelularClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CelularCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CelularClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMunicipioCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CodMunicipioClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodMunicipioCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CodMunicipioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.NumeroClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.NumeroClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoPrecoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.TipoPrecoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoPrecoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.TipoPrecoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodPaisCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CodPaisClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodPaisCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CodPaisClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MatriculaConvenioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.MatriculaConvenioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MatriculaConvenioCliente' na tabela 'TAB_CLIENTE' é DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.MatriculaConvenioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDocCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.TipoDocClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoDocCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.TipoDocClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataUltFaturaCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DataUltFaturaClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataUltFaturaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DataUltFaturaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimiteCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.LimiteClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LimiteCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.LimiteClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoLimite() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.SaldoLimiteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaldoLimite' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.SaldoLimiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReceberCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ReceberClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ReceberCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ReceberClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecebidasCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RecebidasClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecebidasCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RecebidasClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VencidasCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.VencidasClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VencidasCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.VencidasClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UltimaVendaCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.UltimaVendaClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UltimaVendaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.UltimaVendaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiaPagamentoCliente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DiaPagamentoClienteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DiaPagamentoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DiaPagamentoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoPrazoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.TipoPrazoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoPrazoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.TipoPrazoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.CaixaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.CaixaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsuarioCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.UsuarioClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsuarioCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.UsuarioClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividaCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.DividaClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DividaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.DividaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JurosCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.JurosClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JurosCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.JurosClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApagarCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.ApagarClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ApagarCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.ApagarClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecebimentoEmCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.RecebimentoEmClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecebimentoEmCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.RecebimentoEmClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmitirReciboCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.EmitirReciboClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmitirReciboCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.EmitirReciboClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.BancoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BancoCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.BancoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgenciaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_CLIENTE.AgenciaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AgenciaCliente' na tabela 'TAB_CLIENTE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_CLIENTE.AgenciaClienteColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
