Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_FORMA_PAG_RECDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_FORMA_PAG_RECRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControlePagRec = MyBase.Columns("ControlePagRec")
            Me.columnGerarConta = MyBase.Columns("GerarConta")
            Me.columnOcultaNaVenda = MyBase.Columns("OcultaNaVenda")
            Me.columnOcultaNaCompra = MyBase.Columns("OcultaNaCompra")
            Me.columnDescricaoFormaPag = MyBase.Columns("DescricaoFormaPag")
            Me.columnDescontoFormaPag = MyBase.Columns("DescontoFormaPag")
            Me.columnEntradasResumoCx = MyBase.Columns("EntradasResumoCx")
            Me.columnSaidasResumoCx = MyBase.Columns("SaidasResumoCx")
            Me.columnSaldosResumoCx = MyBase.Columns("SaldosResumoCx")
            Me.columnTotaisPrazoVenda = MyBase.Columns("TotaisPrazoVenda")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControlePagRec = New Global.System.Data.DataColumn("ControlePagRec", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlePagRec)
            Me.columnGerarConta = New Global.System.Data.DataColumn("GerarConta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGerarConta)
            Me.columnOcultaNaVenda = New Global.System.Data.DataColumn("OcultaNaVenda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOcultaNaVenda)
            Me.columnOcultaNaCompra = New Global.System.Data.DataColumn("OcultaNaCompra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOcultaNaCompra)
            Me.columnDescricaoFormaPag = New Global.System.Data.DataColumn("DescricaoFormaPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescricaoFormaPag)
            Me.columnDescontoFormaPag = New Global.System.Data.DataColumn("DescontoFormaPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoFormaPag)
            Me.columnEntradasResumoCx = New Global.System.Data.DataColumn("EntradasResumoCx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradasResumoCx)
            Me.columnSaidasResumoCx = New Global.System.Data.DataColumn("SaidasResumoCx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaidasResumoCx)
            Me.columnSaldosResumoCx = New Global.System.Data.DataColumn("SaldosResumoCx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldosResumoCx)
            Me.columnTotaisPrazoVenda = New Global.System.Data.DataColumn("TotaisPrazoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaisPrazoVenda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControlePagRec}, true))
            Me.columnControlePagRec.AutoIncrement = true
            Me.columnControlePagRec.AutoIncrementSeed = -1
            Me.columnControlePagRec.AutoIncrementStep = -1
            Me.columnControlePagRec.AllowDBNull = false
            Me.columnControlePagRec.ReadOnly = true
            Me.columnControlePagRec.Unique = true
            Me.columnDescricaoFormaPag.MaxLength = 50
            Me.columnDescontoFormaPag.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_FORMA_PAG_RECRow() As TAB_FORMA_PAG_RECRow
            Return CType(Me.NewRow,TAB_FORMA_PAG_RECRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_FORMA_PAG_RECRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_FORMA_PAG_RECRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_FORMA_PAG_RECRowChanged(Me, New TAB_FORMA_PAG_RECRowChangeEvent(CType(e.Row,TAB_FORMA_PAG_RECRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_FORMA_PAG_RECRowChanging(Me, New TAB_FORMA_PAG_RECRowChangeEvent(CType(e.Row,TAB_FORMA_PAG_RECRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAB_FORMA_PAG_RECRowDeleted(Me, New TAB_FORMA_PAG_RECRowChangeEvent(CType(e.Row,TAB_FORMA_PAG_RECRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAB_FORMA_PAG_RECRowDeleting(Me, New TAB_FORMA_PAG_RECRowChangeEvent(CType(e.Row,TAB_FORMA_PAG_RECRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_FORMA_PAG_RECRow(ByVal row As TAB_FORMA_PAG_RECRow)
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
            attribute2.FixedValue = "TAB_FORMA_PAG_RECDataTable"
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
    Partial Public Class TAB_RECEBERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_RECEBERRow)
        
        Private columnControleReceber As Global.System.Data.DataColumn
        
        Private columnDataEmissaoReceber As Global.System.Data.DataColumn
        
        Private columnClienteReceber As Global.System.Data.DataColumn
        
        Private columnNumeroDocReceber As Global.System.Data.DataColumn
        
        Private columnParcelaReceber As Global.System.Data.DataColumn
        
        Private columnVencimentoReceber As Global.System.Data.DataColumn
        
        Private columnDiasReceber As Global.System.Data.DataColumn
        
        Private columnValorReceber As Global.System.Data.DataColumn
        
        Private columnTotalPagoReceber As Global.System.Data.DataColumn
        
        Private columnValorDividaReceber As Global.System.Data.DataColumn
        
        Private columnJurosReceber As Global.System.Data.DataColumn
        
        Private columnAcrescimoReceber As Global.System.Data.DataColumn
        
        Private columnDescontoReceber As Global.System.Data.DataColumn
        
        Private columnDescontoPercReceber As Global.System.Data.DataColumn
        
        Private columnValorApagarReceber As Global.System.Data.DataColumn
        
        Private columnTipoDocReceber As Global.System.Data.DataColumn
        
        Private columnHaverReceber As Global.System.Data.DataColumn
        
        Private columnCobrancaReceber As Global.System.Data.DataColumn
        
        Private columnDescontoMaxValorReceber As Global.System.Data.DataColumn
        
        Private columnDescontoMaxPercReceber As Global.System.Data.DataColumn
        
        Private columnVendedorReceber As Global.System.Data.DataColumn
        
        Private columnValorFaturaReceber As Global.System.Data.DataColumn
        
        Private columnCaixaReceber As Global.System.Data.DataColumn
        
        Private columnUsuarioReceber As Global.System.Data.DataColumn
        
        Private columnComputadorReceber As Global.System.Data.DataColumn
        
        Private columnDataPagamentoReceber As Global.System.Data.DataColumn
        
        Private columnRecebimentoEmReceber As Global.System.Data.DataColumn
        
        Private columnComissaoReceber As Global.System.Data.DataColumn
        
        Private columnStatusReceber As Global.System.Data.DataColumn
        
        Private columnDtDeposito1Receber As Global.System.Data.DataColumn
        
        Private columnDtDeposito2Receber As Global.System.Data.DataColumn
        
        Private columnDtCompensaReceber As Global.System.Data.DataColumn
        
        Private columnDtDevolucao1Receber As Global.System.Data.DataColumn
        
        Private columnDtDevolucao2Receber As Global.System.Data.DataColumn
        
        Private columnNrGrupoReceber As Global.System.Data.DataColumn
        
        Private columnNrCotaReceber As Global.System.Data.DataColumn
        
        Private columnContratoReceber As Global.System.Data.DataColumn
        
        Private columnContaReceber As Global.System.Data.DataColumn
        
        Private columnCodBancoReceber As Global.System.Data.DataColumn
        
        Private columnBancoReceber As Global.System.Data.DataColumn
        
        Private columnAgenciaReceber As Global.System.Data.DataColumn
        
        Private columnContaBancReceber As Global.System.Data.DataColumn
        
        Private columnnChequeReceber As Global.System.Data.DataColumn
        
        Private columnEmitenteReceber As Global.System.Data.DataColumn
        
        Private columnObsCheque As Global.System.Data.DataColumn
        
        Private columnDataCobraReceber As Global.System.Data.DataColumn
        
        Private columnTipoCobranca As Global.System.Data.DataColumn
        
        Private columnOrigemReceber As Global.System.Data.DataColumn
        
        Private columnDividaReceber As Global.System.Data.DataColumn
        
        Private columnPedidoVendaReceber As Global.System.Data.DataColumn
        
        Private columnMesesAtrazadosReceber As Global.System.Data.DataColumn
        
        Private columnQuitada As Global.System.Data.DataColumn
        
        Private columnControleClienteReceber As Global.System.Data.DataColumn
        
        Private columnCodClienteReceber As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_RECEBER"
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
        Public ReadOnly Property ControleReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataEmissaoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataEmissaoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClienteReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroDocReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDocReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VencimentoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVencimentoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiasReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalPagoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalPagoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorDividaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorDividaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JurosReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJurosReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcrescimoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcrescimoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoPercReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoPercReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorApagarReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorApagarReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoDocReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HaverReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaverReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CobrancaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCobrancaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoMaxValorReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoMaxValorReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoMaxPercReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoMaxPercReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VendedorReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorFaturaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorFaturaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaixaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsuarioReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComputadorReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputadorReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataPagamentoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPagamentoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecebimentoEmReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecebimentoEmReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComissaoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComissaoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtDeposito1ReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtDeposito1Receber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtDeposito2ReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtDeposito2Receber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtCompensaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtCompensaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtDevolucao1ReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtDevolucao1Receber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DtDevolucao2ReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtDevolucao2Receber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrGrupoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrGrupoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NrCotaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNrCotaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContratoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContratoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodBancoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodBancoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BancoReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBancoReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AgenciaReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgenciaReceber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContaBancReceberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContaBancReceber
            End Get
        End Property
        
    End Class
    
End Class
