Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_CAIXA4DataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_CAIXA4Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_CAIXA4RowDeleted As TAB_CAIXA4RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_CAIXA4Row(ByVal row As TAB_CAIXA4Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_CAIXA4Row(ByVal DescricaoCaixa4 As String, ByVal OperacaoCaixa4 As String, ByVal CodigoCaixa4 As String, ByVal ContaCaixa4 As Boolean, ByVal SaidaCaixa4 As Boolean, ByVal EntradaCaixa4 As Boolean) As TAB_CAIXA4Row
            Dim rowTAB_CAIXA4Row As TAB_CAIXA4Row = CType(Me.NewRow,TAB_CAIXA4Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, DescricaoCaixa4, OperacaoCaixa4, CodigoCaixa4, ContaCaixa4, SaidaCaixa4, EntradaCaixa4}
            rowTAB_CAIXA4Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_CAIXA4Row)
            Return rowTAB_CAIXA4Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleCaixa4(ByVal ControleCaixa4 As Integer) As TAB_CAIXA4Row
            Return CType(Me.Rows.Find(New Object() {ControleCaixa4}),TAB_CAIXA4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_CAIXA4DataTable = CType(MyBase.Clone,TAB_CAIXA4DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_CAIXA4DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnControleCaixa4 = MyBase.Columns("ControleCaixa4")
            Me.columnDescricaoCaixa4 = MyBase.Columns("DescricaoCaixa4")
            Me.columnOperacaoCaixa4 = MyBase.Columns("OperacaoCaixa4")
            Me.columnCodigoCaixa4 = MyBase.Columns("CodigoCaixa4")
            Me.columnContaCaixa4 = MyBase.Columns("ContaCaixa4")
            Me.columnSaidaCaixa4 = MyBase.Columns("SaidaCaixa4")
            Me.columnEntradaCaixa4 = MyBase.Columns("EntradaCaixa4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleCaixa4 = New Global.System.Data.DataColumn("ControleCaixa4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleCaixa4)
            Me.columnDescricaoCaixa4 = New Global.System.Data.DataColumn("DescricaoCaixa4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescricaoCaixa4)
            Me.columnOperacaoCaixa4 = New Global.System.Data.DataColumn("OperacaoCaixa4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperacaoCaixa4)
            Me.columnCodigoCaixa4 = New Global.System.Data.DataColumn("CodigoCaixa4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCaixa4)
            Me.columnContaCaixa4 = New Global.System.Data.DataColumn("ContaCaixa4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContaCaixa4)
            Me.columnSaidaCaixa4 = New Global.System.Data.DataColumn("SaidaCaixa4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaidaCaixa4)
            Me.columnEntradaCaixa4 = New Global.System.Data.DataColumn("EntradaCaixa4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradaCaixa4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleCaixa4}, true))
            Me.columnControleCaixa4.AutoIncrement = true
            Me.columnControleCaixa4.AutoIncrementSeed = -1
            Me.columnControleCaixa4.AutoIncrementStep = -1
            Me.columnControleCaixa4.AllowDBNull = false
            Me.columnControleCaixa4.ReadOnly = true
            Me.columnControleCaixa4.Unique = true
            Me.columnDescricaoCaixa4.MaxLength = 60
            Me.columnOperacaoCaixa4.MaxLength = 1
            Me.columnCodigoCaixa4.MaxLength = 5
            Me.columnContaCaixa4.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_CAIXA4Row() As TAB_CAIXA4Row
            Return CType(Me.NewRow,TAB_CAIXA4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_CAIXA4Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_CAIXA4Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAB_CAIXA4RowChangedEvent) Is Nothing) Then
                RaiseEvent TAB_CAIXA4RowChanged(Me, New TAB_CAIXA4RowChangeEvent(CType(e.Row,TAB_CAIXA4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAB_CAIXA4RowChangingEvent) Is Nothing) Then
                RaiseEvent TAB_CAIXA4RowChanging(Me, New TAB_CAIXA4RowChangeEvent(CType(e.Row,TAB_CAIXA4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAB_CAIXA4RowDeletedEvent) Is Nothing) Then
                RaiseEvent TAB_CAIXA4RowDeleted(Me, New TAB_CAIXA4RowChangeEvent(CType(e.Row,TAB_CAIXA4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAB_CAIXA4RowDeletingEvent) Is Nothing) Then
                RaiseEvent TAB_CAIXA4RowDeleting(Me, New TAB_CAIXA4RowChangeEvent(CType(e.Row,TAB_CAIXA4Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_CAIXA4Row(ByVal row As TAB_CAIXA4Row)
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
            attribute2.FixedValue = "TAB_CAIXA4DataTable"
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
    Partial Public Class TAB_CLIENTEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_CLIENTERow)
        
        Private columnControleCliente As Global.System.Data.DataColumn
        
        Private columnCodigoCliente As Global.System.Data.DataColumn
        
        Private columnNomeCliente As Global.System.Data.DataColumn
        
        Private columnEnderecoCliente As Global.System.Data.DataColumn
        
        Private columnBairroCliente As Global.System.Data.DataColumn
        
        Private columnCidadeCliente As Global.System.Data.DataColumn
        
        Private columnEstadoCliente As Global.System.Data.DataColumn
        
        Private columnCepCliente As Global.System.Data.DataColumn
        
        Private columnTelefoneCliente As Global.System.Data.DataColumn
        
        Private columnRefBanCliente As Global.System.Data.DataColumn
        
        Private columnDataCadastroCliente As Global.System.Data.DataColumn
        
        Private columnTipoCliente As Global.System.Data.DataColumn
        
        Private columnVendedorCliente As Global.System.Data.DataColumn
        
        Private columnObsCliente As Global.System.Data.DataColumn
        
        Private columneMailCliente As Global.System.Data.DataColumn
        
        Private columnNumCartaoCliente As Global.System.Data.DataColumn
        
        Private columnValidadeCliente As Global.System.Data.DataColumn
        
        Private columnCGCCliente As Global.System.Data.DataColumn
        
        Private columnLimiteCredCliente As Global.System.Data.DataColumn
        
        Private columnContatoCliente As Global.System.Data.DataColumn
        
        Private columnInscricaoEstadCliente As Global.System.Data.DataColumn
        
        Private columnAtividadeCliente As Global.System.Data.DataColumn
        
        Private columnFaxCliente As Global.System.Data.DataColumn
        
        Private columnFisicaCliente As Global.System.Data.DataColumn
        
        Private columnJuridicaCliente As Global.System.Data.DataColumn
        
        Private columnIdentidadeCliente As Global.System.Data.DataColumn
        
        Private columnCpfCliente As Global.System.Data.DataColumn
        
        Private columnNascimentoCliente As Global.System.Data.DataColumn
        
        Private columnFiliacaoCliente As Global.System.Data.DataColumn
        
        Private columnProfissaoCliente As Global.System.Data.DataColumn
        
        Private columnFantasiaApelidoCliente As Global.System.Data.DataColumn
        
        Private columnUlTvendaCliente As Global.System.Data.DataColumn
        
        Private columnInativoCliente As Global.System.Data.DataColumn
        
        Private columnRdMensalCliente As Global.System.Data.DataColumn
        
        Private columnEmpresaCliente As Global.System.Data.DataColumn
        
        Private columnDataCobrancaCliente As Global.System.Data.DataColumn
        
        Private columnComplementoCliente As Global.System.Data.DataColumn
        
        Private columnCodRegimeTribCliente As Global.System.Data.DataColumn
        
        Private columnRegimeTributarioCliente As Global.System.Data.DataColumn
        
        Private columnCelularCliente As Global.System.Data.DataColumn
        
        Private columnCodMunicipioCliente As Global.System.Data.DataColumn
        
        Private columnNumeroCliente As Global.System.Data.DataColumn
        
        Private columnTipoPrecoCliente As Global.System.Data.DataColumn
        
        Private columnCodPaisCliente As Global.System.Data.DataColumn
        
        Private columnMatriculaConvenioCliente As Global.System.Data.DataColumn
        
        Private columnTipoDocCliente As Global.System.Data.DataColumn
        
        Private columnDataUltFaturaCliente As Global.System.Data.DataColumn
        
        Private columnLimiteCliente As Global.System.Data.DataColumn
        
        Private columnSaldoLimite As Global.System.Data.DataColumn
        
        Private columnReceberCliente As Global.System.Data.DataColumn
        
        Private columnRecebidasCliente As Global.System.Data.DataColumn
        
        Private columnVencidasCliente As Global.System.Data.DataColumn
        
        Private columnUltimaVendaCliente As Global.System.Data.DataColumn
        
        Private columnDiaPagamentoCliente As Global.System.Data.DataColumn
        
        Private columnTipoPrazoCliente As Global.System.Data.DataColumn
        
        Private columnCaixaCliente As Global.System.Data.DataColumn
        
        Private columnUsuarioCliente As Global.System.Data.DataColumn
        
        Private columnDividaCliente As Global.System.Data.DataColumn
        
        Private columnJurosCliente As Global.System.Data.DataColumn
        
        Private columnApagarCliente As Global.System.Data.DataColumn
        
        Private columnRecebimentoEmCliente As Global.System.Data.DataColumn
        
        Private columnEmitirReciboCliente As Global.System.Data.DataColumn
        
        Private columnBancoCliente As Global.System.Data.DataColumn
        
        Private columnAgenciaCliente As Global.System.Data.DataColumn
        
        Private columnContaCliente As Global.System.Data.DataColumn
        
        Private columnnChequeCliente As Global.System.Data.DataColumn
        
        Private columnEmitenteCliente As Global.System.Data.DataColumn
        
        Private columnDepositoCliente As Global.System.Data.DataColumn
        
        Private columnDevolucao1Cliente As Global.System.Data.DataColumn
        
        Private columnDevolucao2Cliente As Global.System.Data.DataColumn
        
        Private columnRepresentacaoCliente As Global.System.Data.DataColumn
        
        Private columnImagemCliente As Global.System.Data.DataColumn
        
        Private columnLiberadoCliente As Global.System.Data.DataColumn
        
        Private columnBloqueadoPorAtrazoCliente As Global.System.Data.DataColumn
        
        Private columnBloqueadoPorAnalizeDeCreditoCliente As Global.System.Data.DataColumn
        
        Private columnBloqueadoPorCriterioDaGerenciaCliente As Global.System.Data.DataColumn
        
        Private columnDiasPagMensalCliente As Global.System.Data.DataColumn
        
        Private columnDiasPagVencimentoCliente As Global.System.Data.DataColumn
        
        Private columnCaminhoDaImagemCliente As Global.System.Data.DataColumn
        
        Private columnConjugueSocioCliente As Global.System.Data.DataColumn
        
        Private columnPedidoVendaCliente As Global.System.Data.DataColumn
        
        Private columnContratoFichaCliente As Global.System.Data.DataColumn
        
        Private columnValorVencidoCliente As Global.System.Data.DataColumn
        
        Private columnMarcCliente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_CLIENTE"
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
        Public ReadOnly Property ControleClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnderecoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnderecoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BairroClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CidadeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidadeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EstadoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CepClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCepCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelefoneClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefoneCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefBanClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefBanCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCadastroClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCadastroCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VendedorClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ObsClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property eMailClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumCartaoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumCartaoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidadeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidadeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CGCClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCGCCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LimiteCredClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteCredCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContatoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContatoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InscricaoEstadClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInscricaoEstadCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AtividadeClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAtividadeCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaxClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FisicaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFisicaCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JuridicaClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuridicaCliente
            End Get
        End Property
        
    End Class
    
End Class
