Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_ESTOQUERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarcaEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.MarcaEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MarcaEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.MarcaEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FornecedorEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.FornecedorEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FornecedorEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.FornecedorEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrupoEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.GrupoEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'GrupoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.GrupoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubGrupoEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SubGrupoEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SubGrupoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SubGrupoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCompPrincAtivoEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.BaseCompPrincAtivoEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BaseCompPrincAtivoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.BaseCompPrincAtivoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClasseEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.ClasseEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ClasseEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.ClasseEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FotoProdutoEstoque() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.FotoProdutoEstoqueColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FotoProdutoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.FotoProdutoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataCadastroInfEstoque() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.DataCadastroInfEstoqueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataCadastroInfEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.DataCadastroInfEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataUltimaSaidaInfEstoque() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.DataUltimaSaidaInfEstoqueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataUltimaSaidaInfEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.DataUltimaSaidaInfEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataValidadeInfEstoque() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.DataValidadeInfEstoqueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataValidadeInfEstoque' na tabela 'TAB_ESTOQUE' é DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.DataValidadeInfEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuantidadeCompraInfEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.QuantidadeCompraInfEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QuantidadeCompraInfEstoque' na tabela 'TAB_ESTOQUE' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.QuantidadeCompraInfEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MediaSaidaDiaInfEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.MediaSaidaDiaInfEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'MediaSaidaDiaInfEstoque' na tabela 'TAB_ESTOQUE' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.MediaSaidaDiaInfEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecoCompraInfEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrecoCompraInfEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrecoCompraInfEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrecoCompraInfEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataAlteracaoInfEstoque() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.DataAlteracaoInfEstoqueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DataAlteracaoInfEstoque' na tabela 'TAB_ESTOQUE' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.DataAlteracaoInfEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UltimoUsuarioInfEstoque() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.UltimoUsuarioInfEstoqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UltimoUsuarioInfEstoque' na tabela 'TAB_ESTOQUE' é DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.UltimoUsuarioInfEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdMinimaEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.QtdMinimaEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QtdMinimaEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.QtdMinimaEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoQtdEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SaldoQtdEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaldoQtdEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SaldoQtdEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdDepositoEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.QtdDepositoEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QtdDepositoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.QtdDepositoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QtdCompraEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.QtdCompraEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'QtdCompraEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.QtdCompraEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoQtdTotalEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SaldoQtdTotalEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaldoQtdTotalEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SaldoQtdTotalEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldoQtdFiscalEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.SaldoQtdFiscalEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaldoQtdFiscalEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.SaldoQtdFiscalEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrCustoEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrCustoEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrCustoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrCustoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrCustoAtacadoEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrCustoAtacadoEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrCustoAtacadoEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrCustoAtacadoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrCustoMedioEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrCustoMedioEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrCustoMedioEstoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrCustoMedioEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrCustoMedioAtacadoEstoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrCustoMedioAtacadoEstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrCustoMedioAtacadoEstoque' na tabela 'TAB_ESTOQUE' é DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrCustoMedioAtacadoEstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem1Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem1EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem1Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem1EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem2Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem2EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem2Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem2EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem3Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem3EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem3Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem3EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercMargem4Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PercMargem4EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercMargem4Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PercMargem4EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaVarejo1Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaVarejo1EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaVarejo1Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaVarejo1EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaVarejo2Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaVarejo2EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaVarejo2Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaVarejo2EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaVarejo3Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaVarejo3EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaVarejo3Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaVarejo3EstoqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrVendaVarejo4Estoque() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_ESTOQUE.PrVendaVarejo4EstoqueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PrVendaVarejo4Estoque' na tabela 'TAB_ESTOQUE' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_ESTOQUE.PrVendaVarejo4EstoqueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
