Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_FORNECEDORRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoLimiteFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.SaldoLimiteForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaldoLimiteFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.SaldoLimiteForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApagarFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ApagarForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ApagarFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ApagarForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PagasFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.PagasForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PagasFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.PagasForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VencidasFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.VencidasForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VencidasFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.VencidasForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.CaixaForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.CaixaForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsuarioFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.UsuarioForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsuarioFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.UsuarioForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividaFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.DividaForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DividaFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.DividaForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JurosFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.JurosForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JurosFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.JurosForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApagarPagarFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ApagarPagarForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ApagarPagarFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ApagarPagarForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NaoSelecFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.NaoSelecForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NaoSelecFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.NaoSelecForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividaSelectFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.DividaSelectForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DividaSelectFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.DividaSelectForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JurosSelectFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.JurosSelectForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JurosSelectFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.JurosSelectForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AbatJurosSelectFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.AbatJurosSelectForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AbatJurosSelectFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.AbatJurosSelectForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotalSelecFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.SubTotalSelecForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SubTotalSelecFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.SubTotalSelecForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescSelectFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.DescSelectForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescSelectFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.DescSelectForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcrescSelecFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.AcrescSelecForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcrescSelecFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.AcrescSelecForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PagamentoEmFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.PagamentoEmForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PagamentoEmFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.PagamentoEmForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmitirRecFor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.EmitirRecForColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmitirRecFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.EmitirRecForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancoFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.BancoForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BancoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.BancoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgenciaFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.AgenciaForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AgenciaFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.AgenciaForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContaFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ContaForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContaFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ContaForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NchequeFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.NchequeForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NchequeFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.NchequeForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmitenteFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.EmitenteForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmitenteFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.EmitenteForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DepositoFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.DepositoForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DepositoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.DepositoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Devolucao1for() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.Devolucao1forColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Devolucao1for' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.Devolucao1forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Devolucao2for() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.Devolucao2forColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Devolucao2for' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.Devolucao2forColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RepresentacaoFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.RepresentacaoForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RepresentacaoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.RepresentacaoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApagarSelecFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ApagarSelecForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ApagarSelecFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ApagarSelecForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrocoSelecFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.TrocoSelecForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TrocoSelecFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.TrocoSelecForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImagemFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ImagemForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImagemFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ImagemForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorPagoSelecFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ValorPagoSelecForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorPagoSelecFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ValorPagoSelecForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedidoCompraFor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.PedidoCompraForColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PedidoCompraFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.PedidoCompraForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoForNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORNECEDOR.CodigoForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoForNull()
            Me(Me.tableTAB_FORNECEDOR.CodigoForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmpresaForNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORNECEDOR.EmpresaForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmpresaForNull()
            Me(Me.tableTAB_FORNECEDOR.EmpresaForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContatoForNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORNECEDOR.ContatoForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContatoForNull()
            Me(Me.tableTAB_FORNECEDOR.ContatoForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEnderecoForNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORNECEDOR.EnderecoForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEnderecoForNull()
            Me(Me.tableTAB_FORNECEDOR.EnderecoForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBairroForNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORNECEDOR.BairroForColumn)
        End Function
        
    End Class
    
End Class
