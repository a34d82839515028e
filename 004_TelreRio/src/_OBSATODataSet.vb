' Defines strongly typed DataTable classes nested in a DataSet subclass; each table fixes a named
' set of typed columns and hands out rows as its own row class. TAB_PAGARDataTable builds its
' columns in InitClass and routes every new row through NewRowFromBuilder, which is what makes the
' casts to TAB_PAGARRow elsewhere in the class valid. It also relays the base row-change
' notifications as typed events, after the base handlers have run. GetTypedTableSchema describes
' the table for XML serialization and adds the owning DataSet's schema to a shared schema set,
' skipping the add when a byte-identical copy is already registered. TAB_VENDA_PAGAMENTOSDataTable
' shows three ways to construct a table: fresh, copied from another table's settings, or
' deserialized. It also exposes column accessors and indexed access to its rows.
Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_PAGARDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_PAGARRow)
        
        ''' <summary>
        ''' Creates each column with its name and .NET type, then adds it to the table. The order of
        ''' the Columns.Add calls fixes each column's ordinal position, so reordering them shifts
        ''' every index-based access. The key, length and increment rules come after all columns
        ''' exist, because the constraint must reference a column that is already in the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' ControlePagar is the only column that later becomes the key; every other column here
            ' stays nullable and has no default.
            Me.columnControlePagar = New Global.System.Data.DataColumn("ControlePagar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlePagar)
            Me.columnDataEmissaoPagar = New Global.System.Data.DataColumn("DataEmissaoPagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataEmissaoPagar)
            Me.columnFornEmpresaPagar = New Global.System.Data.DataColumn("FornEmpresaPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFornEmpresaPagar)
            Me.columnNumeroDocPagar = New Global.System.Data.DataColumn("NumeroDocPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocPagar)
            Me.columnParcelaPagar = New Global.System.Data.DataColumn("ParcelaPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelaPagar)
            Me.columnVencimentoPagar = New Global.System.Data.DataColumn("VencimentoPagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVencimentoPagar)
            Me.columnDiasPagar = New Global.System.Data.DataColumn("DiasPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasPagar)
            Me.columnValorPagar = New Global.System.Data.DataColumn("ValorPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorPagar)
            Me.columnTotalPagoPagar = New Global.System.Data.DataColumn("TotalPagoPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPagoPagar)
            Me.columnValorDividaPagar = New Global.System.Data.DataColumn("ValorDividaPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorDividaPagar)
            Me.columnJurosPagar = New Global.System.Data.DataColumn("JurosPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJurosPagar)
            Me.columnAcrescimoPagar = New Global.System.Data.DataColumn("AcrescimoPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcrescimoPagar)
            Me.columnDescontoPagar = New Global.System.Data.DataColumn("DescontoPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoPagar)
            Me.columnDescontoPercPagar = New Global.System.Data.DataColumn("DescontoPercPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoPercPagar)
            Me.columnValorApagarPagar = New Global.System.Data.DataColumn("ValorApagarPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorApagarPagar)
            Me.columnTipoDocPagar = New Global.System.Data.DataColumn("TipoDocPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocPagar)
            Me.columnHaverPagar = New Global.System.Data.DataColumn("HaverPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaverPagar)
            Me.columnCobrancaPagar = New Global.System.Data.DataColumn("CobrancaPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobrancaPagar)
            Me.columnDescontoMaxValorPagar = New Global.System.Data.DataColumn("DescontoMaxValorPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoMaxValorPagar)
            Me.columnDescontoMaxPercPagar = New Global.System.Data.DataColumn("DescontoMaxPercPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoMaxPercPagar)
            Me.columnVendedorPagar = New Global.System.Data.DataColumn("VendedorPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorPagar)
            Me.columnValorFaturaPagar = New Global.System.Data.DataColumn("ValorFaturaPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorFaturaPagar)
            Me.columnCaixaPagar = New Global.System.Data.DataColumn("CaixaPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaPagar)
            Me.columnUsuarioPagar = New Global.System.Data.DataColumn("UsuarioPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioPagar)
            Me.columnComputadorPagar = New Global.System.Data.DataColumn("ComputadorPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputadorPagar)
            ' DataPagamentoPagar is typed String, unlike the Date columns around it, so any filter
            ' or sort on it compares text rather than dates.
            Me.columnDataPagamentoPagar = New Global.System.Data.DataColumn("DataPagamentoPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPagamentoPagar)
            Me.columnRecebimentoEmPagar = New Global.System.Data.DataColumn("RecebimentoEmPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecebimentoEmPagar)
            Me.columnComissaoPagar = New Global.System.Data.DataColumn("ComissaoPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComissaoPagar)
            Me.columnStatusPagar = New Global.System.Data.DataColumn("StatusPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusPagar)
            Me.columnDtDeposito1Pagar = New Global.System.Data.DataColumn("DtDeposito1Pagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtDeposito1Pagar)
            Me.columnDtDeposito2Pagar = New Global.System.Data.DataColumn("DtDeposito2Pagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtDeposito2Pagar)
            Me.columnDtCompensaPagar = New Global.System.Data.DataColumn("DtCompensaPagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtCompensaPagar)
            Me.columnDtDevolucao1Pagar = New Global.System.Data.DataColumn("DtDevolucao1Pagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtDevolucao1Pagar)
            Me.columnDtDevolucao2Pagar = New Global.System.Data.DataColumn("DtDevolucao2Pagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtDevolucao2Pagar)
            Me.columnNrGrupoPagar = New Global.System.Data.DataColumn("NrGrupoPagar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrGrupoPagar)
            Me.columnNrCotaPagar = New Global.System.Data.DataColumn("NrCotaPagar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrCotaPagar)
            Me.columnContratoPagar = New Global.System.Data.DataColumn("ContratoPagar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContratoPagar)
            Me.columnContaPagar = New Global.System.Data.DataColumn("ContaPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContaPagar)
            Me.columnCodBancoPagar = New Global.System.Data.DataColumn("CodBancoPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodBancoPagar)
            Me.columnBancoPagar = New Global.System.Data.DataColumn("BancoPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoPagar)
            Me.columnAgenciaPagar = New Global.System.Data.DataColumn("AgenciaPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenciaPagar)
            Me.columnContaBancPagar = New Global.System.Data.DataColumn("ContaBancPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContaBancPagar)
            Me.columnNrChequePagar = New Global.System.Data.DataColumn("NrChequePagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrChequePagar)
            Me.columnEmitentePagar = New Global.System.Data.DataColumn("EmitentePagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitentePagar)
            Me.columnObsCheque = New Global.System.Data.DataColumn("ObsCheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsCheque)
            Me.columnDataCobraPagar = New Global.System.Data.DataColumn("DataCobraPagar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCobraPagar)
            Me.columnTipoCobranca = New Global.System.Data.DataColumn("TipoCobranca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCobranca)
            Me.columnOrigemPagar = New Global.System.Data.DataColumn("OrigemPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigemPagar)
            Me.columnDividaPagar = New Global.System.Data.DataColumn("DividaPagar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividaPagar)
            Me.columnCodForPagar = New Global.System.Data.DataColumn("CodForPagar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodForPagar)
            Me.columnMesesAtrazadosPagar = New Global.System.Data.DataColumn("MesesAtrazadosPagar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesesAtrazadosPagar)
            ' QuitadaPagar is the only Boolean column; like the others it allows DBNull, so a row
            ' can hold neither True nor False.
            Me.columnQuitadaPagar = New Global.System.Data.DataColumn("QuitadaPagar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuitadaPagar)
            Me.columnPedidoCompraPagar = New Global.System.Data.DataColumn("PedidoCompraPagar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoCompraPagar)
            ' The final True argument marks this constraint as the primary key, so the table's
            ' PrimaryKey becomes ControlePagar. Rows.Find can then look rows up by it, and adding
            ' a second row with an existing value throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControlePagar}, true))
            ' With AutoIncrement on, new rows get a generated key without the caller setting it.
            Me.columnControlePagar.AutoIncrement = true
            ' Seed -1 with step -1 produces -1 for the first generated row, -2 for the second, -3
            ' for the third, and so on. These negative keys stay distinct from any positive
            ' ControlePagar values loaded into the table.
            Me.columnControlePagar.AutoIncrementSeed = -1
            Me.columnControlePagar.AutoIncrementStep = -1
            ' A null key is rejected. Together with ReadOnly, this means that once a row is in the
            ' table its ControlePagar cannot be changed: setting it throws a ReadOnlyException.
            Me.columnControlePagar.AllowDBNull = false
            Me.columnControlePagar.ReadOnly = true
            Me.columnControlePagar.Unique = true
            ' A MaxLength limit applies only to String columns, and each String column in this
            ' table gets one. Storing a longer string throws an ArgumentException, so for example
            ' a NumeroDocPagar value of 21 characters is refused.
            Me.columnFornEmpresaPagar.MaxLength = 500
            Me.columnNumeroDocPagar.MaxLength = 20
            Me.columnParcelaPagar.MaxLength = 40
            Me.columnDiasPagar.MaxLength = 30
            Me.columnTipoDocPagar.MaxLength = 50
            Me.columnCobrancaPagar.MaxLength = 200
            Me.columnVendedorPagar.MaxLength = 50
            Me.columnCaixaPagar.MaxLength = 50
            Me.columnUsuarioPagar.MaxLength = 50
            Me.columnComputadorPagar.MaxLength = 50
            Me.columnDataPagamentoPagar.MaxLength = 50
            Me.columnRecebimentoEmPagar.MaxLength = 50
            Me.columnStatusPagar.MaxLength = 50
            Me.columnContaPagar.MaxLength = 50
            Me.columnCodBancoPagar.MaxLength = 50
            Me.columnBancoPagar.MaxLength = 50
            Me.columnAgenciaPagar.MaxLength = 50
            Me.columnContaBancPagar.MaxLength = 50
            Me.columnNrChequePagar.MaxLength = 50
            Me.columnEmitentePagar.MaxLength = 50
            Me.columnObsCheque.MaxLength = 300
            Me.columnTipoCobranca.MaxLength = 50
            Me.columnOrigemPagar.MaxLength = 50
            Me.columnDividaPagar.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that carries this table's schema; it becomes part of the table
        ''' only after Rows.Add, so nothing is counted or constrained before that call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_PAGARRow() As TAB_PAGARRow
            ' This cast cannot fail, because NewRow goes through the NewRowFromBuilder override
            ' below, which always constructs a TAB_PAGARRow.
            Return CType(Me.NewRow,TAB_PAGARRow)
        End Function
        
        ''' <summary>
        ''' Factory hook that DataTable calls for every row it creates, whether through NewRow or
        ''' while loading data. Returning the typed row here is what keeps every row in this table a
        ''' TAB_PAGARRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_PAGARRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row class this table holds, so arrays of rows that it
        ''' allocates are typed as TAB_PAGARRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_PAGARRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first, so the untyped RowChanged event fires before the typed
        ''' one, then raises the typed event with the same row and the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_PAGARRowChanged(Me, New TAB_PAGARRowChangeEvent(CType(e.Row,TAB_PAGARRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed. An exception thrown by a handler of either the base
        ''' event or the typed event stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_PAGARRowChanging(Me, New TAB_PAGARRowChangeEvent(CType(e.Row,TAB_PAGARRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted. The row passed along is the same object, now
        ''' in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAB_PAGARRowDeleted(Me, New TAB_PAGARRowChangeEvent(CType(e.Row,TAB_PAGARRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read normally; a handler
        ''' that throws here prevents the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAB_PAGARRowDeleting(Me, New TAB_PAGARRowChangeEvent(CType(e.Row,TAB_PAGARRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately instead of marking it
        ''' Deleted. As a result, no pending delete is left for a later save to act on. Calling
        ''' Delete on the row is the alternative that keeps the deletion tracked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_PAGARRow(ByVal row As TAB_PAGARRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that represents this table during XML serialization, and
        ''' registers the owning DataSet's schema in the caller's schema set xs. The returned type
        ''' is a sequence of two wildcards plus two fixed attributes that tell a reader which
        ''' DataSet namespace and which table class to expect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As _OBSATODataSet = New _OBSATODataSet()
            ' First wildcard: any number of elements (zero up to unbounded) from the XML Schema
            ' namespace, validated laxly. This is where the inline schema content goes.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: at least one element from the diffgram namespace, which carries the
            ' row data and its change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the DataSet's namespace ties the table type to that specific
            ' DataSet schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAB_PAGARDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to xs only if no schema with identical content is
            ' already registered under the same target namespace. This stops repeated calls, one
            ' per table, from adding duplicates.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate DataSet schema is serialized once into s1. Each existing
                    ' schema under that namespace is then serialized into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncates s2 before each write so the bytes of the previous candidate
                        ' schema cannot pad out or mix into the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first skips the byte loop for schemas that cannot
                        ' match. For example, if s1 holds 100 bytes and s2 holds 96, the loop
                        ' moves straight on to the next schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step. When lengths are equal (say both 100)
                            ' and every byte agrees, s1.Position reaches 100, which equals the
                            ' length. In that case the schema is treated as already present and
                            ' the type is returned without calling xs.Add.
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
            ' Reached when the target namespace is absent from xs, or when no registered schema
            ' under it matched byte for byte. The DataSet schema is added so that the type's
            ' references resolve.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TAB_VENDA_PAGAMENTOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDA_PAGAMENTOSRow)

        ''' <summary>
        ''' Sets the table name first, then builds the columns inside BeginInit/EndInit. The whole
        ''' InitClass setup is therefore treated as one initialization batch that completes at
        ''' EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_VENDA_PAGAMENTOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table but neither columns nor rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from those of the
        ''' source's DataSet, so matching settings keep following whichever DataSet this table
        ''' joins. The source table must belong to a DataSet, because table.DataSet is dereferenced
        ''' unconditionally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString form, so two culture objects with the same
            ' name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Deserialization path: the base constructor restores the table from info. After that,
        ''' InitVars is called instead of InitClass, so the columns come from the serialized data
        ''' and are not built a second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        ''' <summary>
        ''' Each Column property returns the stored DataColumn object. Callers can use these objects
        ''' in expressions, lookups or binding instead of spelling out column names as strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControlePagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlePag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescricaoPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescricaoPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorEntraPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorEntraPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorSaiPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorSaiPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorSaldoPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorSaldoPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontosPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontosPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GeraContaPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeraContaPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedidoVendaPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoVendaPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusVendaPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusVendaPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaquinaPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaquinaPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HistoricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistorico
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SituacaoPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSituacaoPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoOperacaoPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOperacaoPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nAberturaPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnAberturaPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SuprimentonAberturaPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuprimentonAberturaPag
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SangrianAberturaPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangrianAberturaPag
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted, so this number
        ''' can exceed the count of live rows. Browsable(false) hides the property from designer
        ''' property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) works directly. An index outside 0 to Count - 1 throws
        ''' from Rows(index), and the cast always holds because every row in this table is created
        ''' as the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_VENDA_PAGAMENTOSRow
            Get
                Return CType(Me.Rows(index),TAB_VENDA_PAGAMENTOSRow)
            End Get
        End Property

    End Class

End Class
