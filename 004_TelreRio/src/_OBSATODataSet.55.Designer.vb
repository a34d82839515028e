Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_CAIXA1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNrAberturaCaixa1Null() As Boolean
            Return Me.IsNull(Me.tableTAB_CAIXA1.NrAberturaCaixa1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNrAberturaCaixa1Null()
            Me(Me.tableTAB_CAIXA1.NrAberturaCaixa1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class IBPTAX_NFeRow
        Inherits Global.System.Data.DataRow
        
        Private tableIBPTAX_NFe As IBPTAX_NFeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIBPTAX_NFe = CType(Me.Table,IBPTAX_NFeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Codigo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.CodigoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Codigo' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.CodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.ExColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Ex' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.ExColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Tipo' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.TipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Descricao() As String
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.DescricaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Descricao' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.DescricaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NacionalFederal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.NacionalFederalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'NacionalFederal' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.NacionalFederalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImportadosFederal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.ImportadosFederalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImportadosFederal' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.ImportadosFederalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Estadual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.EstadualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Estadual' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.EstadualColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Municipal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.MunicipalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Municipal' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.MunicipalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VigenciaInicio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.VigenciaInicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VigenciaInicio' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.VigenciaInicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VigenciaFim() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.VigenciaFimColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'VigenciaFim' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.VigenciaFimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Chave() As String
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.ChaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Chave' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.ChaveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Versao() As String
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.VersaoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Versao' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.VersaoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fonte() As String
            Get
                Try 
                    Return CType(Me(Me.tableIBPTAX_NFe.FonteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'Fonte' na tabela 'IBPTAX_NFe' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIBPTAX_NFe.FonteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.CodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodigoNull()
            Me(Me.tableIBPTAX_NFe.CodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.ExColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExNull()
            Me(Me.tableIBPTAX_NFe.ExColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipoNull()
            Me(Me.tableIBPTAX_NFe.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescricaoNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.DescricaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescricaoNull()
            Me(Me.tableIBPTAX_NFe.DescricaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNacionalFederalNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.NacionalFederalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNacionalFederalNull()
            Me(Me.tableIBPTAX_NFe.NacionalFederalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsImportadosFederalNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.ImportadosFederalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetImportadosFederalNull()
            Me(Me.tableIBPTAX_NFe.ImportadosFederalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEstadualNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.EstadualColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEstadualNull()
            Me(Me.tableIBPTAX_NFe.EstadualColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMunicipalNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.MunicipalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMunicipalNull()
            Me(Me.tableIBPTAX_NFe.MunicipalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVigenciaInicioNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.VigenciaInicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVigenciaInicioNull()
            Me(Me.tableIBPTAX_NFe.VigenciaInicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVigenciaFimNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.VigenciaFimColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVigenciaFimNull()
            Me(Me.tableIBPTAX_NFe.VigenciaFimColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsChaveNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.ChaveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetChaveNull()
            Me(Me.tableIBPTAX_NFe.ChaveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVersaoNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.VersaoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVersaoNull()
            Me(Me.tableIBPTAX_NFe.VersaoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFonteNull() As Boolean
            Return Me.IsNull(Me.tableIBPTAX_NFe.FonteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFonteNull()
            Me(Me.tableIBPTAX_NFe.FonteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TAB_FORMA_PAG_RECRow
        Inherits Global.System.Data.DataRow
        
        Private tableTAB_FORMA_PAG_REC As TAB_FORMA_PAG_RECDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAB_FORMA_PAG_REC = CType(Me.Table,TAB_FORMA_PAG_RECDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ControlePagRec() As Integer
            Get
                Return CType(Me(Me.tableTAB_FORMA_PAG_REC.ControlePagRecColumn),Integer)
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.ControlePagRecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GerarConta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORMA_PAG_REC.GerarContaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'GerarConta' na tabela 'TAB_FORMA_PAG_REC' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.GerarContaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OcultaNaVenda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORMA_PAG_REC.OcultaNaVendaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OcultaNaVenda' na tabela 'TAB_FORMA_PAG_REC' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.OcultaNaVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OcultaNaCompra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORMA_PAG_REC.OcultaNaCompraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'OcultaNaCompra' na tabela 'TAB_FORMA_PAG_REC' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.OcultaNaCompraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescricaoFormaPag() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORMA_PAG_REC.DescricaoFormaPagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescricaoFormaPag' na tabela 'TAB_FORMA_PAG_REC' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.DescricaoFormaPagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoFormaPag() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORMA_PAG_REC.DescontoFormaPagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoFormaPag' na tabela 'TAB_FORMA_PAG_REC' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.DescontoFormaPagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntradasResumoCx() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORMA_PAG_REC.EntradasResumoCxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EntradasResumoCx' na tabela 'TAB_FORMA_PAG_REC' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.EntradasResumoCxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaidasResumoCx() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORMA_PAG_REC.SaidasResumoCxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaidasResumoCx' na tabela 'TAB_FORMA_PAG_REC' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.SaidasResumoCxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaldosResumoCx() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORMA_PAG_REC.SaldosResumoCxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SaldosResumoCx' na tabela 'TAB_FORMA_PAG_REC' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.SaldosResumoCxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotaisPrazoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_FORMA_PAG_REC.TotaisPrazoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TotaisPrazoVenda' na tabela 'TAB_FORMA_PAG_REC' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_FORMA_PAG_REC.TotaisPrazoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGerarContaNull() As Boolean
            Return Me.IsNull(Me.tableTAB_FORMA_PAG_REC.GerarContaColumn)
        End Function
        
    End Class
    
End Class
