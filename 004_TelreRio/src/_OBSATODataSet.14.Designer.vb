Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDADataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnComputadorVenda = New Global.System.Data.DataColumn("ComputadorVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputadorVenda)
            Me.columnVendedorVenda = New Global.System.Data.DataColumn("VendedorVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorVenda)
            Me.columnItemVenda = New Global.System.Data.DataColumn("ItemVenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemVenda)
            Me.columnDataVenda = New Global.System.Data.DataColumn("DataVenda", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataVenda)
            Me.columnCodNomeCliVenda = New Global.System.Data.DataColumn("CodNomeCliVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodNomeCliVenda)
            Me.columnNomeCliVenda = New Global.System.Data.DataColumn("NomeCliVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeCliVenda)
            Me.columnCPFCNPJVenda = New Global.System.Data.DataColumn("CPFCNPJVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPFCNPJVenda)
            Me.columnEnderecoVenda = New Global.System.Data.DataColumn("EnderecoVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnderecoVenda)
            Me.columnBairroVenda = New Global.System.Data.DataColumn("BairroVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBairroVenda)
            Me.columnCidadeVenda = New Global.System.Data.DataColumn("CidadeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidadeVenda)
            Me.columnUFVenda = New Global.System.Data.DataColumn("UFVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFVenda)
            Me.columnTelefoneVenda = New Global.System.Data.DataColumn("TelefoneVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefoneVenda)
            Me.columnDocRGVenda = New Global.System.Data.DataColumn("DocRGVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocRGVenda)
            Me.columnObsVenda = New Global.System.Data.DataColumn("ObsVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsVenda)
            Me.columnTipoVenda = New Global.System.Data.DataColumn("TipoVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoVenda)
            Me.columnStatusVendaOrcPreVenda = New Global.System.Data.DataColumn("StatusVendaOrcPreVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusVendaOrcPreVenda)
            Me.columnHoraVenda = New Global.System.Data.DataColumn("HoraVenda", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraVenda)
            Me.columnSubTotalVenda = New Global.System.Data.DataColumn("SubTotalVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubTotalVenda)
            Me.columnDescontoVenda = New Global.System.Data.DataColumn("DescontoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescontoVenda)
            Me.columnAcrescimoVenda = New Global.System.Data.DataColumn("AcrescimoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcrescimoVenda)
            Me.columnTotalComDescVenda = New Global.System.Data.DataColumn("TotalComDescVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalComDescVenda)
            Me.columnAVistaVenda = New Global.System.Data.DataColumn("AVistaVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVistaVenda)
            Me.columnValorPagoVenda = New Global.System.Data.DataColumn("ValorPagoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorPagoVenda)
            Me.columnAPrazoVenda = New Global.System.Data.DataColumn("APrazoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPrazoVenda)
            Me.columnTrocoVenda = New Global.System.Data.DataColumn("TrocoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrocoVenda)
            Me.columnServicosVenda = New Global.System.Data.DataColumn("ServicosVenda", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicosVenda)
            Me.columnContratoFichaVenda = New Global.System.Data.DataColumn("ContratoFichaVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContratoFichaVenda)
            Me.columnAtendentesVenda = New Global.System.Data.DataColumn("AtendentesVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAtendentesVenda)
            Me.columnTributosVenda = New Global.System.Data.DataColumn("TributosVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTributosVenda)
            Me.columnDescPercentualVenda = New Global.System.Data.DataColumn("DescPercentualVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescPercentualVenda)
            Me.columnCaixaVenda = New Global.System.Data.DataColumn("CaixaVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaixaVenda)
            Me.columnUsuarioVenda = New Global.System.Data.DataColumn("UsuarioVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioVenda)
            Me.columnParcelasVendas = New Global.System.Data.DataColumn("ParcelasVendas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelasVendas)
            Me.columnFormasPagVenda = New Global.System.Data.DataColumn("FormasPagVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormasPagVenda)
            Me.columnImpostosVenda = New Global.System.Data.DataColumn("ImpostosVenda", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpostosVenda)
            Me.columnImagemCliVenda = New Global.System.Data.DataColumn("ImagemCliVenda", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImagemCliVenda)
            Me.columnPercComissaoVenda = New Global.System.Data.DataColumn("PercComissaoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercComissaoVenda)
            Me.columnValorComissaoVenda = New Global.System.Data.DataColumn("ValorComissaoVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorComissaoVenda)
            Me.columnTipoDePrazoVenda = New Global.System.Data.DataColumn("TipoDePrazoVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDePrazoVenda)
            Me.columnID_ChaveNFeVenda = New Global.System.Data.DataColumn("ID_ChaveNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ChaveNFeVenda)
            Me.columnIndPagtoNFeVenda = New Global.System.Data.DataColumn("IndPagtoNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndPagtoNFeVenda)
            Me.columnModNFeVenda = New Global.System.Data.DataColumn("ModNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModNFeVenda)
            Me.columnSerieNFeVenda = New Global.System.Data.DataColumn("SerieNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieNFeVenda)
            Me.columnTipoAmbNFeVenda = New Global.System.Data.DataColumn("TipoAmbNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAmbNFeVenda)
            Me.columnControleCaixa1Venda = New Global.System.Data.DataColumn("ControleCaixa1Venda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControleCaixa1Venda)
            Me.columnPedidoVenda = New Global.System.Data.DataColumn("PedidoVenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedidoVenda)
            Me.columnImageQrCodeNFCeVenda = New Global.System.Data.DataColumn("ImageQrCodeNFCeVenda", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageQrCodeNFCeVenda)
            Me.columnSeriePlacaVenda = New Global.System.Data.DataColumn("SeriePlacaVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriePlacaVenda)
            Me.columnEquipamentoVeiculoVenda = New Global.System.Data.DataColumn("EquipamentoVeiculoVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipamentoVeiculoVenda)
            Me.columnBloqueadaVenda = New Global.System.Data.DataColumn("BloqueadaVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueadaVenda)
            Me.columnnProtNFeVenda = New Global.System.Data.DataColumn("nProtNFeVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnProtNFeVenda)
            Me.columnHoraFimVenda = New Global.System.Data.DataColumn("HoraFimVenda", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraFimVenda)
            Me.columnValorFormaPagVenda = New Global.System.Data.DataColumn("ValorFormaPagVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorFormaPagVenda)
            Me.columnPercFormaPagVenda = New Global.System.Data.DataColumn("PercFormaPagVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercFormaPagVenda)
            Me.columnDocDescFormaPagVenda = New Global.System.Data.DataColumn("DocDescFormaPagVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocDescFormaPagVenda)
            Me.columnCodMunCliVenda = New Global.System.Data.DataColumn("CodMunCliVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMunCliVenda)
            Me.columnSelecVenda = New Global.System.Data.DataColumn("SelecVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelecVenda)
            Me.columnTentativaCupomVenda = New Global.System.Data.DataColumn("TentativaCupomVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTentativaCupomVenda)
            Me.columnCEPVenda = New Global.System.Data.DataColumn("CEPVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEPVenda)
            Me.columnXmlVenda = New Global.System.Data.DataColumn("XmlVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXmlVenda)
            Me.columnVencimentosSegVenda = New Global.System.Data.DataColumn("VencimentosSegVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVencimentosSegVenda)
            Me.columnComplVenda = New Global.System.Data.DataColumn("ComplVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplVenda)
            Me._columnCNPJVenda = New Global.System.Data.DataColumn("CNPJVenda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCNPJVenda.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_CNPJVenda")
            Me._columnCNPJVenda.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_CNPJVendaColumn")
            Me._columnCNPJVenda.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCNPJVenda")
            Me._columnCNPJVenda.ExtendedProperties.Add("Generator_UserColumnName", "CNPJVenda")
            MyBase.Columns.Add(Me._columnCNPJVenda)
            Me.columnVolumesVenda = New Global.System.Data.DataColumn("VolumesVenda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumesVenda)
            Me.columnNumNFeVenda = New Global.System.Data.DataColumn("NumNFeVenda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumNFeVenda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPedidoVenda}, true))
            Me.columnComputadorVenda.MaxLength = 100
            Me.columnVendedorVenda.MaxLength = 100
            Me.columnCodNomeCliVenda.MaxLength = 50
            Me.columnNomeCliVenda.MaxLength = 100
            Me.columnCPFCNPJVenda.MaxLength = 18
            Me.columnEnderecoVenda.MaxLength = 100
            Me.columnBairroVenda.MaxLength = 50
            Me.columnCidadeVenda.MaxLength = 50
            Me.columnUFVenda.MaxLength = 3
            Me.columnTelefoneVenda.MaxLength = 15
            Me.columnDocRGVenda.MaxLength = 50
            Me.columnObsVenda.MaxLength = 180
            Me.columnTipoVenda.MaxLength = 20
            Me.columnStatusVendaOrcPreVenda.MaxLength = 20
            Me.columnContratoFichaVenda.MaxLength = 20
            Me.columnAtendentesVenda.MaxLength = 15
            Me.columnCaixaVenda.MaxLength = 50
            Me.columnUsuarioVenda.MaxLength = 50
            Me.columnFormasPagVenda.MaxLength = 50
            Me.columnTipoDePrazoVenda.MaxLength = 50
            Me.columnID_ChaveNFeVenda.MaxLength = 50
            Me.columnIndPagtoNFeVenda.MaxLength = 50
            Me.columnModNFeVenda.MaxLength = 2
            Me.columnSerieNFeVenda.MaxLength = 2
            Me.columnTipoAmbNFeVenda.MaxLength = 50
            Me.columnPedidoVenda.AutoIncrement = true
            Me.columnPedidoVenda.AutoIncrementSeed = -1
            Me.columnPedidoVenda.AutoIncrementStep = -1
            Me.columnPedidoVenda.AllowDBNull = false
            Me.columnPedidoVenda.ReadOnly = true
            Me.columnPedidoVenda.Unique = true
            Me.columnSeriePlacaVenda.MaxLength = 200
            Me.columnEquipamentoVeiculoVenda.MaxLength = 200
            Me.columnBloqueadaVenda.MaxLength = 3
            Me.columnnProtNFeVenda.MaxLength = 200
            Me.columnDocDescFormaPagVenda.MaxLength = 200
            Me.columnCodMunCliVenda.MaxLength = 12
            Me.columnSelecVenda.MaxLength = 3
            Me.columnTentativaCupomVenda.MaxLength = 3
            Me.columnCEPVenda.MaxLength = 15
            Me.columnXmlVenda.MaxLength = 2147483647
            Me.columnVencimentosSegVenda.MaxLength = 2147483647
            Me.columnComplVenda.MaxLength = 500
            Me._columnCNPJVenda.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTAB_VENDARow() As TAB_VENDARow
            Return CType(Me.NewRow,TAB_VENDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAB_VENDARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAB_VENDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAB_VENDARowChangedEvent) Is Nothing) Then
                RaiseEvent TAB_VENDARowChanged(Me, New TAB_VENDARowChangeEvent(CType(e.Row,TAB_VENDARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAB_VENDARowChangingEvent) Is Nothing) Then
                RaiseEvent TAB_VENDARowChanging(Me, New TAB_VENDARowChangeEvent(CType(e.Row,TAB_VENDARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAB_VENDARowDeletedEvent) Is Nothing) Then
                RaiseEvent TAB_VENDARowDeleted(Me, New TAB_VENDARowChangeEvent(CType(e.Row,TAB_VENDARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAB_VENDARowDeletingEvent) Is Nothing) Then
                RaiseEvent TAB_VENDARowDeleting(Me, New TAB_VENDARowChangeEvent(CType(e.Row,TAB_VENDARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTAB_VENDARow(ByVal row As TAB_VENDARow)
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
            attribute2.FixedValue = "TAB_VENDADataTable"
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
    Partial Public Class TAB_VENDA_PRODUTOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDA_PRODUTOSRow)
        
        Private columnCodigoBarrasProd As Global.System.Data.DataColumn
        
        Private columnProdutoProd As Global.System.Data.DataColumn
        
        Private columnUNProd As Global.System.Data.DataColumn
        
        Private columnQuantidadeProd As Global.System.Data.DataColumn
        
        Private columnPrecoUntProd As Global.System.Data.DataColumn
        
        Private columnPrecoTotalProd As Global.System.Data.DataColumn
        
        Private columnVendedorProd As Global.System.Data.DataColumn
        
        Private columnMarcaProd As Global.System.Data.DataColumn
        
        Private columnCorProd As Global.System.Data.DataColumn
        
        Private columnDescontoProd As Global.System.Data.DataColumn
        
        Private columnTamanhoProd As Global.System.Data.DataColumn
        
        Private columnPesoProd As Global.System.Data.DataColumn
        
        Private columnLocalizacaoProd As Global.System.Data.DataColumn
        
        Private columnQuantVarejoProd As Global.System.Data.DataColumn
        
        Private columnQuantDepositoProd As Global.System.Data.DataColumn
        
        Private columnDataProd As Global.System.Data.DataColumn
        
        Private columnDescPercentualItemProd As Global.System.Data.DataColumn
        
        Private columnTipoDeQuantidadeProd As Global.System.Data.DataColumn
        
        Private columnCasasDecimaisProd As Global.System.Data.DataColumn
        
        Private columnAliquotaProd As Global.System.Data.DataColumn
        
        Private columnTributosProd As Global.System.Data.DataColumn
        
        Private columnImpostosProd As Global.System.Data.DataColumn
        
        Private columnCaixaProd As Global.System.Data.DataColumn
        
        Private columnFormaPagProd As Global.System.Data.DataColumn
        
        Private columnUsuarioProd As Global.System.Data.DataColumn
        
        Private columnTipoPrazoProd As Global.System.Data.DataColumn
        
        Private columnStatusProd As Global.System.Data.DataColumn
        
        Private columnDataCancelProd As Global.System.Data.DataColumn
        
        Private columnTipoVendaProd As Global.System.Data.DataColumn
        
        Private columnnItemProd As Global.System.Data.DataColumn
        
        Private columnCodCliProd As Global.System.Data.DataColumn
        
        Private columnPreSaldoProd As Global.System.Data.DataColumn
        
        Private columnQtdAtualEstoqueProd As Global.System.Data.DataColumn
        
        Private columnVolumesVendaProd As Global.System.Data.DataColumn
        
        Private columnPedidoVendaProduto As Global.System.Data.DataColumn
        
        Private columnControleProduto As Global.System.Data.DataColumn
        
        Private columnValorLiquidoProd As Global.System.Data.DataColumn
        
        Private columnCustoMedioEstoqueProd As Global.System.Data.DataColumn
        
        Private columnMargemMediaLucroEstoqueProd As Global.System.Data.DataColumn
        
        Private columnServicoVendaProd As Global.System.Data.DataColumn
        
        Private columnPrUnitCustoProd As Global.System.Data.DataColumn
        
        Private columnPrTotalCustoProd As Global.System.Data.DataColumn
        
        Private columnMargemLucroProd As Global.System.Data.DataColumn
        
        Private columnLucroRealProd As Global.System.Data.DataColumn
        
        Private columnIdFornecedor As Global.System.Data.DataColumn
        
        Private columnNomeFornecedorProd As Global.System.Data.DataColumn
        
        Private columnGrupoProd As Global.System.Data.DataColumn
        
        Private columnSubGrupoProd As Global.System.Data.DataColumn
        
        Private columnFiscalProd As Global.System.Data.DataColumn
        
        Private columnCnpjProd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAB_VENDA_PRODUTOS"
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
        Public ReadOnly Property CodigoBarrasProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoBarrasProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProdutoProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProdutoProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantidadeProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantidadeProd
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PRODUTOSRowChanging As TAB_VENDA_PRODUTOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PRODUTOSRowChanged As TAB_VENDA_PRODUTOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PRODUTOSRowDeleting As TAB_VENDA_PRODUTOSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event TAB_VENDA_PRODUTOSRowDeleted As TAB_VENDA_PRODUTOSRowChangeEventHandler
        
    End Class
    
End Class
