Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_RECEBERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_RECEBERRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nChequeReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnChequeReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmitenteReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitenteReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ObsChequeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsCheque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCobraReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCobraReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoCobrancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCobranca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrigemReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigemReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DividaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDividaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedidoVendaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoVendaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MesesAtrazadosReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesesAtrazadosReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuitadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuitada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleClienteReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleClienteReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodClienteReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodClienteReceber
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_RECEBERRow
            Get
                Return CType(Me.Rows(index),TAB_RECEBERRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_RECEBERRowChanging As TAB_RECEBERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_RECEBERRowChanged As TAB_RECEBERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_RECEBERRowDeleting As TAB_RECEBERRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_RECEBERRowDeleted As TAB_RECEBERRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_RECEBERRow(ByVal row As TAB_RECEBERRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_RECEBERRow( _
                    ByVal DataEmissaoReceber As Date,  _
                    ByVal ClienteReceber As String,  _
                    ByVal NumeroDocReceber As String,  _
                    ByVal ParcelaReceber As String,  _
                    ByVal VencimentoReceber As Date,  _
                    ByVal DiasReceber As Integer,  _
                    ByVal ValorReceber As Double,  _
                    ByVal TotalPagoReceber As Double,  _
                    ByVal ValorDividaReceber As Double,  _
                    ByVal JurosReceber As Double,  _
                    ByVal AcrescimoReceber As Double,  _
                    ByVal DescontoReceber As Double,  _
                    ByVal DescontoPercReceber As Double,  _
                    ByVal ValorApagarReceber As Double,  _
                    ByVal TipoDocReceber As String,  _
                    ByVal HaverReceber As Double,  _
                    ByVal CobrancaReceber As String,  _
                    ByVal DescontoMaxValorReceber As Double,  _
                    ByVal DescontoMaxPercReceber As Double,  _
                    ByVal VendedorReceber As String,  _
                    ByVal ValorFaturaReceber As Double,  _
                    ByVal CaixaReceber As String,  _
                    ByVal UsuarioReceber As String,  _
                    ByVal ComputadorReceber As String,  _
                    ByVal DataPagamentoReceber As String,  _
                    ByVal RecebimentoEmReceber As String,  _
                    ByVal ComissaoReceber As Double,  _
                    ByVal StatusReceber As String,  _
                    ByVal DtDeposito1Receber As Date,  _
                    ByVal DtDeposito2Receber As Date,  _
                    ByVal DtCompensaReceber As Date,  _
                    ByVal DtDevolucao1Receber As Date,  _
                    ByVal DtDevolucao2Receber As Date,  _
                    ByVal NrGrupoReceber As Integer,  _
                    ByVal NrCotaReceber As Integer,  _
                    ByVal ContratoReceber As Integer,  _
                    ByVal ContaReceber As String,  _
                    ByVal CodBancoReceber As String,  _
                    ByVal BancoReceber As String,  _
                    ByVal AgenciaReceber As String,  _
                    ByVal ContaBancReceber As String,  _
                    ByVal nChequeReceber As String,  _
                    ByVal EmitenteReceber As String,  _
                    ByVal ObsCheque As String,  _
                    ByVal DataCobraReceber As Date,  _
                    ByVal TipoCobranca As String,  _
                    ByVal OrigemReceber As String,  _
                    ByVal DividaReceber As String,  _
                    ByVal PedidoVendaReceber As Integer,  _
                    ByVal MesesAtrazadosReceber As Double,  _
                    ByVal Quitada As Boolean,  _
                    ByVal ControleClienteReceber As Integer,  _
                    ByVal CodClienteReceber As String) As TAB_RECEBERRow
            Dim rowTAB_RECEBERRow As TAB_RECEBERRow = CType(Me.NewRow,TAB_RECEBERRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DataEmissaoReceber, ClienteReceber, NumeroDocReceber, ParcelaReceber, VencimentoReceber, DiasReceber, ValorReceber, TotalPagoReceber, ValorDividaReceber, JurosReceber, AcrescimoReceber, DescontoReceber, DescontoPercReceber, ValorApagarReceber, TipoDocReceber, HaverReceber, CobrancaReceber, DescontoMaxValorReceber, DescontoMaxPercReceber, VendedorReceber, ValorFaturaReceber, CaixaReceber, UsuarioReceber, ComputadorReceber, DataPagamentoReceber, RecebimentoEmReceber, ComissaoReceber, StatusReceber, DtDeposito1Receber, DtDeposito2Receber, DtCompensaReceber, DtDevolucao1Receber, DtDevolucao2Receber, NrGrupoReceber, NrCotaReceber, ContratoReceber, ContaReceber, CodBancoReceber, BancoReceber, AgenciaReceber, ContaBancReceber, nChequeReceber, EmitenteReceber, ObsCheque, DataCobraReceber, TipoCobranca, OrigemReceber, DividaReceber, PedidoVendaReceber, MesesAtrazadosReceber, Quitada, ControleClienteReceber, CodClienteReceber}
            rowTAB_RECEBERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_RECEBERRow)
            Return rowTAB_RECEBERRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleReceber(ByVal ControleReceber As Integer) As TAB_RECEBERRow
            Return CType(Me.Rows.Find(New Object() {ControleReceber}),TAB_RECEBERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_RECEBERDataTable = CType(MyBase.Clone,TAB_RECEBERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_RECEBERDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleReceber = MyBase.Columns("ControleReceber")
            Me.columnDataEmissaoReceber = MyBase.Columns("DataEmissaoReceber")
            Me.columnClienteReceber = MyBase.Columns("ClienteReceber")
            Me.columnNumeroDocReceber = MyBase.Columns("NumeroDocReceber")
            Me.columnParcelaReceber = MyBase.Columns("ParcelaReceber")
            Me.columnVencimentoReceber = MyBase.Columns("VencimentoReceber")
            Me.columnDiasReceber = MyBase.Columns("DiasReceber")
            Me.columnValorReceber = MyBase.Columns("ValorReceber")
            Me.columnTotalPagoReceber = MyBase.Columns("TotalPagoReceber")
            Me.columnValorDividaReceber = MyBase.Columns("ValorDividaReceber")
            Me.columnJurosReceber = MyBase.Columns("JurosReceber")
            Me.columnAcrescimoReceber = MyBase.Columns("AcrescimoReceber")
            Me.columnDescontoReceber = MyBase.Columns("DescontoReceber")
            Me.columnDescontoPercReceber = MyBase.Columns("DescontoPercReceber")
            Me.columnValorApagarReceber = MyBase.Columns("ValorApagarReceber")
            Me.columnTipoDocReceber = MyBase.Columns("TipoDocReceber")
            Me.columnHaverReceber = MyBase.Columns("HaverReceber")
            Me.columnCobrancaReceber = MyBase.Columns("CobrancaReceber")
            Me.columnDescontoMaxValorReceber = MyBase.Columns("DescontoMaxValorReceber")
            Me.columnDescontoMaxPercReceber = MyBase.Columns("DescontoMaxPercReceber")
            Me.columnVendedorReceber = MyBase.Columns("VendedorReceber")
            Me.columnValorFaturaReceber = MyBase.Columns("ValorFaturaReceber")
            Me.columnCaixaReceber = MyBase.Columns("CaixaReceber")
            Me.columnUsuarioReceber = MyBase.Columns("UsuarioReceber")
            Me.columnComputadorReceber = MyBase.Columns("ComputadorReceber")
            Me.columnDataPagamentoReceber = MyBase.Columns("DataPagamentoReceber")
            Me.columnRecebimentoEmReceber = MyBase.Columns("RecebimentoEmReceber")
            Me.columnComissaoReceber = MyBase.Columns("ComissaoReceber")
            Me.columnStatusReceber = MyBase.Columns("StatusReceber")
            Me.columnDtDeposito1Receber = MyBase.Columns("DtDeposito1Receber")
            Me.columnDtDeposito2Receber = MyBase.Columns("DtDeposito2Receber")
            Me.columnDtCompensaReceber = MyBase.Columns("DtCompensaReceber")
            Me.columnDtDevolucao1Receber = MyBase.Columns("DtDevolucao1Receber")
            Me.columnDtDevolucao2Receber = MyBase.Columns("DtDevolucao2Receber")
            Me.columnNrGrupoReceber = MyBase.Columns("NrGrupoReceber")
            Me.columnNrCotaReceber = MyBase.Columns("NrCotaReceber")
            Me.columnContratoReceber = MyBase.Columns("ContratoReceber")
            Me.columnContaReceber = MyBase.Columns("ContaReceber")
            Me.columnCodBancoReceber = MyBase.Columns("CodBancoReceber")
            Me.columnBancoReceber = MyBase.Columns("BancoReceber")
            Me.columnAgenciaReceber = MyBase.Columns("AgenciaReceber")
            Me.columnContaBancReceber = MyBase.Columns("ContaBancReceber")
            Me.columnnChequeReceber = MyBase.Columns("nChequeReceber")
            Me.columnEmitenteReceber = MyBase.Columns("EmitenteReceber")
            Me.columnObsCheque = MyBase.Columns("ObsCheque")
            Me.columnDataCobraReceber = MyBase.Columns("DataCobraReceber")
            Me.columnTipoCobranca = MyBase.Columns("TipoCobranca")
            Me.columnOrigemReceber = MyBase.Columns("OrigemReceber")
            Me.columnDividaReceber = MyBase.Columns("DividaReceber")
            Me.columnPedidoVendaReceber = MyBase.Columns("PedidoVendaReceber")
            Me.columnMesesAtrazadosReceber = MyBase.Columns("MesesAtrazadosReceber")
            Me.columnQuitada = MyBase.Columns("Quitada")
            Me.columnControleClienteReceber = MyBase.Columns("ControleClienteReceber")
            Me.columnCodClienteReceber = MyBase.Columns("CodClienteReceber")
        End Sub
        
    End Class
    
End Class
