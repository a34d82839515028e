Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_USUARIOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataAcessoUlt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.DataAcessoUltColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataAcessoUlt' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.DataAcessoUltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraAcessoUlt() As Global.System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.HoraAcessoUltColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'HoraAcessoUlt' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.HoraAcessoUltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoEmpresa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoEmpresaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoEmpresa' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoEmpresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoFornecedor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoFornecedorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoFornecedor' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoFornecedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoClientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoClientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoClientes' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoClientesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoCompras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoCompras' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoComprasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoEstoque() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoEstoqueColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoEstoque' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoVendas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoVendasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoVendas' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoVendasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoReceber() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoReceberColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoReceber' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoPagar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoPagarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoPagar' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoConfig() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoConfigColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoConfig' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoConfigColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoLogin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoLoginColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoLogin' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoCaixa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoCaixaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoCaixa' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoCaixaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoWeb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoWebColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoWeb' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoAjuda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoAjudaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoAjuda' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoAjudaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoSair() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoSairColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoSair' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoSairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoAtualizarSistema() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoAtualizarSistemaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoAtualizarSistema' na tabela 'TAB_USUARIOS' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoAtualizarSistemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoLogAcessos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoLogAcessosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoLogAcessos' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoLogAcessosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcessoCadVendedores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.AcessoCadVendedoresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcessoCadVendedores' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.AcessoCadVendedoresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarcarTodos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.MarcarTodosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MarcarTodos' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.MarcarTodosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DesmarcarTodos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.DesmarcarTodosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DesmarcarTodos' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.DesmarcarTodosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaUsuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_USUARIOS.CaixaUsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaUsuario' na tabela 'TAB_USUARIOS' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_USUARIOS.CaixaUsuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNivelNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.NivelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNivelNull()
            Me(Me.tableTAB_USUARIOS.NivelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.UsuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUsuarioNull()
            Me(Me.tableTAB_USUARIOS.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSenhaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.SenhaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSenhaNull()
            Me(Me.tableTAB_USUARIOS.SenhaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImagemNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.ImagemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImagemNull()
            Me(Me.tableTAB_USUARIOS.ImagemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataAcessoUltNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.DataAcessoUltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataAcessoUltNull()
            Me(Me.tableTAB_USUARIOS.DataAcessoUltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHoraAcessoUltNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.HoraAcessoUltColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHoraAcessoUltNull()
            Me(Me.tableTAB_USUARIOS.HoraAcessoUltColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoEmpresaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoEmpresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoEmpresaNull()
            Me(Me.tableTAB_USUARIOS.AcessoEmpresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoFornecedorNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoFornecedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoFornecedorNull()
            Me(Me.tableTAB_USUARIOS.AcessoFornecedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoClientesNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoClientesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoClientesNull()
            Me(Me.tableTAB_USUARIOS.AcessoClientesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoComprasNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoComprasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoComprasNull()
            Me(Me.tableTAB_USUARIOS.AcessoComprasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoEstoqueNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoEstoqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoEstoqueNull()
            Me(Me.tableTAB_USUARIOS.AcessoEstoqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoVendasNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoVendasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoVendasNull()
            Me(Me.tableTAB_USUARIOS.AcessoVendasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoReceberNull()
            Me(Me.tableTAB_USUARIOS.AcessoReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoPagarNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoPagarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoPagarNull()
            Me(Me.tableTAB_USUARIOS.AcessoPagarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoConfigNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoConfigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoConfigNull()
            Me(Me.tableTAB_USUARIOS.AcessoConfigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcessoLoginNull() As Boolean
            Return Me.IsNull(Me.tableTAB_USUARIOS.AcessoLoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcessoLoginNull()
            Me(Me.tableTAB_USUARIOS.AcessoLoginColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
