Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_PRODUTOS_SUBSTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNCMSTNull()
            Me(Me.tableTAB_PRODUTOS_SUBST.NCMSTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAB_FORNECEDORRow
        Inherits Global.System.Data.DataRow
        
        Private tableTAB_FORNECEDOR As TAB_FORNECEDORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAB_FORNECEDOR = CType(Me.Table,TAB_FORNECEDORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleFor() As Integer
            Get
                Return CType(Me(Me.tableTAB_FORNECEDOR.ControleForColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ControleForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodigoFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.CodigoForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodigoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.CodigoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmpresaFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.EmpresaForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmpresaFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.EmpresaForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContatoFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ContatoForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContatoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ContatoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnderecoFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.EnderecoForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EnderecoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.EnderecoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BairroFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.BairroForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BairroFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.BairroForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CidadeFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.CidadeForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CidadeFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.CidadeForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EstadoFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.EstadoForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EstadoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.EstadoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CEPFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.CEPForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CEPFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.CEPForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TelefoneFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.TelefoneForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TelefoneFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.TelefoneForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaxFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.FaxForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FaxFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.FaxForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefBanFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.RefBanForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RefBanFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.RefBanForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CGCFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.CGCForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CGCFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.CGCForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InscEstadFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.InscEstadForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'InscEstadFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.InscEstadForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataFor() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.DataForColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.DataForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ObsFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ObsForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ObsFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ObsForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property eMailFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.eMailForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'eMailFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.eMailForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FantasiaApelidoFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.FantasiaApelidoForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FantasiaApelidoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.FantasiaApelidoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoFisicaFor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.TipoFisicaForColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoFisicaFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.TipoFisicaForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UltimaCompraFor() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.UltimaCompraForColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UltimaCompraFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.UltimaCompraForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorUltCompraFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ValorUltCompraForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorUltCompraFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ValorUltCompraForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiaPagamentoFor() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.DiaPagamentoForColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DiaPagamentoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.DiaPagamentoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoPrazoFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.TipoPrazoForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoPrazoFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.TipoPrazoForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMunicipioFor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.CodMunicipioForColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodMunicipioFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.CodMunicipioForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlacaFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.PlacaForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PlacaFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.PlacaForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlacaUFFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.PlacaUFForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PlacaUFFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.PlacaUFForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANTTFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.ANTTForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ANTTFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.ANTTForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.NumeroForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.NumeroForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodPaisFor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.CodPaisForColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodPaisFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.CodPaisForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CelularFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.CelularForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CelularFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.CelularForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Celular2For() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.Celular2ForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Celular2For' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.Celular2ForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Contato2For() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.Contato2ForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Contato2For' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.Contato2ForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WebSiteFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.WebSiteForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'WebSiteFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.WebSiteForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomeFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.NomeForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NomeFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.NomeForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimiteFor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORNECEDOR.LimiteForColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'LimiteFor' na tabela 'TAB_FORNECEDOR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORNECEDOR.LimiteForColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
