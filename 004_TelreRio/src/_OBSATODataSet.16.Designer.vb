Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDA_PRODUTOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDA_PRODUTOSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigoBarrasProd = MyBase.Columns("CodigoBarrasProd")
            Me.columnProdutoProd = MyBase.Columns("ProdutoProd")
            Me.columnUNProd = MyBase.Columns("UNProd")
            Me.columnQuantidadeProd = MyBase.Columns("QuantidadeProd")
            Me.columnPrecoUntProd = MyBase.Columns("PrecoUntProd")
            Me.columnPrecoTotalProd = MyBase.Columns("PrecoTotalProd")
            Me.columnVendedorProd = MyBase.Columns("VendedorProd")
            Me.columnMarcaProd = MyBase.Columns("MarcaProd")
            Me.columnCorProd = MyBase.Columns("CorProd")
            Me.columnDescontoProd = MyBase.Columns("DescontoProd")
            Me.columnTamanhoProd = MyBase.Columns("TamanhoProd")
            Me.columnPesoProd = MyBase.Columns("PesoProd")
            Me.columnLocalizacaoProd = MyBase.Columns("LocalizacaoProd")
            Me.columnQuantVarejoProd = MyBase.Columns("QuantVarejoProd")
            Me.columnQuantDepositoProd = MyBase.Columns("QuantDepositoProd")
            Me.columnDataProd = MyBase.Columns("DataProd")
            Me.columnDescPercentualItemProd = MyBase.Columns("DescPercentualItemProd")
            Me.columnTipoDeQuantidadeProd = MyBase.Columns("TipoDeQuantidadeProd")
            Me.columnCasasDecimaisProd = MyBase.Columns("CasasDecimaisProd")
            Me.columnAliquotaProd = MyBase.Columns("AliquotaProd")
            Me.columnTributosProd = MyBase.Columns("TributosProd")
            Me.columnImpostosProd = MyBase.Columns("ImpostosProd")
            Me.columnCaixaProd = MyBase.Columns("CaixaProd")
            Me.columnFormaPagProd = MyBase.Columns("FormaPagProd")
            Me.columnUsuarioProd = MyBase.Columns("UsuarioProd")
            Me.columnTipoPrazoProd = MyBase.Columns("TipoPrazoProd")
            Me.columnStatusProd = MyBase.Columns("StatusProd")
            Me.columnDataCancelProd = MyBase.Columns("DataCancelProd")
            Me.columnTipoVendaProd = MyBase.Columns("TipoVendaProd")
            Me.columnnItemProd = MyBase.Columns("nItemProd")
            Me.columnCodCliProd = MyBase.Columns("CodCliProd")
            Me.columnPreSaldoProd = MyBase.Columns("PreSaldoProd")
            Me.columnQtdAtualEstoqueProd = MyBase.Columns("QtdAtualEstoqueProd")
            Me.columnVolumesVendaProd = MyBase.Columns("VolumesVendaProd")
            Me.columnPedidoVendaProduto = MyBase.Columns("PedidoVendaProduto")
            Me.columnControleProduto = MyBase.Columns("ControleProduto")
            Me.columnValorLiquidoProd = MyBase.Columns("ValorLiquidoProd")
            Me.columnCustoMedioEstoqueProd = MyBase.Columns("CustoMedioEstoqueProd")
            Me.columnMargemMediaLucroEstoqueProd = MyBase.Columns("MargemMediaLucroEstoqueProd")
            Me.columnServicoVendaProd = MyBase.Columns("ServicoVendaProd")
            Me.columnPrUnitCustoProd = MyBase.Columns("PrUnitCustoProd")
            Me.columnPrTotalCustoProd = MyBase.Columns("PrTotalCustoProd")
            Me.columnMargemLucroProd = MyBase.Columns("MargemLucroProd")
            Me.columnLucroRealProd = MyBase.Columns("LucroRealProd")
            Me.columnIdFornecedor = MyBase.Columns("IdFornecedor")
            Me.columnNomeFornecedorProd = MyBase.Columns("NomeFornecedorProd")
            Me.columnGrupoProd = MyBase.Columns("GrupoProd")
            Me.columnSubGrupoProd = MyBase.Columns("SubGrupoProd")
            Me.columnFiscalProd = MyBase.Columns("FiscalProd")
            Me.columnCnpjProd = MyBase.Columns("CnpjProd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodigoBarrasProd = New Global.System.Data.DataColumn("CodigoBarrasProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoBarrasProd)
            Me.columnProdutoProd = New Global.System.Data.DataColumn("ProdutoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProdutoProd)
            Me.columnUNProd = New Global.System.Data.DataColumn("UNProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNProd)
            Me.columnQuantidadeProd = New Global.System.Data.DataColumn("QuantidadeProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantidadeProd)
            Me.columnPrecoUntProd = New Global.System.Data.DataColumn("PrecoUntProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecoUntProd)
            Me.columnPrecoTotalProd = New Global.System.Data.DataColumn("PrecoTotalProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecoTotalProd)
            Me.columnVendedorProd = New Global.System.Data.DataColumn("VendedorProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorProd)
            Me.columnMarcaProd = New Global.System.Data.DataColumn("MarcaProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcaProd)
            Me.columnCorProd = New Global.System.Data.DataColumn("CorProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorProd)
            Me.columnDescontoProd = New Global.System.Data.DataColumn("DescontoProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoProd)
            Me.columnTamanhoProd = New Global.System.Data.DataColumn("TamanhoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTamanhoProd)
            Me.columnPesoProd = New Global.System.Data.DataColumn("PesoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoProd)
            Me.columnLocalizacaoProd = New Global.System.Data.DataColumn("LocalizacaoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalizacaoProd)
            Me.columnQuantVarejoProd = New Global.System.Data.DataColumn("QuantVarejoProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantVarejoProd)
            Me.columnQuantDepositoProd = New Global.System.Data.DataColumn("QuantDepositoProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantDepositoProd)
            Me.columnDataProd = New Global.System.Data.DataColumn("DataProd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataProd)
            Me.columnDescPercentualItemProd = New Global.System.Data.DataColumn("DescPercentualItemProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescPercentualItemProd)
            Me.columnTipoDeQuantidadeProd = New Global.System.Data.DataColumn("TipoDeQuantidadeProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDeQuantidadeProd)
            Me.columnCasasDecimaisProd = New Global.System.Data.DataColumn("CasasDecimaisProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCasasDecimaisProd)
            Me.columnAliquotaProd = New Global.System.Data.DataColumn("AliquotaProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaProd)
            Me.columnTributosProd = New Global.System.Data.DataColumn("TributosProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTributosProd)
            Me.columnImpostosProd = New Global.System.Data.DataColumn("ImpostosProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostosProd)
            Me.columnCaixaProd = New Global.System.Data.DataColumn("CaixaProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaProd)
            Me.columnFormaPagProd = New Global.System.Data.DataColumn("FormaPagProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPagProd)
            Me.columnUsuarioProd = New Global.System.Data.DataColumn("UsuarioProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioProd)
            Me.columnTipoPrazoProd = New Global.System.Data.DataColumn("TipoPrazoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrazoProd)
            Me.columnStatusProd = New Global.System.Data.DataColumn("StatusProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusProd)
            Me.columnDataCancelProd = New Global.System.Data.DataColumn("DataCancelProd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCancelProd)
            Me.columnTipoVendaProd = New Global.System.Data.DataColumn("TipoVendaProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoVendaProd)
            Me.columnnItemProd = New Global.System.Data.DataColumn("nItemProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnItemProd)
            Me.columnCodCliProd = New Global.System.Data.DataColumn("CodCliProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCliProd)
            Me.columnPreSaldoProd = New Global.System.Data.DataColumn("PreSaldoProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreSaldoProd)
            Me.columnQtdAtualEstoqueProd = New Global.System.Data.DataColumn("QtdAtualEstoqueProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtdAtualEstoqueProd)
            Me.columnVolumesVendaProd = New Global.System.Data.DataColumn("VolumesVendaProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumesVendaProd)
            Me.columnPedidoVendaProduto = New Global.System.Data.DataColumn("PedidoVendaProduto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoVendaProduto)
            Me.columnControleProduto = New Global.System.Data.DataColumn("ControleProduto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleProduto)
            Me.columnValorLiquidoProd = New Global.System.Data.DataColumn("ValorLiquidoProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorLiquidoProd)
            Me.columnCustoMedioEstoqueProd = New Global.System.Data.DataColumn("CustoMedioEstoqueProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustoMedioEstoqueProd)
            Me.columnMargemMediaLucroEstoqueProd = New Global.System.Data.DataColumn("MargemMediaLucroEstoqueProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargemMediaLucroEstoqueProd)
            Me.columnServicoVendaProd = New Global.System.Data.DataColumn("ServicoVendaProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicoVendaProd)
            Me.columnPrUnitCustoProd = New Global.System.Data.DataColumn("PrUnitCustoProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrUnitCustoProd)
            Me.columnPrTotalCustoProd = New Global.System.Data.DataColumn("PrTotalCustoProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrTotalCustoProd)
            Me.columnMargemLucroProd = New Global.System.Data.DataColumn("MargemLucroProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargemLucroProd)
            Me.columnLucroRealProd = New Global.System.Data.DataColumn("LucroRealProd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLucroRealProd)
            Me.columnIdFornecedor = New Global.System.Data.DataColumn("IdFornecedor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdFornecedor)
            Me.columnNomeFornecedorProd = New Global.System.Data.DataColumn("NomeFornecedorProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeFornecedorProd)
            Me.columnGrupoProd = New Global.System.Data.DataColumn("GrupoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupoProd)
            Me.columnSubGrupoProd = New Global.System.Data.DataColumn("SubGrupoProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubGrupoProd)
            Me.columnFiscalProd = New Global.System.Data.DataColumn("FiscalProd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscalProd)
            Me.columnCnpjProd = New Global.System.Data.DataColumn("CnpjProd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCnpjProd)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnControleProduto}, true))
            Me.columnCodigoBarrasProd.MaxLength = 100
            Me.columnProdutoProd.MaxLength = 100
            Me.columnUNProd.MaxLength = 8
            Me.columnVendedorProd.MaxLength = 20
            Me.columnMarcaProd.MaxLength = 100
            Me.columnCorProd.MaxLength = 20
            Me.columnTamanhoProd.MaxLength = 100
            Me.columnPesoProd.MaxLength = 100
            Me.columnLocalizacaoProd.MaxLength = 100
            Me.columnTipoDeQuantidadeProd.MaxLength = 50
            Me.columnCaixaProd.MaxLength = 50
            Me.columnFormaPagProd.MaxLength = 50
            Me.columnUsuarioProd.MaxLength = 50
            Me.columnTipoPrazoProd.MaxLength = 50
            Me.columnStatusProd.MaxLength = 50
            Me.columnTipoVendaProd.MaxLength = 50
            Me.columnCodCliProd.MaxLength = 50
            Me.columnControleProduto.AutoIncrement = true
            Me.columnControleProduto.AutoIncrementSeed = -1
            Me.columnControleProduto.AutoIncrementStep = -1
            Me.columnControleProduto.AllowDBNull = false
            Me.columnControleProduto.ReadOnly = true
            Me.columnControleProduto.Unique = true
            Me.columnServicoVendaProd.MaxLength = 200
            Me.columnNomeFornecedorProd.MaxLength = 300
            Me.columnGrupoProd.MaxLength = 150
            Me.columnSubGrupoProd.MaxLength = 150
            Me.columnCnpjProd.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_VENDA_PRODUTOSRow() As TAB_VENDA_PRODUTOSRow
            Return CType(Me.NewRow,TAB_VENDA_PRODUTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_VENDA_PRODUTOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_VENDA_PRODUTOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAB_VENDA_PRODUTOSRowChangedEvent) Is Nothing) Then
                RaiseEvent TAB_VENDA_PRODUTOSRowChanged(Me, New TAB_VENDA_PRODUTOSRowChangeEvent(CType(e.Row,TAB_VENDA_PRODUTOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAB_VENDA_PRODUTOSRowChangingEvent) Is Nothing) Then
                RaiseEvent TAB_VENDA_PRODUTOSRowChanging(Me, New TAB_VENDA_PRODUTOSRowChangeEvent(CType(e.Row,TAB_VENDA_PRODUTOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAB_VENDA_PRODUTOSRowDeletedEvent) Is Nothing) Then
                RaiseEvent TAB_VENDA_PRODUTOSRowDeleted(Me, New TAB_VENDA_PRODUTOSRowChangeEvent(CType(e.Row,TAB_VENDA_PRODUTOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAB_VENDA_PRODUTOSRowDeletingEvent) Is Nothing) Then
                RaiseEvent TAB_VENDA_PRODUTOSRowDeleting(Me, New TAB_VENDA_PRODUTOSRowChangeEvent(CType(e.Row,TAB_VENDA_PRODUTOSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_VENDA_PRODUTOSRow(ByVal row As TAB_VENDA_PRODUTOSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As _OBSATODataSet = New _OBSATODataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAB_VENDA_PRODUTOSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class TAB_USUARIOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_USUARIOSRow)
        
        Private columnControleUsuario As Global.System.Data.DataColumn
        
        Private columnNivel As Global.System.Data.DataColumn
        
        Private columnUsuario As Global.System.Data.DataColumn
        
        Private columnSenha As Global.System.Data.DataColumn
        
        Private columnImagem As Global.System.Data.DataColumn
        
        Private columnDataAcessoUlt As Global.System.Data.DataColumn
        
        Private columnHoraAcessoUlt As Global.System.Data.DataColumn
        
        Private columnAcessoEmpresa As Global.System.Data.DataColumn
        
        Private columnAcessoFornecedor As Global.System.Data.DataColumn
        
        Private columnAcessoClientes As Global.System.Data.DataColumn
        
        Private columnAcessoCompras As Global.System.Data.DataColumn
        
        Private columnAcessoEstoque As Global.System.Data.DataColumn
        
        Private columnAcessoVendas As Global.System.Data.DataColumn
        
        Private columnAcessoReceber As Global.System.Data.DataColumn
        
        Private columnAcessoPagar As Global.System.Data.DataColumn
        
        Private columnAcessoConfig As Global.System.Data.DataColumn
        
        Private columnAcessoLogin As Global.System.Data.DataColumn
        
        Private columnAcessoCaixa As Global.System.Data.DataColumn
        
        Private columnAcessoWeb As Global.System.Data.DataColumn
        
        Private columnAcessoAjuda As Global.System.Data.DataColumn
        
        Private columnAcessoSair As Global.System.Data.DataColumn
        
        Private columnAcessoAtualizarSistema As Global.System.Data.DataColumn
        
        Private columnAcessoLogAcessos As Global.System.Data.DataColumn
        
        Private columnAcessoCadVendedores As Global.System.Data.DataColumn
        
        Private columnMarcarTodos As Global.System.Data.DataColumn
        
        Private columnDesmarcarTodos As Global.System.Data.DataColumn
        
        Private columnCaixaUsuario As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_USUARIOS"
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
        Public ReadOnly Property ControleUsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControleUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NivelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNivel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SenhaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSenha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImagemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImagem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataAcessoUltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataAcessoUlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HoraAcessoUltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraAcessoUlt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoEmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoFornecedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoFornecedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcessoClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcessoClientes
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_USUARIOSRowChanging As TAB_USUARIOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_USUARIOSRowChanged As TAB_USUARIOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_USUARIOSRowDeleting As TAB_USUARIOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_USUARIOSRowDeleted As TAB_USUARIOSRowChangeEventHandler
        
    End Class
    
End Class
