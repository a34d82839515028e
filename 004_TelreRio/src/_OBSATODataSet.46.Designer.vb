Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EnderecoVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.EnderecoVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'EnderecoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.EnderecoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BairroVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.BairroVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'BairroVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.BairroVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CidadeVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.CidadeVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CidadeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.CidadeVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.UFVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UFVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.UFVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TelefoneVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TelefoneVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TelefoneVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TelefoneVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocRGVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.DocRGVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DocRGVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.DocRGVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ObsVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ObsVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ObsVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ObsVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TipoVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TipoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusVendaOrcPreVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.StatusVendaOrcPreVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'StatusVendaOrcPreVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.StatusVendaOrcPreVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HoraVenda() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.HoraVendaColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'HoraVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.HoraVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotalVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.SubTotalVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SubTotalVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.SubTotalVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescontoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.DescontoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescontoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.DescontoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcrescimoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.AcrescimoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AcrescimoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.AcrescimoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalComDescVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TotalComDescVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TotalComDescVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TotalComDescVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AVistaVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.AVistaVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AVistaVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.AVistaVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorPagoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ValorPagoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorPagoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ValorPagoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APrazoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.APrazoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'APrazoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.APrazoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrocoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TrocoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TrocoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TrocoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServicosVenda() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ServicosVendaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ServicosVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ServicosVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContratoFichaVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ContratoFichaVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ContratoFichaVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ContratoFichaVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AtendentesVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.AtendentesVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'AtendentesVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.AtendentesVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TributosVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TributosVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TributosVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TributosVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DescPercentualVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.DescPercentualVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'DescPercentualVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.DescPercentualVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CaixaVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.CaixaVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'CaixaVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.CaixaVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UsuarioVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.UsuarioVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'UsuarioVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.UsuarioVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelasVendas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ParcelasVendasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ParcelasVendas' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ParcelasVendasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormasPagVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.FormasPagVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'FormasPagVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.FormasPagVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImpostosVenda() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ImpostosVendaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImpostosVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ImpostosVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImagemCliVenda() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ImagemCliVendaColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ImagemCliVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ImagemCliVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PercComissaoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.PercComissaoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'PercComissaoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.PercComissaoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValorComissaoVenda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ValorComissaoVendaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ValorComissaoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ValorComissaoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoDePrazoVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.TipoDePrazoVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'TipoDePrazoVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.TipoDePrazoVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID_ChaveNFeVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ID_ChaveNFeVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ID_ChaveNFeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ID_ChaveNFeVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IndPagtoNFeVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.IndPagtoNFeVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'IndPagtoNFeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.IndPagtoNFeVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModNFeVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.ModNFeVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'ModNFeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.ModNFeVendaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SerieNFeVenda() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAB_VENDA.SerieNFeVendaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("O valor da coluna 'SerieNFeVenda' na tabela 'TAB_VENDA' é DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAB_VENDA.SerieNFeVendaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
