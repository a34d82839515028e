Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_HAVER_RECDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_HAVER_RECRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_HAVER_RECRow(ByVal row As TAB_HAVER_RECRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_HAVER_RECRow(ByVal DevedorHaver As String, ByVal DataHaver As Date, ByVal ValorHaver As Double, ByVal RecebimentoHaver As String, ByVal CaixaHaver As String, ByVal EmiteRecHaver As Boolean, ByVal DataCancelamentoHaver As Date, ByVal PedidoDocRecHaver As Integer, ByVal parentTAB_RECEBERRowByTAB_RECEBER_TAB_HAVER_REC As TAB_RECEBERRow) As TAB_HAVER_RECRow
            Dim rowTAB_HAVER_RECRow As TAB_HAVER_RECRow = CType(Me.NewRow,TAB_HAVER_RECRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DevedorHaver, DataHaver, ValorHaver, RecebimentoHaver, CaixaHaver, EmiteRecHaver, DataCancelamentoHaver, PedidoDocRecHaver, Nothing}
            If (Not (parentTAB_RECEBERRowByTAB_RECEBER_TAB_HAVER_REC) Is Nothing) Then
                columnValuesArray(9) = parentTAB_RECEBERRowByTAB_RECEBER_TAB_HAVER_REC(0)
            End If
            rowTAB_HAVER_RECRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_HAVER_RECRow)
            Return rowTAB_HAVER_RECRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleHaver(ByVal ControleHaver As Integer) As TAB_HAVER_RECRow
            Return CType(Me.Rows.Find(New Object() {ControleHaver}),TAB_HAVER_RECRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_HAVER_RECDataTable = CType(MyBase.Clone,TAB_HAVER_RECDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_HAVER_RECDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleHaver = MyBase.Columns("ControleHaver")
            Me.columnDevedorHaver = MyBase.Columns("DevedorHaver")
            Me.columnDataHaver = MyBase.Columns("DataHaver")
            Me.columnValorHaver = MyBase.Columns("ValorHaver")
            Me.columnRecebimentoHaver = MyBase.Columns("RecebimentoHaver")
            Me.columnCaixaHaver = MyBase.Columns("CaixaHaver")
            Me.columnEmiteRecHaver = MyBase.Columns("EmiteRecHaver")
            Me.columnDataCancelamentoHaver = MyBase.Columns("DataCancelamentoHaver")
            Me.columnPedidoDocRecHaver = MyBase.Columns("PedidoDocRecHaver")
            Me.columnCodCliHaver = MyBase.Columns("CodCliHaver")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleHaver = New Global.System.Data.DataColumn("ControleHaver", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleHaver)
            Me.columnDevedorHaver = New Global.System.Data.DataColumn("DevedorHaver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevedorHaver)
            Me.columnDataHaver = New Global.System.Data.DataColumn("DataHaver", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataHaver)
            Me.columnValorHaver = New Global.System.Data.DataColumn("ValorHaver", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorHaver)
            Me.columnRecebimentoHaver = New Global.System.Data.DataColumn("RecebimentoHaver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecebimentoHaver)
            Me.columnCaixaHaver = New Global.System.Data.DataColumn("CaixaHaver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaHaver)
            Me.columnEmiteRecHaver = New Global.System.Data.DataColumn("EmiteRecHaver", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmiteRecHaver)
            Me.columnDataCancelamentoHaver = New Global.System.Data.DataColumn("DataCancelamentoHaver", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCancelamentoHaver)
            Me.columnPedidoDocRecHaver = New Global.System.Data.DataColumn("PedidoDocRecHaver", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoDocRecHaver)
            Me.columnCodCliHaver = New Global.System.Data.DataColumn("CodCliHaver", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCliHaver)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleHaver}, true))
            Me.columnControleHaver.AutoIncrement = true
            Me.columnControleHaver.AutoIncrementSeed = -1
            Me.columnControleHaver.AutoIncrementStep = -1
            Me.columnControleHaver.AllowDBNull = false
            Me.columnControleHaver.ReadOnly = true
            Me.columnControleHaver.Unique = true
            Me.columnDevedorHaver.MaxLength = 50
            Me.columnRecebimentoHaver.MaxLength = 50
            Me.columnCaixaHaver.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_HAVER_RECRow() As TAB_HAVER_RECRow
            Return CType(Me.NewRow,TAB_HAVER_RECRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_HAVER_RECRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_HAVER_RECRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_HAVER_RECRowChanged(Me, New TAB_HAVER_RECRowChangeEvent(CType(e.Row,TAB_HAVER_RECRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_HAVER_RECRowChanging(Me, New TAB_HAVER_RECRowChangeEvent(CType(e.Row,TAB_HAVER_RECRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAB_HAVER_RECRowDeleted(Me, New TAB_HAVER_RECRowChangeEvent(CType(e.Row,TAB_HAVER_RECRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAB_HAVER_RECRowDeleting(Me, New TAB_HAVER_RECRowChangeEvent(CType(e.Row,TAB_HAVER_RECRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_HAVER_RECRow(ByVal row As TAB_HAVER_RECRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _OBSATODataSet = New _OBSATODataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAB_HAVER_RECDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TAB_PAGARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_PAGARRow)
        
        Private columnControlePagar As Global.System.Data.DataColumn
        
        Private columnDataEmissaoPagar As Global.System.Data.DataColumn
        
        Private columnFornEmpresaPagar As Global.System.Data.DataColumn
        
        Private columnNumeroDocPagar As Global.System.Data.DataColumn
        
        Private columnParcelaPagar As Global.System.Data.DataColumn
        
        Private columnVencimentoPagar As Global.System.Data.DataColumn
        
        Private columnDiasPagar As Global.System.Data.DataColumn
        
        Private columnValorPagar As Global.System.Data.DataColumn
        
        Private columnTotalPagoPagar As Global.System.Data.DataColumn
        
        Private columnValorDividaPagar As Global.System.Data.DataColumn
        
        Private columnJurosPagar As Global.System.Data.DataColumn
        
        Private columnAcrescimoPagar As Global.System.Data.DataColumn
        
        Private columnDescontoPagar As Global.System.Data.DataColumn
        
        Private columnDescontoPercPagar As Global.System.Data.DataColumn
        
        Private columnValorApagarPagar As Global.System.Data.DataColumn
        
        Private columnTipoDocPagar As Global.System.Data.DataColumn
        
        Private columnHaverPagar As Global.System.Data.DataColumn
        
        Private columnCobrancaPagar As Global.System.Data.DataColumn
        
        Private columnDescontoMaxValorPagar As Global.System.Data.DataColumn
        
        Private columnDescontoMaxPercPagar As Global.System.Data.DataColumn
        
        Private columnVendedorPagar As Global.System.Data.DataColumn
        
        Private columnValorFaturaPagar As Global.System.Data.DataColumn
        
        Private columnCaixaPagar As Global.System.Data.DataColumn
        
        Private columnUsuarioPagar As Global.System.Data.DataColumn
        
        Private columnComputadorPagar As Global.System.Data.DataColumn
        
        Private columnDataPagamentoPagar As Global.System.Data.DataColumn
        
        Private columnRecebimentoEmPagar As Global.System.Data.DataColumn
        
        Private columnComissaoPagar As Global.System.Data.DataColumn
        
        Private columnStatusPagar As Global.System.Data.DataColumn
        
        Private columnDtDeposito1Pagar As Global.System.Data.DataColumn
        
        Private columnDtDeposito2Pagar As Global.System.Data.DataColumn
        
        Private columnDtCompensaPagar As Global.System.Data.DataColumn
        
        Private columnDtDevolucao1Pagar As Global.System.Data.DataColumn
        
        Private columnDtDevolucao2Pagar As Global.System.Data.DataColumn
        
        Private columnNrGrupoPagar As Global.System.Data.DataColumn
        
        Private columnNrCotaPagar As Global.System.Data.DataColumn
        
        Private columnContratoPagar As Global.System.Data.DataColumn
        
        Private columnContaPagar As Global.System.Data.DataColumn
        
        Private columnCodBancoPagar As Global.System.Data.DataColumn
        
        Private columnBancoPagar As Global.System.Data.DataColumn
        
        Private columnAgenciaPagar As Global.System.Data.DataColumn
        
        Private columnContaBancPagar As Global.System.Data.DataColumn
        
        Private columnNrChequePagar As Global.System.Data.DataColumn
        
        Private columnEmitentePagar As Global.System.Data.DataColumn
        
        Private columnObsCheque As Global.System.Data.DataColumn
        
        Private columnDataCobraPagar As Global.System.Data.DataColumn
        
        Private columnTipoCobranca As Global.System.Data.DataColumn
        
        Private columnOrigemPagar As Global.System.Data.DataColumn
        
        Private columnDividaPagar As Global.System.Data.DataColumn
        
        Private columnCodForPagar As Global.System.Data.DataColumn
        
        Private columnMesesAtrazadosPagar As Global.System.Data.DataColumn
        
        Private columnQuitadaPagar As Global.System.Data.DataColumn
        
        Private columnPedidoCompraPagar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_PAGAR"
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
        Public ReadOnly Property ControlePagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlePagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataEmissaoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataEmissaoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FornEmpresaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFornEmpresaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroDocPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelaPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelaPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VencimentoPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVencimentoPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiasPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasPagar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorPagarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorPagar
            End Get
        End Property
        
    End Class
    
End Class
