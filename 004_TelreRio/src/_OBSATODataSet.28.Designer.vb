Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_FORNECEDORDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_FORNECEDORRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnControleFor = New Global.System.Data.DataColumn("ControleFor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleFor)
            Me.columnCodigoFor = New Global.System.Data.DataColumn("CodigoFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoFor)
            Me.columnEmpresaFor = New Global.System.Data.DataColumn("EmpresaFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresaFor)
            Me.columnContatoFor = New Global.System.Data.DataColumn("ContatoFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContatoFor)
            Me.columnEnderecoFor = New Global.System.Data.DataColumn("EnderecoFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnderecoFor)
            Me.columnBairroFor = New Global.System.Data.DataColumn("BairroFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroFor)
            Me.columnCidadeFor = New Global.System.Data.DataColumn("CidadeFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidadeFor)
            Me.columnEstadoFor = New Global.System.Data.DataColumn("EstadoFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoFor)
            Me.columnCEPFor = New Global.System.Data.DataColumn("CEPFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEPFor)
            Me.columnTelefoneFor = New Global.System.Data.DataColumn("TelefoneFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefoneFor)
            Me.columnFaxFor = New Global.System.Data.DataColumn("FaxFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxFor)
            Me.columnRefBanFor = New Global.System.Data.DataColumn("RefBanFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefBanFor)
            Me.columnCGCFor = New Global.System.Data.DataColumn("CGCFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCGCFor)
            Me.columnInscEstadFor = New Global.System.Data.DataColumn("InscEstadFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInscEstadFor)
            Me.columnDataFor = New Global.System.Data.DataColumn("DataFor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFor)
            Me.columnObsFor = New Global.System.Data.DataColumn("ObsFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsFor)
            Me.columneMailFor = New Global.System.Data.DataColumn("eMailFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneMailFor)
            Me.columnFantasiaApelidoFor = New Global.System.Data.DataColumn("FantasiaApelidoFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFantasiaApelidoFor)
            Me.columnTipoFisicaFor = New Global.System.Data.DataColumn("TipoFisicaFor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFisicaFor)
            Me.columnUltimaCompraFor = New Global.System.Data.DataColumn("UltimaCompraFor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimaCompraFor)
            Me.columnValorUltCompraFor = New Global.System.Data.DataColumn("ValorUltCompraFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorUltCompraFor)
            Me.columnDiaPagamentoFor = New Global.System.Data.DataColumn("DiaPagamentoFor", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaPagamentoFor)
            Me.columnTipoPrazoFor = New Global.System.Data.DataColumn("TipoPrazoFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrazoFor)
            Me.columnCodMunicipioFor = New Global.System.Data.DataColumn("CodMunicipioFor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMunicipioFor)
            Me.columnPlacaFor = New Global.System.Data.DataColumn("PlacaFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacaFor)
            Me.columnPlacaUFFor = New Global.System.Data.DataColumn("PlacaUFFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacaUFFor)
            Me.columnANTTFor = New Global.System.Data.DataColumn("ANTTFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANTTFor)
            Me.columnNumeroFor = New Global.System.Data.DataColumn("NumeroFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFor)
            Me.columnCodPaisFor = New Global.System.Data.DataColumn("CodPaisFor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPaisFor)
            Me.columnCelularFor = New Global.System.Data.DataColumn("CelularFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelularFor)
            Me.columnCelular2For = New Global.System.Data.DataColumn("Celular2For", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCelular2For)
            Me.columnContato2For = New Global.System.Data.DataColumn("Contato2For", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContato2For)
            Me.columnWebSiteFor = New Global.System.Data.DataColumn("WebSiteFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSiteFor)
            Me.columnNomeFor = New Global.System.Data.DataColumn("NomeFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeFor)
            Me.columnLimiteFor = New Global.System.Data.DataColumn("LimiteFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteFor)
            Me.columnSaldoLimiteFor = New Global.System.Data.DataColumn("SaldoLimiteFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoLimiteFor)
            Me.columnApagarFor = New Global.System.Data.DataColumn("ApagarFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApagarFor)
            Me.columnPagasFor = New Global.System.Data.DataColumn("PagasFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagasFor)
            Me.columnVencidasFor = New Global.System.Data.DataColumn("VencidasFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVencidasFor)
            Me.columnCaixaFor = New Global.System.Data.DataColumn("CaixaFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaFor)
            Me.columnUsuarioFor = New Global.System.Data.DataColumn("UsuarioFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioFor)
            Me.columnDividaFor = New Global.System.Data.DataColumn("DividaFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividaFor)
            Me.columnJurosFor = New Global.System.Data.DataColumn("JurosFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJurosFor)
            Me.columnApagarPagarFor = New Global.System.Data.DataColumn("ApagarPagarFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApagarPagarFor)
            Me.columnNaoSelecFor = New Global.System.Data.DataColumn("NaoSelecFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaoSelecFor)
            Me.columnDividaSelectFor = New Global.System.Data.DataColumn("DividaSelectFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDividaSelectFor)
            Me.columnJurosSelectFor = New Global.System.Data.DataColumn("JurosSelectFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJurosSelectFor)
            Me.columnAbatJurosSelectFor = New Global.System.Data.DataColumn("AbatJurosSelectFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbatJurosSelectFor)
            Me.columnSubTotalSelecFor = New Global.System.Data.DataColumn("SubTotalSelecFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalSelecFor)
            Me.columnDescSelectFor = New Global.System.Data.DataColumn("DescSelectFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescSelectFor)
            Me.columnAcrescSelecFor = New Global.System.Data.DataColumn("AcrescSelecFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcrescSelecFor)
            Me.columnPagamentoEmFor = New Global.System.Data.DataColumn("PagamentoEmFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagamentoEmFor)
            Me.columnEmitirRecFor = New Global.System.Data.DataColumn("EmitirRecFor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitirRecFor)
            Me.columnBancoFor = New Global.System.Data.DataColumn("BancoFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBancoFor)
            Me.columnAgenciaFor = New Global.System.Data.DataColumn("AgenciaFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgenciaFor)
            Me.columnContaFor = New Global.System.Data.DataColumn("ContaFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContaFor)
            Me.columnNchequeFor = New Global.System.Data.DataColumn("NchequeFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNchequeFor)
            Me.columnEmitenteFor = New Global.System.Data.DataColumn("EmitenteFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmitenteFor)
            Me.columnDepositoFor = New Global.System.Data.DataColumn("DepositoFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositoFor)
            Me.columnDevolucao1for = New Global.System.Data.DataColumn("Devolucao1for", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevolucao1for)
            Me.columnDevolucao2for = New Global.System.Data.DataColumn("Devolucao2for", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevolucao2for)
            Me.columnRepresentacaoFor = New Global.System.Data.DataColumn("RepresentacaoFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentacaoFor)
            Me.columnApagarSelecFor = New Global.System.Data.DataColumn("ApagarSelecFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApagarSelecFor)
            Me.columnTrocoSelecFor = New Global.System.Data.DataColumn("TrocoSelecFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrocoSelecFor)
            Me.columnImagemFor = New Global.System.Data.DataColumn("ImagemFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagemFor)
            Me.columnValorPagoSelecFor = New Global.System.Data.DataColumn("ValorPagoSelecFor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorPagoSelecFor)
            Me.columnPedidoCompraFor = New Global.System.Data.DataColumn("PedidoCompraFor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoCompraFor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleFor}, true))
            Me.columnControleFor.AutoIncrement = true
            Me.columnControleFor.AutoIncrementSeed = -1
            Me.columnControleFor.AutoIncrementStep = -1
            Me.columnControleFor.AllowDBNull = false
            Me.columnControleFor.ReadOnly = true
            Me.columnControleFor.Unique = true
            Me.columnCodigoFor.MaxLength = 50
            Me.columnEmpresaFor.MaxLength = 950
            Me.columnContatoFor.MaxLength = 50
            Me.columnEnderecoFor.MaxLength = 950
            Me.columnBairroFor.MaxLength = 50
            Me.columnCidadeFor.MaxLength = 50
            Me.columnEstadoFor.MaxLength = 2
            Me.columnCEPFor.MaxLength = 9
            Me.columnTelefoneFor.MaxLength = 50
            Me.columnFaxFor.MaxLength = 20
            Me.columnRefBanFor.MaxLength = 30
            Me.columnCGCFor.MaxLength = 18
            Me.columnInscEstadFor.MaxLength = 20
            Me.columnObsFor.MaxLength = 50
            Me.columneMailFor.MaxLength = 50
            Me.columnFantasiaApelidoFor.MaxLength = 50
            Me.columnTipoPrazoFor.MaxLength = 50
            Me.columnPlacaFor.MaxLength = 8
            Me.columnPlacaUFFor.MaxLength = 2
            Me.columnANTTFor.MaxLength = 20
            Me.columnNumeroFor.MaxLength = 10
            Me.columnCelularFor.MaxLength = 50
            Me.columnCelular2For.MaxLength = 50
            Me.columnContato2For.MaxLength = 30
            Me.columnWebSiteFor.MaxLength = 50
            Me.columnNomeFor.MaxLength = 50
            Me.columnCaixaFor.MaxLength = 50
            Me.columnUsuarioFor.MaxLength = 50
            Me.columnPagamentoEmFor.MaxLength = 50
            Me.columnBancoFor.MaxLength = 50
            Me.columnAgenciaFor.MaxLength = 50
            Me.columnContaFor.MaxLength = 50
            Me.columnNchequeFor.MaxLength = 50
            Me.columnEmitenteFor.MaxLength = 50
            Me.columnDepositoFor.MaxLength = 50
            Me.columnDevolucao1for.MaxLength = 50
            Me.columnDevolucao2for.MaxLength = 50
            Me.columnRepresentacaoFor.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_FORNECEDORRow() As TAB_FORNECEDORRow
            Return CType(Me.NewRow,TAB_FORNECEDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_FORNECEDORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_FORNECEDORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TAB_FORNECEDORRowChanged(Me, New TAB_FORNECEDORRowChangeEvent(CType(e.Row,TAB_FORNECEDORRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TAB_FORNECEDORRowChanging(Me, New TAB_FORNECEDORRowChangeEvent(CType(e.Row,TAB_FORNECEDORRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TAB_FORNECEDORRowDeleted(Me, New TAB_FORNECEDORRowChangeEvent(CType(e.Row,TAB_FORNECEDORRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TAB_FORNECEDORRowDeleting(Me, New TAB_FORNECEDORRowChangeEvent(CType(e.Row,TAB_FORNECEDORRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_FORNECEDORRow(ByVal row As TAB_FORNECEDORRow)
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
            attribute2.FixedValue = "TAB_FORNECEDORDataTable"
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
    Partial Public Class TAB_HAVER_RECDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_HAVER_RECRow)
        
        Private columnControleHaver As Global.System.Data.DataColumn
        
        Private columnDevedorHaver As Global.System.Data.DataColumn
        
        Private columnDataHaver As Global.System.Data.DataColumn
        
        Private columnValorHaver As Global.System.Data.DataColumn
        
        Private columnRecebimentoHaver As Global.System.Data.DataColumn
        
        Private columnCaixaHaver As Global.System.Data.DataColumn
        
        Private columnEmiteRecHaver As Global.System.Data.DataColumn
        
        Private columnDataCancelamentoHaver As Global.System.Data.DataColumn
        
        Private columnPedidoDocRecHaver As Global.System.Data.DataColumn
        
        Private columnCodCliHaver As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_HAVER_REC"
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
        Public ReadOnly Property ControleHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleHaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DevedorHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevedorHaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataHaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorHaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecebimentoHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecebimentoHaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CaixaHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaixaHaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmiteRecHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmiteRecHaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataCancelamentoHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCancelamentoHaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PedidoDocRecHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedidoDocRecHaver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodCliHaverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCliHaver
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_HAVER_RECRow
            Get
                Return CType(Me.Rows(index),TAB_HAVER_RECRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_HAVER_RECRowChanging As TAB_HAVER_RECRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_HAVER_RECRowChanged As TAB_HAVER_RECRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_HAVER_RECRowDeleting As TAB_HAVER_RECRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_HAVER_RECRowDeleted As TAB_HAVER_RECRowChangeEventHandler
        
    End Class
    
End Class
