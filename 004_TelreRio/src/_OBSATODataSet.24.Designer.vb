Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_RECEBERDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_RECEBERRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleReceber = New Global.System.Data.DataColumn("ControleReceber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleReceber)
            Me.columnDataEmissaoReceber = New Global.System.Data.DataColumn("DataEmissaoReceber", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataEmissaoReceber)
            Me.columnClienteReceber = New Global.System.Data.DataColumn("ClienteReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteReceber)
            Me.columnNumeroDocReceber = New Global.System.Data.DataColumn("NumeroDocReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDocReceber)
            Me.columnParcelaReceber = New Global.System.Data.DataColumn("ParcelaReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelaReceber)
            Me.columnVencimentoReceber = New Global.System.Data.DataColumn("VencimentoReceber", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVencimentoReceber)
            Me.columnDiasReceber = New Global.System.Data.DataColumn("DiasReceber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiasReceber)
            Me.columnValorReceber = New Global.System.Data.DataColumn("ValorReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorReceber)
            Me.columnTotalPagoReceber = New Global.System.Data.DataColumn("TotalPagoReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPagoReceber)
            Me.columnValorDividaReceber = New Global.System.Data.DataColumn("ValorDividaReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorDividaReceber)
            Me.columnJurosReceber = New Global.System.Data.DataColumn("JurosReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJurosReceber)
            Me.columnAcrescimoReceber = New Global.System.Data.DataColumn("AcrescimoReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcrescimoReceber)
            Me.columnDescontoReceber = New Global.System.Data.DataColumn("DescontoReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoReceber)
            Me.columnDescontoPercReceber = New Global.System.Data.DataColumn("DescontoPercReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoPercReceber)
            Me.columnValorApagarReceber = New Global.System.Data.DataColumn("ValorApagarReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorApagarReceber)
            Me.columnTipoDocReceber = New Global.System.Data.DataColumn("TipoDocReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocReceber)
            Me.columnHaverReceber = New Global.System.Data.DataColumn("HaverReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaverReceber)
            Me.columnCobrancaReceber = New Global.System.Data.DataColumn("CobrancaReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCobrancaReceber)
            Me.columnDescontoMaxValorReceber = New Global.System.Data.DataColumn("DescontoMaxValorReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoMaxValorReceber)
            Me.columnDescontoMaxPercReceber = New Global.System.Data.DataColumn("DescontoMaxPercReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoMaxPercReceber)
            Me.columnVendedorReceber = New Global.System.Data.DataColumn("VendedorReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorReceber)
            Me.columnValorFaturaReceber = New Global.System.Data.DataColumn("ValorFaturaReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorFaturaReceber)
            Me.columnCaixaReceber = New Global.System.Data.DataColumn("CaixaReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaReceber)
            Me.columnUsuarioReceber = New Global.System.Data.DataColumn("UsuarioReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioReceber)
            Me.columnComputadorReceber = New Global.System.Data.DataColumn("ComputadorReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputadorReceber)
            Me.columnDataPagamentoReceber = New Global.System.Data.DataColumn("DataPagamentoReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPagamentoReceber)
            Me.columnRecebimentoEmReceber = New Global.System.Data.DataColumn("RecebimentoEmReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecebimentoEmReceber)
            Me.columnComissaoReceber = New Global.System.Data.DataColumn("ComissaoReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComissaoReceber)
            Me.columnStatusReceber = New Global.System.Data.DataColumn("StatusReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusReceber)
            Me.columnDtDeposito1Receber = New Global.System.Data.DataColumn("DtDeposito1Receber", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtDeposito1Receber)
            Me.columnDtDeposito2Receber = New Global.System.Data.DataColumn("DtDeposito2Receber", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtDeposito2Receber)
            Me.columnDtCompensaReceber = New Global.System.Data.DataColumn("DtCompensaReceber", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtCompensaReceber)
            Me.columnDtDevolucao1Receber = New Global.System.Data.DataColumn("DtDevolucao1Receber", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtDevolucao1Receber)
            Me.columnDtDevolucao2Receber = New Global.System.Data.DataColumn("DtDevolucao2Receber", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDtDevolucao2Receber)
            Me.columnNrGrupoReceber = New Global.System.Data.DataColumn("NrGrupoReceber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrGrupoReceber)
            Me.columnNrCotaReceber = New Global.System.Data.DataColumn("NrCotaReceber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrCotaReceber)
            Me.columnContratoReceber = New Global.System.Data.DataColumn("ContratoReceber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContratoReceber)
            Me.columnContaReceber = New Global.System.Data.DataColumn("ContaReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContaReceber)
            Me.columnCodBancoReceber = New Global.System.Data.DataColumn("CodBancoReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodBancoReceber)
            Me.columnBancoReceber = New Global.System.Data.DataColumn("BancoReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoReceber)
            Me.columnAgenciaReceber = New Global.System.Data.DataColumn("AgenciaReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenciaReceber)
            Me.columnContaBancReceber = New Global.System.Data.DataColumn("ContaBancReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContaBancReceber)
            Me.columnnChequeReceber = New Global.System.Data.DataColumn("nChequeReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnChequeReceber)
            Me.columnEmitenteReceber = New Global.System.Data.DataColumn("EmitenteReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitenteReceber)
            Me.columnObsCheque = New Global.System.Data.DataColumn("ObsCheque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsCheque)
            Me.columnDataCobraReceber = New Global.System.Data.DataColumn("DataCobraReceber", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCobraReceber)
            Me.columnTipoCobranca = New Global.System.Data.DataColumn("TipoCobranca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCobranca)
            Me.columnOrigemReceber = New Global.System.Data.DataColumn("OrigemReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigemReceber)
            Me.columnDividaReceber = New Global.System.Data.DataColumn("DividaReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividaReceber)
            Me.columnPedidoVendaReceber = New Global.System.Data.DataColumn("PedidoVendaReceber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoVendaReceber)
            Me.columnMesesAtrazadosReceber = New Global.System.Data.DataColumn("MesesAtrazadosReceber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesesAtrazadosReceber)
            Me.columnQuitada = New Global.System.Data.DataColumn("Quitada", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuitada)
            Me.columnControleClienteReceber = New Global.System.Data.DataColumn("ControleClienteReceber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleClienteReceber)
            Me.columnCodClienteReceber = New Global.System.Data.DataColumn("CodClienteReceber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodClienteReceber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleReceber}, true))
            Me.columnControleReceber.AutoIncrement = true
            Me.columnControleReceber.AutoIncrementSeed = -1
            Me.columnControleReceber.AutoIncrementStep = -1
            Me.columnControleReceber.AllowDBNull = false
            Me.columnControleReceber.ReadOnly = true
            Me.columnControleReceber.Unique = true
            Me.columnClienteReceber.MaxLength = 200
            Me.columnNumeroDocReceber.MaxLength = 20
            Me.columnParcelaReceber.MaxLength = 40
            Me.columnTipoDocReceber.MaxLength = 50
            Me.columnCobrancaReceber.MaxLength = 200
            Me.columnVendedorReceber.MaxLength = 50
            Me.columnCaixaReceber.MaxLength = 50
            Me.columnUsuarioReceber.MaxLength = 50
            Me.columnComputadorReceber.MaxLength = 50
            Me.columnDataPagamentoReceber.MaxLength = 50
            Me.columnRecebimentoEmReceber.MaxLength = 50
            Me.columnStatusReceber.MaxLength = 50
            Me.columnContaReceber.MaxLength = 50
            Me.columnCodBancoReceber.MaxLength = 50
            Me.columnBancoReceber.MaxLength = 50
            Me.columnAgenciaReceber.MaxLength = 50
            Me.columnContaBancReceber.MaxLength = 50
            Me.columnnChequeReceber.MaxLength = 50
            Me.columnEmitenteReceber.MaxLength = 50
            Me.columnObsCheque.MaxLength = 300
            Me.columnTipoCobranca.MaxLength = 50
            Me.columnOrigemReceber.MaxLength = 50
            Me.columnDividaReceber.MaxLength = 50
            Me.columnCodClienteReceber.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_RECEBERRow() As TAB_RECEBERRow
            Return CType(Me.NewRow,TAB_RECEBERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_RECEBERRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_RECEBERRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_RECEBERRowChanged(Me, New TAB_RECEBERRowChangeEvent(CType(e.Row,TAB_RECEBERRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_RECEBERRowChanging(Me, New TAB_RECEBERRowChangeEvent(CType(e.Row,TAB_RECEBERRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAB_RECEBERRowDeleted(Me, New TAB_RECEBERRowChangeEvent(CType(e.Row,TAB_RECEBERRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAB_RECEBERRowDeleting(Me, New TAB_RECEBERRowChangeEvent(CType(e.Row,TAB_RECEBERRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_RECEBERRow(ByVal row As TAB_RECEBERRow)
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
            attribute2.FixedValue = "TAB_RECEBERDataTable"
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
    Partial Public Class TAB_VENDEDORDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDEDORRow)
        
        Private columnControleVendedor As Global.System.Data.DataColumn
        
        Private columnCodigoVendedor As Global.System.Data.DataColumn
        
        Private columnNomeVendedor As Global.System.Data.DataColumn
        
        Private columnCPFVendedor As Global.System.Data.DataColumn
        
        Private columnSenhaVendedor As Global.System.Data.DataColumn
        
        Private columnEnderecoVendedor As Global.System.Data.DataColumn
        
        Private columnComplementoVendedor As Global.System.Data.DataColumn
        
        Private columnBairroVendedor As Global.System.Data.DataColumn
        
        Private columnCidadeTailandia As Global.System.Data.DataColumn
        
        Private columnUFVendedor As Global.System.Data.DataColumn
        
        Private columnCEPVendedor As Global.System.Data.DataColumn
        
        Private columnTelefoneVendedor As Global.System.Data.DataColumn
        
        Private columnCelularVendedor As Global.System.Data.DataColumn
        
        Private columneMailVendedor As Global.System.Data.DataColumn
        
        Private columnHoraEntraVendedor As Global.System.Data.DataColumn
        
        Private columnHoraSaidaVendedor As Global.System.Data.DataColumn
        
        Private columnCmPercAvistaVendedor As Global.System.Data.DataColumn
        
        Private columnCmPercPrazoVendedor As Global.System.Data.DataColumn
        
        Private columnCmPercRecVendedor As Global.System.Data.DataColumn
        
        Private columnEntradAvistaVendedor As Global.System.Data.DataColumn
        
        Private columnEntradPrazoVendedor As Global.System.Data.DataColumn
        
        Private columnTotalDeVendasVendedor As Global.System.Data.DataColumn
        
        Private columnRecebimentosVendedor As Global.System.Data.DataColumn
        
        Private columnRecCmValorVistaVendedor As Global.System.Data.DataColumn
        
        Private columnRecCmValorPrazoVendedor As Global.System.Data.DataColumn
        
        Private columnRecCmRecebimentosVendedor As Global.System.Data.DataColumn
        
        Private columnRecCmRecebimentosAvistaVendedor As Global.System.Data.DataColumn
        
        Private columnValorTotalDeCmReceberVendedor As Global.System.Data.DataColumn
        
        Private columnNrVendasVendedor As Global.System.Data.DataColumn
        
        Private columnNrRecebimentosVendedor As Global.System.Data.DataColumn
        
        Private columnDataCadVendedor As Global.System.Data.DataColumn
        
        Private columnDataPesqVendedor As Global.System.Data.DataColumn
        
        Private columnInativo As Global.System.Data.DataColumn
        
        Private columnAlterarPrecoVendaVend As Global.System.Data.DataColumn
        
        Private columnTipoDocVendedor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_VENDEDOR"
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
        Public ReadOnly Property ControleVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodigoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NomeVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CPFVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPFVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SenhaVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSenhaVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EnderecoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnderecoVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplementoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplementoVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BairroVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBairroVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CidadeTailandiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidadeTailandia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UFVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CEPVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEPVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelefoneVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefoneVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CelularVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCelularVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property eMailVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraEntraVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraEntraVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraSaidaVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraSaidaVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CmPercAvistaVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmPercAvistaVendedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CmPercPrazoVendedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmPercPrazoVendedor
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDEDORRowChanging As TAB_VENDEDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDEDORRowChanged As TAB_VENDEDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDEDORRowDeleting As TAB_VENDEDORRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDEDORRowDeleted As TAB_VENDEDORRowChangeEventHandler
        
    End Class
    
End Class
