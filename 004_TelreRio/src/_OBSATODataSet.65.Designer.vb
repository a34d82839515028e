Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_PAGARRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataEmissaoPagar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DataEmissaoPagarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataEmissaoPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DataEmissaoPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FornEmpresaPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.FornEmpresaPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FornEmpresaPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.FornEmpresaPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroDocPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.NumeroDocPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NumeroDocPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.NumeroDocPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelaPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.ParcelaPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ParcelaPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.ParcelaPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VencimentoPagar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.VencimentoPagarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VencimentoPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.VencimentoPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiasPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DiasPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DiasPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DiasPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.ValorPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.ValorPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalPagoPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.TotalPagoPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TotalPagoPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.TotalPagoPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorDividaPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.ValorDividaPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorDividaPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.ValorDividaPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JurosPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.JurosPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'JurosPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.JurosPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcrescimoPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.AcrescimoPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcrescimoPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.AcrescimoPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DescontoPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DescontoPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoPercPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DescontoPercPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoPercPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DescontoPercPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorApagarPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.ValorApagarPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorApagarPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.ValorApagarPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDocPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.TipoDocPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoDocPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.TipoDocPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HaverPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.HaverPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'HaverPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.HaverPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CobrancaPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.CobrancaPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CobrancaPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.CobrancaPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoMaxValorPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DescontoMaxValorPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoMaxValorPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DescontoMaxValorPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoMaxPercPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DescontoMaxPercPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoMaxPercPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DescontoMaxPercPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VendedorPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.VendedorPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VendedorPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.VendedorPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorFaturaPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.ValorFaturaPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorFaturaPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.ValorFaturaPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.CaixaPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.CaixaPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsuarioPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.UsuarioPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsuarioPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.UsuarioPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComputadorPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.ComputadorPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComputadorPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.ComputadorPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataPagamentoPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DataPagamentoPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataPagamentoPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DataPagamentoPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecebimentoEmPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.RecebimentoEmPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'RecebimentoEmPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.RecebimentoEmPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComissaoPagar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.ComissaoPagarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ComissaoPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.ComissaoPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusPagar() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.StatusPagarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'StatusPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.StatusPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtDeposito1Pagar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DtDeposito1PagarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtDeposito1Pagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DtDeposito1PagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtDeposito2Pagar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DtDeposito2PagarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtDeposito2Pagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DtDeposito2PagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtCompensaPagar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DtCompensaPagarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtCompensaPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DtCompensaPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtDevolucao1Pagar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DtDevolucao1PagarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtDevolucao1Pagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DtDevolucao1PagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtDevolucao2Pagar() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.DtDevolucao2PagarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtDevolucao2Pagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.DtDevolucao2PagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NrGrupoPagar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.NrGrupoPagarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NrGrupoPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.NrGrupoPagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NrCotaPagar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_PAGAR.NrCotaPagarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NrCotaPagar' na tabela 'TAB_PAGAR' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_PAGAR.NrCotaPagarColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
