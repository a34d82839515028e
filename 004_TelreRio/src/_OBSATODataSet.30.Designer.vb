Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_PAGARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_PAGARRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalPagoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPagoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorDividaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorDividaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JurosPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJurosPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcrescimoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcrescimoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoPercPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoPercPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorApagarPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorApagarPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoDocPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HaverPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaverPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CobrancaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobrancaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoMaxValorPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoMaxValorPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoMaxPercPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoMaxPercPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VendedorPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorFaturaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorFaturaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaixaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsuarioPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComputadorPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputadorPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataPagamentoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPagamentoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecebimentoEmPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecebimentoEmPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComissaoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComissaoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtDeposito1PagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtDeposito1Pagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtDeposito2PagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtDeposito2Pagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtCompensaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtCompensaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtDevolucao1PagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtDevolucao1Pagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtDevolucao2PagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtDevolucao2Pagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrGrupoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrGrupoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrCotaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrCotaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContratoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContratoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodBancoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodBancoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgenciaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgenciaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContaBancPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContaBancPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrChequePagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrChequePagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmitentePagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitentePagar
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
        Public ReadOnly Property DataCobraPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCobraPagar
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
        Public ReadOnly Property OrigemPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigemPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DividaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDividaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodForPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodForPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MesesAtrazadosPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesesAtrazadosPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuitadaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuitadaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedidoCompraPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoCompraPagar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_PAGARRow
            Get
                Return CType(Me.Rows(index),TAB_PAGARRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_PAGARRowChanging As TAB_PAGARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_PAGARRowChanged As TAB_PAGARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_PAGARRowDeleting As TAB_PAGARRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_PAGARRowDeleted As TAB_PAGARRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_PAGARRow(ByVal row As TAB_PAGARRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_PAGARRow( _
                    ByVal DataEmissaoPagar As Date,  _
                    ByVal FornEmpresaPagar As String,  _
                    ByVal NumeroDocPagar As String,  _
                    ByVal ParcelaPagar As String,  _
                    ByVal VencimentoPagar As Date,  _
                    ByVal DiasPagar As String,  _
                    ByVal ValorPagar As Double,  _
                    ByVal TotalPagoPagar As Double,  _
                    ByVal ValorDividaPagar As Double,  _
                    ByVal JurosPagar As Double,  _
                    ByVal AcrescimoPagar As Double,  _
                    ByVal DescontoPagar As Double,  _
                    ByVal DescontoPercPagar As Double,  _
                    ByVal ValorApagarPagar As Double,  _
                    ByVal TipoDocPagar As String,  _
                    ByVal HaverPagar As Double,  _
                    ByVal CobrancaPagar As String,  _
                    ByVal DescontoMaxValorPagar As Double,  _
                    ByVal DescontoMaxPercPagar As Double,  _
                    ByVal VendedorPagar As String,  _
                    ByVal ValorFaturaPagar As Double,  _
                    ByVal CaixaPagar As String,  _
                    ByVal UsuarioPagar As String,  _
                    ByVal ComputadorPagar As String,  _
                    ByVal DataPagamentoPagar As String,  _
                    ByVal RecebimentoEmPagar As String,  _
                    ByVal ComissaoPagar As Double,  _
                    ByVal StatusPagar As String,  _
                    ByVal DtDeposito1Pagar As Date,  _
                    ByVal DtDeposito2Pagar As Date,  _
                    ByVal DtCompensaPagar As Date,  _
                    ByVal DtDevolucao1Pagar As Date,  _
                    ByVal DtDevolucao2Pagar As Date,  _
                    ByVal NrGrupoPagar As Integer,  _
                    ByVal NrCotaPagar As Integer,  _
                    ByVal ContratoPagar As Integer,  _
                    ByVal ContaPagar As String,  _
                    ByVal CodBancoPagar As String,  _
                    ByVal BancoPagar As String,  _
                    ByVal AgenciaPagar As String,  _
                    ByVal ContaBancPagar As String,  _
                    ByVal NrChequePagar As String,  _
                    ByVal EmitentePagar As String,  _
                    ByVal ObsCheque As String,  _
                    ByVal DataCobraPagar As Date,  _
                    ByVal TipoCobranca As String,  _
                    ByVal OrigemPagar As String,  _
                    ByVal DividaPagar As String,  _
                    ByVal CodForPagar As Integer,  _
                    ByVal MesesAtrazadosPagar As Double,  _
                    ByVal QuitadaPagar As Boolean,  _
                    ByVal PedidoCompraPagar As Integer) As TAB_PAGARRow
            Dim rowTAB_PAGARRow As TAB_PAGARRow = CType(Me.NewRow,TAB_PAGARRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DataEmissaoPagar, FornEmpresaPagar, NumeroDocPagar, ParcelaPagar, VencimentoPagar, DiasPagar, ValorPagar, TotalPagoPagar, ValorDividaPagar, JurosPagar, AcrescimoPagar, DescontoPagar, DescontoPercPagar, ValorApagarPagar, TipoDocPagar, HaverPagar, CobrancaPagar, DescontoMaxValorPagar, DescontoMaxPercPagar, VendedorPagar, ValorFaturaPagar, CaixaPagar, UsuarioPagar, ComputadorPagar, DataPagamentoPagar, RecebimentoEmPagar, ComissaoPagar, StatusPagar, DtDeposito1Pagar, DtDeposito2Pagar, DtCompensaPagar, DtDevolucao1Pagar, DtDevolucao2Pagar, NrGrupoPagar, NrCotaPagar, ContratoPagar, ContaPagar, CodBancoPagar, BancoPagar, AgenciaPagar, ContaBancPagar, NrChequePagar, EmitentePagar, ObsCheque, DataCobraPagar, TipoCobranca, OrigemPagar, DividaPagar, CodForPagar, MesesAtrazadosPagar, QuitadaPagar, PedidoCompraPagar}
            rowTAB_PAGARRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_PAGARRow)
            Return rowTAB_PAGARRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControlePagar(ByVal ControlePagar As Integer) As TAB_PAGARRow
            Return CType(Me.Rows.Find(New Object() {ControlePagar}),TAB_PAGARRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_PAGARDataTable = CType(MyBase.Clone,TAB_PAGARDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_PAGARDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControlePagar = MyBase.Columns("ControlePagar")
            Me.columnDataEmissaoPagar = MyBase.Columns("DataEmissaoPagar")
            Me.columnFornEmpresaPagar = MyBase.Columns("FornEmpresaPagar")
            Me.columnNumeroDocPagar = MyBase.Columns("NumeroDocPagar")
            Me.columnParcelaPagar = MyBase.Columns("ParcelaPagar")
            Me.columnVencimentoPagar = MyBase.Columns("VencimentoPagar")
            Me.columnDiasPagar = MyBase.Columns("DiasPagar")
            Me.columnValorPagar = MyBase.Columns("ValorPagar")
            Me.columnTotalPagoPagar = MyBase.Columns("TotalPagoPagar")
            Me.columnValorDividaPagar = MyBase.Columns("ValorDividaPagar")
            Me.columnJurosPagar = MyBase.Columns("JurosPagar")
            Me.columnAcrescimoPagar = MyBase.Columns("AcrescimoPagar")
            Me.columnDescontoPagar = MyBase.Columns("DescontoPagar")
            Me.columnDescontoPercPagar = MyBase.Columns("DescontoPercPagar")
            Me.columnValorApagarPagar = MyBase.Columns("ValorApagarPagar")
            Me.columnTipoDocPagar = MyBase.Columns("TipoDocPagar")
            Me.columnHaverPagar = MyBase.Columns("HaverPagar")
            Me.columnCobrancaPagar = MyBase.Columns("CobrancaPagar")
            Me.columnDescontoMaxValorPagar = MyBase.Columns("DescontoMaxValorPagar")
            Me.columnDescontoMaxPercPagar = MyBase.Columns("DescontoMaxPercPagar")
            Me.columnVendedorPagar = MyBase.Columns("VendedorPagar")
            Me.columnValorFaturaPagar = MyBase.Columns("ValorFaturaPagar")
            Me.columnCaixaPagar = MyBase.Columns("CaixaPagar")
            Me.columnUsuarioPagar = MyBase.Columns("UsuarioPagar")
            Me.columnComputadorPagar = MyBase.Columns("ComputadorPagar")
            Me.columnDataPagamentoPagar = MyBase.Columns("DataPagamentoPagar")
            Me.columnRecebimentoEmPagar = MyBase.Columns("RecebimentoEmPagar")
            Me.columnComissaoPagar = MyBase.Columns("ComissaoPagar")
            Me.columnStatusPagar = MyBase.Columns("StatusPagar")
            Me.columnDtDeposito1Pagar = MyBase.Columns("DtDeposito1Pagar")
            Me.columnDtDeposito2Pagar = MyBase.Columns("DtDeposito2Pagar")
            Me.columnDtCompensaPagar = MyBase.Columns("DtCompensaPagar")
            Me.columnDtDevolucao1Pagar = MyBase.Columns("DtDevolucao1Pagar")
            Me.columnDtDevolucao2Pagar = MyBase.Columns("DtDevolucao2Pagar")
            Me.columnNrGrupoPagar = MyBase.Columns("NrGrupoPagar")
            Me.columnNrCotaPagar = MyBase.Columns("NrCotaPagar")
            Me.columnContratoPagar = MyBase.Columns("ContratoPagar")
            Me.columnContaPagar = MyBase.Columns("ContaPagar")
            Me.columnCodBancoPagar = MyBase.Columns("CodBancoPagar")
            Me.columnBancoPagar = MyBase.Columns("BancoPagar")
            Me.columnAgenciaPagar = MyBase.Columns("AgenciaPagar")
            Me.columnContaBancPagar = MyBase.Columns("ContaBancPagar")
            Me.columnNrChequePagar = MyBase.Columns("NrChequePagar")
            Me.columnEmitentePagar = MyBase.Columns("EmitentePagar")
            Me.columnObsCheque = MyBase.Columns("ObsCheque")
            Me.columnDataCobraPagar = MyBase.Columns("DataCobraPagar")
            Me.columnTipoCobranca = MyBase.Columns("TipoCobranca")
            Me.columnOrigemPagar = MyBase.Columns("OrigemPagar")
            Me.columnDividaPagar = MyBase.Columns("DividaPagar")
            Me.columnCodForPagar = MyBase.Columns("CodForPagar")
            Me.columnMesesAtrazadosPagar = MyBase.Columns("MesesAtrazadosPagar")
            Me.columnQuitadaPagar = MyBase.Columns("QuitadaPagar")
            Me.columnPedidoCompraPagar = MyBase.Columns("PedidoCompraPagar")
        End Sub
        
    End Class
    
End Class
