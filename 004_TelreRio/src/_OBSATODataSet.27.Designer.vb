Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TAB_FORNECEDORDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_FORNECEDORRow)
        
        Private columnControleFor As Global.System.Data.DataColumn
        
        Private columnCodigoFor As Global.System.Data.DataColumn
        
        Private columnEmpresaFor As Global.System.Data.DataColumn
        
        Private columnContatoFor As Global.System.Data.DataColumn
        
        Private columnEnderecoFor As Global.System.Data.DataColumn
        
        Private columnBairroFor As Global.System.Data.DataColumn
        
        Private columnCidadeFor As Global.System.Data.DataColumn
        
        Private columnEstadoFor As Global.System.Data.DataColumn
        
        Private columnCEPFor As Global.System.Data.DataColumn
        
        Private columnTelefoneFor As Global.System.Data.DataColumn
        
        Private columnFaxFor As Global.System.Data.DataColumn
        
        Private columnRefBanFor As Global.System.Data.DataColumn
        
        Private columnCGCFor As Global.System.Data.DataColumn
        
        Private columnInscEstadFor As Global.System.Data.DataColumn
        
        Private columnDataFor As Global.System.Data.DataColumn
        
        Private columnObsFor As Global.System.Data.DataColumn
        
        Private columneMailFor As Global.System.Data.DataColumn
        
        Private columnFantasiaApelidoFor As Global.System.Data.DataColumn
        
        Private columnTipoFisicaFor As Global.System.Data.DataColumn
        
        Private columnUltimaCompraFor As Global.System.Data.DataColumn
        
        Private columnValorUltCompraFor As Global.System.Data.DataColumn
        
        Private columnDiaPagamentoFor As Global.System.Data.DataColumn
        
        Private columnTipoPrazoFor As Global.System.Data.DataColumn
        
        Private columnCodMunicipioFor As Global.System.Data.DataColumn
        
        Private columnPlacaFor As Global.System.Data.DataColumn
        
        Private columnPlacaUFFor As Global.System.Data.DataColumn
        
        Private columnANTTFor As Global.System.Data.DataColumn
        
        Private columnNumeroFor As Global.System.Data.DataColumn
        
        Private columnCodPaisFor As Global.System.Data.DataColumn
        
        Private columnCelularFor As Global.System.Data.DataColumn
        
        Private columnCelular2For As Global.System.Data.DataColumn
        
        Private columnContato2For As Global.System.Data.DataColumn
        
        Private columnWebSiteFor As Global.System.Data.DataColumn
        
        Private columnNomeFor As Global.System.Data.DataColumn
        
        Private columnLimiteFor As Global.System.Data.DataColumn
        
        Private columnSaldoLimiteFor As Global.System.Data.DataColumn
        
        Private columnApagarFor As Global.System.Data.DataColumn
        
        Private columnPagasFor As Global.System.Data.DataColumn
        
        Private columnVencidasFor As Global.System.Data.DataColumn
        
        Private columnCaixaFor As Global.System.Data.DataColumn
        
        Private columnUsuarioFor As Global.System.Data.DataColumn
        
        Private columnDividaFor As Global.System.Data.DataColumn
        
        Private columnJurosFor As Global.System.Data.DataColumn
        
        Private columnApagarPagarFor As Global.System.Data.DataColumn
        
        Private columnNaoSelecFor As Global.System.Data.DataColumn
        
        Private columnDividaSelectFor As Global.System.Data.DataColumn
        
        Private columnJurosSelectFor As Global.System.Data.DataColumn
        
        Private columnAbatJurosSelectFor As Global.System.Data.DataColumn
        
        Private columnSubTotalSelecFor As Global.System.Data.DataColumn
        
        Private columnDescSelectFor As Global.System.Data.DataColumn
        
        Private columnAcrescSelecFor As Global.System.Data.DataColumn
        
        Private columnPagamentoEmFor As Global.System.Data.DataColumn
        
        Private columnEmitirRecFor As Global.System.Data.DataColumn
        
        Private columnBancoFor As Global.System.Data.DataColumn
        
        Private columnAgenciaFor As Global.System.Data.DataColumn
        
        Private columnContaFor As Global.System.Data.DataColumn
        
        Private columnNchequeFor As Global.System.Data.DataColumn
        
        Private columnEmitenteFor As Global.System.Data.DataColumn
        
        Private columnDepositoFor As Global.System.Data.DataColumn
        
        Private columnDevolucao1for As Global.System.Data.DataColumn
        
        Private columnDevolucao2for As Global.System.Data.DataColumn
        
        Private columnRepresentacaoFor As Global.System.Data.DataColumn
        
        Private columnApagarSelecFor As Global.System.Data.DataColumn
        
        Private columnTrocoSelecFor As Global.System.Data.DataColumn
        
        Private columnImagemFor As Global.System.Data.DataColumn
        
        Private columnValorPagoSelecFor As Global.System.Data.DataColumn
        
        Private columnPedidoCompraFor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_FORNECEDOR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmpresaForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresaFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContatoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnderecoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnderecoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BairroForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CidadeForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidadeFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EstadoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CEPForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEPFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelefoneForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefoneFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaxForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefBanForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefBanFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CGCForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGCFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InscEstadForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInscEstadFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ObsForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property eMailForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FantasiaApelidoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFantasiaApelidoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoFisicaForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFisicaFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UltimaCompraForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimaCompraFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorUltCompraForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorUltCompraFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiaPagamentoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaPagamentoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoPrazoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrazoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodMunicipioForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodMunicipioFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlacaForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacaFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PlacaUFForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlacaUFFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ANTTForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnANTTFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodPaisForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPaisFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CelularForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelularFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Celular2ForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelular2For
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Contato2ForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContato2For
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WebSiteForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSiteFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimiteForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SaldoLimiteForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldoLimiteFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApagarForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApagarFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PagasForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagasFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VencidasForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVencidasFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaixaForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsuarioForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DividaForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDividaFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JurosForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJurosFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApagarPagarForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApagarPagarFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NaoSelecForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaoSelecFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DividaSelectForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDividaSelectFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JurosSelectForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJurosSelectFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AbatJurosSelectForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbatJurosSelectFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubTotalSelecForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalSelecFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescSelectForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescSelectFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcrescSelecForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcrescSelecFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PagamentoEmForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagamentoEmFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmitirRecForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitirRecFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgenciaForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgenciaFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContaForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContaFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NchequeForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNchequeFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmitenteForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitenteFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DepositoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepositoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Devolucao1forColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevolucao1for
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Devolucao2forColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevolucao2for
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RepresentacaoForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentacaoFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ApagarSelecForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApagarSelecFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrocoSelecForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrocoSelecFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImagemForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagemFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorPagoSelecForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorPagoSelecFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedidoCompraForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoCompraFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_FORNECEDORRow
            Get
                Return CType(Me.Rows(index),TAB_FORNECEDORRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_FORNECEDORRowChanging As TAB_FORNECEDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_FORNECEDORRowChanged As TAB_FORNECEDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_FORNECEDORRowDeleting As TAB_FORNECEDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_FORNECEDORRowDeleted As TAB_FORNECEDORRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_FORNECEDORRow(ByVal row As TAB_FORNECEDORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_FORNECEDORRow( _
                    ByVal CodigoFor As String,  _
                    ByVal EmpresaFor As String,  _
                    ByVal ContatoFor As String,  _
                    ByVal EnderecoFor As String,  _
                    ByVal BairroFor As String,  _
                    ByVal CidadeFor As String,  _
                    ByVal EstadoFor As String,  _
                    ByVal CEPFor As String,  _
                    ByVal TelefoneFor As String,  _
                    ByVal FaxFor As String,  _
                    ByVal RefBanFor As String,  _
                    ByVal CGCFor As String,  _
                    ByVal InscEstadFor As String,  _
                    ByVal DataFor As Date,  _
                    ByVal ObsFor As String,  _
                    ByVal eMailFor As String,  _
                    ByVal FantasiaApelidoFor As String,  _
                    ByVal TipoFisicaFor As Boolean,  _
                    ByVal UltimaCompraFor As Date,  _
                    ByVal ValorUltCompraFor As Double,  _
                    ByVal DiaPagamentoFor As Date,  _
                    ByVal TipoPrazoFor As String,  _
                    ByVal CodMunicipioFor As Integer,  _
                    ByVal PlacaFor As String,  _
                    ByVal PlacaUFFor As String,  _
                    ByVal ANTTFor As String,  _
                    ByVal NumeroFor As String,  _
                    ByVal CodPaisFor As Integer,  _
                    ByVal CelularFor As String,  _
                    ByVal Celular2For As String,  _
                    ByVal Contato2For As String,  _
                    ByVal WebSiteFor As String,  _
                    ByVal NomeFor As String,  _
                    ByVal LimiteFor As Double,  _
                    ByVal SaldoLimiteFor As Double,  _
                    ByVal ApagarFor As Double,  _
                    ByVal PagasFor As Double,  _
                    ByVal VencidasFor As Double,  _
                    ByVal CaixaFor As String,  _
                    ByVal UsuarioFor As String,  _
                    ByVal DividaFor As Double,  _
                    ByVal JurosFor As Double,  _
                    ByVal ApagarPagarFor As Double,  _
                    ByVal NaoSelecFor As Double,  _
                    ByVal DividaSelectFor As Double,  _
                    ByVal JurosSelectFor As Double,  _
                    ByVal AbatJurosSelectFor As Double,  _
                    ByVal SubTotalSelecFor As Double,  _
                    ByVal DescSelectFor As Double,  _
                    ByVal AcrescSelecFor As Double,  _
                    ByVal PagamentoEmFor As String,  _
                    ByVal EmitirRecFor As Boolean,  _
                    ByVal BancoFor As String,  _
                    ByVal AgenciaFor As String,  _
                    ByVal ContaFor As String,  _
                    ByVal NchequeFor As String,  _
                    ByVal EmitenteFor As String,  _
                    ByVal DepositoFor As String,  _
                    ByVal Devolucao1for As String,  _
                    ByVal Devolucao2for As String,  _
                    ByVal RepresentacaoFor As String,  _
                    ByVal ApagarSelecFor As Double,  _
                    ByVal TrocoSelecFor As Double,  _
                    ByVal ImagemFor As Double,  _
                    ByVal ValorPagoSelecFor As Double,  _
                    ByVal PedidoCompraFor As Integer) As TAB_FORNECEDORRow
            Dim rowTAB_FORNECEDORRow As TAB_FORNECEDORRow = CType(Me.NewRow,TAB_FORNECEDORRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodigoFor, EmpresaFor, ContatoFor, EnderecoFor, BairroFor, CidadeFor, EstadoFor, CEPFor, TelefoneFor, FaxFor, RefBanFor, CGCFor, InscEstadFor, DataFor, ObsFor, eMailFor, FantasiaApelidoFor, TipoFisicaFor, UltimaCompraFor, ValorUltCompraFor, DiaPagamentoFor, TipoPrazoFor, CodMunicipioFor, PlacaFor, PlacaUFFor, ANTTFor, NumeroFor, CodPaisFor, CelularFor, Celular2For, Contato2For, WebSiteFor, NomeFor, LimiteFor, SaldoLimiteFor, ApagarFor, PagasFor, VencidasFor, CaixaFor, UsuarioFor, DividaFor, JurosFor, ApagarPagarFor, NaoSelecFor, DividaSelectFor, JurosSelectFor, AbatJurosSelectFor, SubTotalSelecFor, DescSelectFor, AcrescSelecFor, PagamentoEmFor, EmitirRecFor, BancoFor, AgenciaFor, ContaFor, NchequeFor, EmitenteFor, DepositoFor, Devolucao1for, Devolucao2for, RepresentacaoFor, ApagarSelecFor, TrocoSelecFor, ImagemFor, ValorPagoSelecFor, PedidoCompraFor}
            rowTAB_FORNECEDORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_FORNECEDORRow)
            Return rowTAB_FORNECEDORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleFor(ByVal ControleFor As Integer) As TAB_FORNECEDORRow
            Return CType(Me.Rows.Find(New Object() {ControleFor}),TAB_FORNECEDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_FORNECEDORDataTable = CType(MyBase.Clone,TAB_FORNECEDORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_FORNECEDORDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleFor = MyBase.Columns("ControleFor")
            Me.columnCodigoFor = MyBase.Columns("CodigoFor")
            Me.columnEmpresaFor = MyBase.Columns("EmpresaFor")
            Me.columnContatoFor = MyBase.Columns("ContatoFor")
            Me.columnEnderecoFor = MyBase.Columns("EnderecoFor")
            Me.columnBairroFor = MyBase.Columns("BairroFor")
            Me.columnCidadeFor = MyBase.Columns("CidadeFor")
            Me.columnEstadoFor = MyBase.Columns("EstadoFor")
            Me.columnCEPFor = MyBase.Columns("CEPFor")
            Me.columnTelefoneFor = MyBase.Columns("TelefoneFor")
            Me.columnFaxFor = MyBase.Columns("FaxFor")
            Me.columnRefBanFor = MyBase.Columns("RefBanFor")
            Me.columnCGCFor = MyBase.Columns("CGCFor")
            Me.columnInscEstadFor = MyBase.Columns("InscEstadFor")
            Me.columnDataFor = MyBase.Columns("DataFor")
            Me.columnObsFor = MyBase.Columns("ObsFor")
            Me.columneMailFor = MyBase.Columns("eMailFor")
            Me.columnFantasiaApelidoFor = MyBase.Columns("FantasiaApelidoFor")
            Me.columnTipoFisicaFor = MyBase.Columns("TipoFisicaFor")
            Me.columnUltimaCompraFor = MyBase.Columns("UltimaCompraFor")
            Me.columnValorUltCompraFor = MyBase.Columns("ValorUltCompraFor")
            Me.columnDiaPagamentoFor = MyBase.Columns("DiaPagamentoFor")
            Me.columnTipoPrazoFor = MyBase.Columns("TipoPrazoFor")
            Me.columnCodMunicipioFor = MyBase.Columns("CodMunicipioFor")
            Me.columnPlacaFor = MyBase.Columns("PlacaFor")
            Me.columnPlacaUFFor = MyBase.Columns("PlacaUFFor")
            Me.columnANTTFor = MyBase.Columns("ANTTFor")
            Me.columnNumeroFor = MyBase.Columns("NumeroFor")
            Me.columnCodPaisFor = MyBase.Columns("CodPaisFor")
            Me.columnCelularFor = MyBase.Columns("CelularFor")
            Me.columnCelular2For = MyBase.Columns("Celular2For")
            Me.columnContato2For = MyBase.Columns("Contato2For")
            Me.columnWebSiteFor = MyBase.Columns("WebSiteFor")
            Me.columnNomeFor = MyBase.Columns("NomeFor")
            Me.columnLimiteFor = MyBase.Columns("LimiteFor")
            Me.columnSaldoLimiteFor = MyBase.Columns("SaldoLimiteFor")
            Me.columnApagarFor = MyBase.Columns("ApagarFor")
            Me.columnPagasFor = MyBase.Columns("PagasFor")
            Me.columnVencidasFor = MyBase.Columns("VencidasFor")
            Me.columnCaixaFor = MyBase.Columns("CaixaFor")
            Me.columnUsuarioFor = MyBase.Columns("UsuarioFor")
            Me.columnDividaFor = MyBase.Columns("DividaFor")
            Me.columnJurosFor = MyBase.Columns("JurosFor")
            Me.columnApagarPagarFor = MyBase.Columns("ApagarPagarFor")
            Me.columnNaoSelecFor = MyBase.Columns("NaoSelecFor")
            Me.columnDividaSelectFor = MyBase.Columns("DividaSelectFor")
            Me.columnJurosSelectFor = MyBase.Columns("JurosSelectFor")
            Me.columnAbatJurosSelectFor = MyBase.Columns("AbatJurosSelectFor")
            Me.columnSubTotalSelecFor = MyBase.Columns("SubTotalSelecFor")
            Me.columnDescSelectFor = MyBase.Columns("DescSelectFor")
            Me.columnAcrescSelecFor = MyBase.Columns("AcrescSelecFor")
            Me.columnPagamentoEmFor = MyBase.Columns("PagamentoEmFor")
            Me.columnEmitirRecFor = MyBase.Columns("EmitirRecFor")
            Me.columnBancoFor = MyBase.Columns("BancoFor")
            Me.columnAgenciaFor = MyBase.Columns("AgenciaFor")
            Me.columnContaFor = MyBase.Columns("ContaFor")
            Me.columnNchequeFor = MyBase.Columns("NchequeFor")
            Me.columnEmitenteFor = MyBase.Columns("EmitenteFor")
            Me.columnDepositoFor = MyBase.Columns("DepositoFor")
            Me.columnDevolucao1for = MyBase.Columns("Devolucao1for")
            Me.columnDevolucao2for = MyBase.Columns("Devolucao2for")
            Me.columnRepresentacaoFor = MyBase.Columns("RepresentacaoFor")
            Me.columnApagarSelecFor = MyBase.Columns("ApagarSelecFor")
            Me.columnTrocoSelecFor = MyBase.Columns("TrocoSelecFor")
            Me.columnImagemFor = MyBase.Columns("ImagemFor")
            Me.columnValorPagoSelecFor = MyBase.Columns("ValorPagoSelecFor")
            Me.columnPedidoCompraFor = MyBase.Columns("PedidoCompraFor")
        End Sub
        
    End Class
    
End Class
