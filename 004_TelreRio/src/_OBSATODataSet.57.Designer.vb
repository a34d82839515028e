Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_RECEBERRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.StatusReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'StatusReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.StatusReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtDeposito1Receber() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DtDeposito1ReceberColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtDeposito1Receber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DtDeposito1ReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtDeposito2Receber() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DtDeposito2ReceberColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtDeposito2Receber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DtDeposito2ReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtCompensaReceber() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DtCompensaReceberColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtCompensaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DtCompensaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtDevolucao1Receber() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DtDevolucao1ReceberColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtDevolucao1Receber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DtDevolucao1ReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DtDevolucao2Receber() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DtDevolucao2ReceberColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DtDevolucao2Receber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DtDevolucao2ReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NrGrupoReceber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.NrGrupoReceberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NrGrupoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.NrGrupoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NrCotaReceber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.NrCotaReceberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NrCotaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.NrCotaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContratoReceber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ContratoReceberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContratoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ContratoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContaReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ContaReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ContaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodBancoReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.CodBancoReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodBancoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.CodBancoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BancoReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.BancoReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BancoReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.BancoReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgenciaReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.AgenciaReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AgenciaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.AgenciaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContaBancReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ContaBancReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContaBancReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ContaBancReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nChequeReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.nChequeReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'nChequeReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.nChequeReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmitenteReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.EmitenteReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EmitenteReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.EmitenteReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ObsCheque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ObsChequeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ObsCheque' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ObsChequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataCobraReceber() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DataCobraReceberColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataCobraReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DataCobraReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoCobranca() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.TipoCobrancaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoCobranca' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.TipoCobrancaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrigemReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.OrigemReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OrigemReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.OrigemReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividaReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.DividaReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DividaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.DividaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PedidoVendaReceber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.PedidoVendaReceberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PedidoVendaReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.PedidoVendaReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MesesAtrazadosReceber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.MesesAtrazadosReceberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MesesAtrazadosReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.MesesAtrazadosReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quitada() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.QuitadaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Quitada' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.QuitadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControleClienteReceber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.ControleClienteReceberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ControleClienteReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.ControleClienteReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodClienteReceber() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_RECEBER.CodClienteReceberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CodClienteReceber' na tabela 'TAB_RECEBER' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_RECEBER.CodClienteReceberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataEmissaoReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.DataEmissaoReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataEmissaoReceberNull()
            Me(Me.tableTAB_RECEBER.DataEmissaoReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClienteReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.ClienteReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClienteReceberNull()
            Me(Me.tableTAB_RECEBER.ClienteReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroDocReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.NumeroDocReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroDocReceberNull()
            Me(Me.tableTAB_RECEBER.NumeroDocReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParcelaReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.ParcelaReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParcelaReceberNull()
            Me(Me.tableTAB_RECEBER.ParcelaReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVencimentoReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.VencimentoReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVencimentoReceberNull()
            Me(Me.tableTAB_RECEBER.VencimentoReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDiasReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.DiasReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDiasReceberNull()
            Me(Me.tableTAB_RECEBER.DiasReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.ValorReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorReceberNull()
            Me(Me.tableTAB_RECEBER.ValorReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalPagoReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.TotalPagoReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalPagoReceberNull()
            Me(Me.tableTAB_RECEBER.TotalPagoReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValorDividaReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.ValorDividaReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValorDividaReceberNull()
            Me(Me.tableTAB_RECEBER.ValorDividaReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJurosReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.JurosReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJurosReceberNull()
            Me(Me.tableTAB_RECEBER.JurosReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcrescimoReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.AcrescimoReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcrescimoReceberNull()
            Me(Me.tableTAB_RECEBER.AcrescimoReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescontoReceberNull() As Boolean
            Return Me.IsNull(Me.tableTAB_RECEBER.DescontoReceberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescontoReceberNull()
            Me(Me.tableTAB_RECEBER.DescontoReceberColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
