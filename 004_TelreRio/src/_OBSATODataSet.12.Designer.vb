Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_ESTOQUEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_ESTOQUERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_ESTOQUERow() As TAB_ESTOQUERow
            Return CType(Me.NewRow,TAB_ESTOQUERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_ESTOQUERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_ESTOQUERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAB_ESTOQUERowChangedEvent) Is Nothing) Then
                RaiseEvent TAB_ESTOQUERowChanged(Me, New TAB_ESTOQUERowChangeEvent(CType(e.Row,TAB_ESTOQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAB_ESTOQUERowChangingEvent) Is Nothing) Then
                RaiseEvent TAB_ESTOQUERowChanging(Me, New TAB_ESTOQUERowChangeEvent(CType(e.Row,TAB_ESTOQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAB_ESTOQUERowDeletedEvent) Is Nothing) Then
                RaiseEvent TAB_ESTOQUERowDeleted(Me, New TAB_ESTOQUERowChangeEvent(CType(e.Row,TAB_ESTOQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAB_ESTOQUERowDeletingEvent) Is Nothing) Then
                RaiseEvent TAB_ESTOQUERowDeleting(Me, New TAB_ESTOQUERowChangeEvent(CType(e.Row,TAB_ESTOQUERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_ESTOQUERow(ByVal row As TAB_ESTOQUERow)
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
            attribute2.FixedValue = "TAB_ESTOQUEDataTable"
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
    Partial Public Class TAB_VENDADataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDARow)
        
        Private columnComputadorVenda As Global.System.Data.DataColumn
        
        Private columnVendedorVenda As Global.System.Data.DataColumn
        
        Private columnItemVenda As Global.System.Data.DataColumn
        
        Private columnDataVenda As Global.System.Data.DataColumn
        
        Private columnCodNomeCliVenda As Global.System.Data.DataColumn
        
        Private columnNomeCliVenda As Global.System.Data.DataColumn
        
        Private columnCPFCNPJVenda As Global.System.Data.DataColumn
        
        Private columnEnderecoVenda As Global.System.Data.DataColumn
        
        Private columnBairroVenda As Global.System.Data.DataColumn
        
        Private columnCidadeVenda As Global.System.Data.DataColumn
        
        Private columnUFVenda As Global.System.Data.DataColumn
        
        Private columnTelefoneVenda As Global.System.Data.DataColumn
        
        Private columnDocRGVenda As Global.System.Data.DataColumn
        
        Private columnObsVenda As Global.System.Data.DataColumn
        
        Private columnTipoVenda As Global.System.Data.DataColumn
        
        Private columnStatusVendaOrcPreVenda As Global.System.Data.DataColumn
        
        Private columnHoraVenda As Global.System.Data.DataColumn
        
        Private columnSubTotalVenda As Global.System.Data.DataColumn
        
        Private columnDescontoVenda As Global.System.Data.DataColumn
        
        Private columnAcrescimoVenda As Global.System.Data.DataColumn
        
        Private columnTotalComDescVenda As Global.System.Data.DataColumn
        
        Private columnAVistaVenda As Global.System.Data.DataColumn
        
        Private columnValorPagoVenda As Global.System.Data.DataColumn
        
        Private columnAPrazoVenda As Global.System.Data.DataColumn
        
        Private columnTrocoVenda As Global.System.Data.DataColumn
        
        Private columnServicosVenda As Global.System.Data.DataColumn
        
        Private columnContratoFichaVenda As Global.System.Data.DataColumn
        
        Private columnAtendentesVenda As Global.System.Data.DataColumn
        
        Private columnTributosVenda As Global.System.Data.DataColumn
        
        Private columnDescPercentualVenda As Global.System.Data.DataColumn
        
        Private columnCaixaVenda As Global.System.Data.DataColumn
        
        Private columnUsuarioVenda As Global.System.Data.DataColumn
        
        Private columnParcelasVendas As Global.System.Data.DataColumn
        
        Private columnFormasPagVenda As Global.System.Data.DataColumn
        
        Private columnImpostosVenda As Global.System.Data.DataColumn
        
        Private columnImagemCliVenda As Global.System.Data.DataColumn
        
        Private columnPercComissaoVenda As Global.System.Data.DataColumn
        
        Private columnValorComissaoVenda As Global.System.Data.DataColumn
        
        Private columnTipoDePrazoVenda As Global.System.Data.DataColumn
        
        Private columnID_ChaveNFeVenda As Global.System.Data.DataColumn
        
        Private columnIndPagtoNFeVenda As Global.System.Data.DataColumn
        
        Private columnModNFeVenda As Global.System.Data.DataColumn
        
        Private columnSerieNFeVenda As Global.System.Data.DataColumn
        
        Private columnTipoAmbNFeVenda As Global.System.Data.DataColumn
        
        Private columnControleCaixa1Venda As Global.System.Data.DataColumn
        
        Private columnPedidoVenda As Global.System.Data.DataColumn
        
        Private columnImageQrCodeNFCeVenda As Global.System.Data.DataColumn
        
        Private columnSeriePlacaVenda As Global.System.Data.DataColumn
        
        Private columnEquipamentoVeiculoVenda As Global.System.Data.DataColumn
        
        Private columnBloqueadaVenda As Global.System.Data.DataColumn
        
        Private columnnProtNFeVenda As Global.System.Data.DataColumn
        
        Private columnHoraFimVenda As Global.System.Data.DataColumn
        
        Private columnValorFormaPagVenda As Global.System.Data.DataColumn
        
        Private columnPercFormaPagVenda As Global.System.Data.DataColumn
        
        Private columnDocDescFormaPagVenda As Global.System.Data.DataColumn
        
        Private columnCodMunCliVenda As Global.System.Data.DataColumn
        
        Private columnSelecVenda As Global.System.Data.DataColumn
        
        Private columnTentativaCupomVenda As Global.System.Data.DataColumn
        
        Private columnCEPVenda As Global.System.Data.DataColumn
        
        Private columnXmlVenda As Global.System.Data.DataColumn
        
        Private columnVencimentosSegVenda As Global.System.Data.DataColumn
        
        Private columnComplVenda As Global.System.Data.DataColumn
        
        Private _columnCNPJVenda As Global.System.Data.DataColumn
        
        Private columnVolumesVenda As Global.System.Data.DataColumn
        
        Private columnNumNFeVenda As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_VENDA"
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
        Public ReadOnly Property ComputadorVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComputadorVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VendedorVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodNomeCliVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodNomeCliVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeCliVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeCliVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPFCNPJVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPFCNPJVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnderecoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnderecoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BairroVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CidadeVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidadeVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelefoneVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefoneVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocRGVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocRGVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ObsVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusVendaOrcPreVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusVendaOrcPreVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubTotalVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTotalVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescontoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescontoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcrescimoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcrescimoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalComDescVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalComDescVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AVistaVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVistaVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorPagoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorPagoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APrazoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPrazoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrocoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrocoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServicosVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServicosVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContratoFichaVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContratoFichaVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AtendentesVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAtendentesVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TributosVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTributosVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescPercentualVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescPercentualVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaixaVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsuarioVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParcelasVendasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParcelasVendas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FormasPagVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormasPagVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImpostosVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpostosVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImagemCliVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagemCliVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercComissaoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercComissaoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorComissaoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorComissaoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoDePrazoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDePrazoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ID_ChaveNFeVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ChaveNFeVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IndPagtoNFeVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndPagtoNFeVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModNFeVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModNFeVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SerieNFeVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieNFeVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoAmbNFeVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAmbNFeVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ControleCaixa1VendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleCaixa1Venda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedidoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImageQrCodeNFCeVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageQrCodeNFCeVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeriePlacaVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeriePlacaVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EquipamentoVeiculoVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipamentoVeiculoVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BloqueadaVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueadaVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nProtNFeVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnProtNFeVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraFimVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFimVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorFormaPagVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorFormaPagVenda
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDARowChanging As TAB_VENDARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDARowChanged As TAB_VENDARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDARowDeleting As TAB_VENDARowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDARowDeleted As TAB_VENDARowChangeEventHandler
        
    End Class
    
End Class
