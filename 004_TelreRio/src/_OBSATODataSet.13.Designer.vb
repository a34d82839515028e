Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_VENDADataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_VENDARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercFormaPagVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercFormaPagVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocDescFormaPagVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocDescFormaPagVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodMunCliVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodMunCliVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SelecVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelecVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TentativaCupomVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTentativaCupomVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CEPVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEPVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property XmlVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXmlVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VencimentosSegVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVencimentosSegVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _CNPJVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnCNPJVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VolumesVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolumesVenda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumNFeVendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumNFeVenda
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_VENDARow
            Get
                Return CType(Me.Rows(index),TAB_VENDARow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_VENDARow(ByVal row As TAB_VENDARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_VENDARow( _
                    ByVal ComputadorVenda As String,  _
                    ByVal VendedorVenda As String,  _
                    ByVal ItemVenda As Integer,  _
                    ByVal DataVenda As Date,  _
                    ByVal CodNomeCliVenda As String,  _
                    ByVal NomeCliVenda As String,  _
                    ByVal CPFCNPJVenda As String,  _
                    ByVal EnderecoVenda As String,  _
                    ByVal BairroVenda As String,  _
                    ByVal CidadeVenda As String,  _
                    ByVal UFVenda As String,  _
                    ByVal TelefoneVenda As String,  _
                    ByVal DocRGVenda As String,  _
                    ByVal ObsVenda As String,  _
                    ByVal TipoVenda As String,  _
                    ByVal StatusVendaOrcPreVenda As String,  _
                    ByVal HoraVenda As System.TimeSpan,  _
                    ByVal SubTotalVenda As Decimal,  _
                    ByVal DescontoVenda As Decimal,  _
                    ByVal AcrescimoVenda As Decimal,  _
                    ByVal TotalComDescVenda As Decimal,  _
                    ByVal AVistaVenda As Decimal,  _
                    ByVal ValorPagoVenda As Decimal,  _
                    ByVal APrazoVenda As Decimal,  _
                    ByVal TrocoVenda As Decimal,  _
                    ByVal ServicosVenda As Double,  _
                    ByVal ContratoFichaVenda As String,  _
                    ByVal AtendentesVenda As String,  _
                    ByVal TributosVenda As Decimal,  _
                    ByVal DescPercentualVenda As Decimal,  _
                    ByVal CaixaVenda As String,  _
                    ByVal UsuarioVenda As String,  _
                    ByVal ParcelasVendas As Integer,  _
                    ByVal FormasPagVenda As String,  _
                    ByVal ImpostosVenda As Double,  _
                    ByVal ImagemCliVenda() As Byte,  _
                    ByVal PercComissaoVenda As Decimal,  _
                    ByVal ValorComissaoVenda As Decimal,  _
                    ByVal TipoDePrazoVenda As String,  _
                    ByVal ID_ChaveNFeVenda As String,  _
                    ByVal IndPagtoNFeVenda As String,  _
                    ByVal ModNFeVenda As String,  _
                    ByVal SerieNFeVenda As String,  _
                    ByVal TipoAmbNFeVenda As String,  _
                    ByVal ControleCaixa1Venda As Integer,  _
                    ByVal ImageQrCodeNFCeVenda() As Byte,  _
                    ByVal SeriePlacaVenda As String,  _
                    ByVal EquipamentoVeiculoVenda As String,  _
                    ByVal BloqueadaVenda As String,  _
                    ByVal nProtNFeVenda As String,  _
                    ByVal HoraFimVenda As System.TimeSpan,  _
                    ByVal ValorFormaPagVenda As Decimal,  _
                    ByVal PercFormaPagVenda As Decimal,  _
                    ByVal DocDescFormaPagVenda As String,  _
                    ByVal CodMunCliVenda As String,  _
                    ByVal SelecVenda As String,  _
                    ByVal TentativaCupomVenda As String,  _
                    ByVal CEPVenda As String,  _
                    ByVal XmlVenda As String,  _
                    ByVal VencimentosSegVenda As String,  _
                    ByVal ComplVenda As String,  _
                    ByVal _CNPJVenda As String,  _
                    ByVal VolumesVenda As Decimal,  _
                    ByVal NumNFeVenda As Integer) As TAB_VENDARow
            Dim rowTAB_VENDARow As TAB_VENDARow = CType(Me.NewRow,TAB_VENDARow)
            Dim columnValuesArray() As Object = New Object() {ComputadorVenda, VendedorVenda, ItemVenda, DataVenda, CodNomeCliVenda, NomeCliVenda, CPFCNPJVenda, EnderecoVenda, BairroVenda, CidadeVenda, UFVenda, TelefoneVenda, DocRGVenda, ObsVenda, TipoVenda, StatusVendaOrcPreVenda, HoraVenda, SubTotalVenda, DescontoVenda, AcrescimoVenda, TotalComDescVenda, AVistaVenda, ValorPagoVenda, APrazoVenda, TrocoVenda, ServicosVenda, ContratoFichaVenda, AtendentesVenda, TributosVenda, DescPercentualVenda, CaixaVenda, UsuarioVenda, ParcelasVendas, FormasPagVenda, ImpostosVenda, ImagemCliVenda, PercComissaoVenda, ValorComissaoVenda, TipoDePrazoVenda, ID_ChaveNFeVenda, IndPagtoNFeVenda, ModNFeVenda, SerieNFeVenda, TipoAmbNFeVenda, ControleCaixa1Venda, Nothing, ImageQrCodeNFCeVenda, SeriePlacaVenda, EquipamentoVeiculoVenda, BloqueadaVenda, nProtNFeVenda, HoraFimVenda, ValorFormaPagVenda, PercFormaPagVenda, DocDescFormaPagVenda, CodMunCliVenda, SelecVenda, TentativaCupomVenda, CEPVenda, XmlVenda, VencimentosSegVenda, ComplVenda, _CNPJVenda, VolumesVenda, NumNFeVenda}
            rowTAB_VENDARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_VENDARow)
            Return rowTAB_VENDARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByPedidoVenda(ByVal PedidoVenda As Integer) As TAB_VENDARow
            Return CType(Me.Rows.Find(New Object() {PedidoVenda}),TAB_VENDARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_VENDADataTable = CType(MyBase.Clone,TAB_VENDADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_VENDADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnComputadorVenda = MyBase.Columns("ComputadorVenda")
            Me.columnVendedorVenda = MyBase.Columns("VendedorVenda")
            Me.columnItemVenda = MyBase.Columns("ItemVenda")
            Me.columnDataVenda = MyBase.Columns("DataVenda")
            Me.columnCodNomeCliVenda = MyBase.Columns("CodNomeCliVenda")
            Me.columnNomeCliVenda = MyBase.Columns("NomeCliVenda")
            Me.columnCPFCNPJVenda = MyBase.Columns("CPFCNPJVenda")
            Me.columnEnderecoVenda = MyBase.Columns("EnderecoVenda")
            Me.columnBairroVenda = MyBase.Columns("BairroVenda")
            Me.columnCidadeVenda = MyBase.Columns("CidadeVenda")
            Me.columnUFVenda = MyBase.Columns("UFVenda")
            Me.columnTelefoneVenda = MyBase.Columns("TelefoneVenda")
            Me.columnDocRGVenda = MyBase.Columns("DocRGVenda")
            Me.columnObsVenda = MyBase.Columns("ObsVenda")
            Me.columnTipoVenda = MyBase.Columns("TipoVenda")
            Me.columnStatusVendaOrcPreVenda = MyBase.Columns("StatusVendaOrcPreVenda")
            Me.columnHoraVenda = MyBase.Columns("HoraVenda")
            Me.columnSubTotalVenda = MyBase.Columns("SubTotalVenda")
            Me.columnDescontoVenda = MyBase.Columns("DescontoVenda")
            Me.columnAcrescimoVenda = MyBase.Columns("AcrescimoVenda")
            Me.columnTotalComDescVenda = MyBase.Columns("TotalComDescVenda")
            Me.columnAVistaVenda = MyBase.Columns("AVistaVenda")
            Me.columnValorPagoVenda = MyBase.Columns("ValorPagoVenda")
            Me.columnAPrazoVenda = MyBase.Columns("APrazoVenda")
            Me.columnTrocoVenda = MyBase.Columns("TrocoVenda")
            Me.columnServicosVenda = MyBase.Columns("ServicosVenda")
            Me.columnContratoFichaVenda = MyBase.Columns("ContratoFichaVenda")
            Me.columnAtendentesVenda = MyBase.Columns("AtendentesVenda")
            Me.columnTributosVenda = MyBase.Columns("TributosVenda")
            Me.columnDescPercentualVenda = MyBase.Columns("DescPercentualVenda")
            Me.columnCaixaVenda = MyBase.Columns("CaixaVenda")
            Me.columnUsuarioVenda = MyBase.Columns("UsuarioVenda")
            Me.columnParcelasVendas = MyBase.Columns("ParcelasVendas")
            Me.columnFormasPagVenda = MyBase.Columns("FormasPagVenda")
            Me.columnImpostosVenda = MyBase.Columns("ImpostosVenda")
            Me.columnImagemCliVenda = MyBase.Columns("ImagemCliVenda")
            Me.columnPercComissaoVenda = MyBase.Columns("PercComissaoVenda")
            Me.columnValorComissaoVenda = MyBase.Columns("ValorComissaoVenda")
            Me.columnTipoDePrazoVenda = MyBase.Columns("TipoDePrazoVenda")
            Me.columnID_ChaveNFeVenda = MyBase.Columns("ID_ChaveNFeVenda")
            Me.columnIndPagtoNFeVenda = MyBase.Columns("IndPagtoNFeVenda")
            Me.columnModNFeVenda = MyBase.Columns("ModNFeVenda")
            Me.columnSerieNFeVenda = MyBase.Columns("SerieNFeVenda")
            Me.columnTipoAmbNFeVenda = MyBase.Columns("TipoAmbNFeVenda")
            Me.columnControleCaixa1Venda = MyBase.Columns("ControleCaixa1Venda")
            Me.columnPedidoVenda = MyBase.Columns("PedidoVenda")
            Me.columnImageQrCodeNFCeVenda = MyBase.Columns("ImageQrCodeNFCeVenda")
            Me.columnSeriePlacaVenda = MyBase.Columns("SeriePlacaVenda")
            Me.columnEquipamentoVeiculoVenda = MyBase.Columns("EquipamentoVeiculoVenda")
            Me.columnBloqueadaVenda = MyBase.Columns("BloqueadaVenda")
            Me.columnnProtNFeVenda = MyBase.Columns("nProtNFeVenda")
            Me.columnHoraFimVenda = MyBase.Columns("HoraFimVenda")
            Me.columnValorFormaPagVenda = MyBase.Columns("ValorFormaPagVenda")
            Me.columnPercFormaPagVenda = MyBase.Columns("PercFormaPagVenda")
            Me.columnDocDescFormaPagVenda = MyBase.Columns("DocDescFormaPagVenda")
            Me.columnCodMunCliVenda = MyBase.Columns("CodMunCliVenda")
            Me.columnSelecVenda = MyBase.Columns("SelecVenda")
            Me.columnTentativaCupomVenda = MyBase.Columns("TentativaCupomVenda")
            Me.columnCEPVenda = MyBase.Columns("CEPVenda")
            Me.columnXmlVenda = MyBase.Columns("XmlVenda")
            Me.columnVencimentosSegVenda = MyBase.Columns("VencimentosSegVenda")
            Me.columnComplVenda = MyBase.Columns("ComplVenda")
            Me._columnCNPJVenda = MyBase.Columns("CNPJVenda")
            Me.columnVolumesVenda = MyBase.Columns("VolumesVenda")
            Me.columnNumNFeVenda = MyBase.Columns("NumNFeVenda")
        End Sub
        
    End Class
    
End Class
