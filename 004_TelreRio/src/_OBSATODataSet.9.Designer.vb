Option Strict Off
Option Explicit On

Partial Public Class _OBSATODataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAB_ESTOQUEDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAB_ESTOQUERow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComissaoPercVendaInfoCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComissaoPercVendaInfoCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorComissaoVendaInfoCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorComissaoVendaInfoCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescMaxPercVendaInfoCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescMaxPercVendaInfoCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValorDescMaxVendaInfoCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorDescMaxVendaInfoCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MargemPercVendaInfoCustoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargemPercVendaInfoCusto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocalizacaoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalizacaoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LocacaoEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocacaoEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vProdutosEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvProdutosEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LaboratorioFarmEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaboratorioFarmEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vOutrosEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvOutrosEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PercOutrosEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercOutrosEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesPerc1EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPerc1Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesPerc2EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPerc2Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesPerc3EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPerc3Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DesPerc4EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesPerc4Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdAbaixoAcima1EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdAbaixoAcima1Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdAbaixoAcima2EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdAbaixoAcima2Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdAbaixoAcima3EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdAbaixoAcima3Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdAbaixoAcima4EstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdAbaixoAcima4Estoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vProdutosVendaEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvProdutosVendaEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtdSaidaEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtdSaidaEstoque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FiscalProdEstoqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscalProdEstoque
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAB_ESTOQUERow
            Get
                Return CType(Me.Rows(index),TAB_ESTOQUERow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTAB_ESTOQUERow(ByVal row As TAB_ESTOQUERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTAB_ESTOQUERow(ByVal CodigoBarrasEstoque As String, ByVal CodigoAtacOrigemEstoque As String, ByVal CodigoBarrasAdicionalEstoque As String, ByVal CodigoCaixaAtacadoEstoque As String, ByVal ProdutoEstoque As String, ByVal UnidadeEstoque As String, ByVal ApresentacaoEstoque As String, ByVal UNAtacadoEstoque As String, ByVal QuantidadeAtacadoEstoque As Integer, ByVal UNEmbalagemEstoque As String, ByVal QuantidadeEmbalagemEstoque As Integer, ByVal PesoEstoque As String, ByVal TamanhoEstoque As Decimal, ByVal CorEstoque As String, ByVal MarcaEstoque As String, ByVal FornecedorEstoque As String, ByVal GrupoEstoque As String, ByVal SubGrupoEstoque As String, ByVal BaseCompPrincAtivoEstoque As String, ByVal ClasseEstoque As String, ByVal FotoProdutoEstoque() As Byte, ByVal DataCadastroInfEstoque As Date, ByVal DataUltimaSaidaInfEstoque As Date, ByVal DataValidadeInfEstoque As Date, ByVal QuantidadeCompraInfEstoque As Decimal, ByVal MediaSaidaDiaInfEstoque As Decimal, ByVal PrecoCompraInfEstoque As Decimal, ByVal DataAlteracaoInfEstoque As Date, ByVal UltimoUsuarioInfEstoque As String, ByVal QtdMinimaEstoque As Decimal, ByVal SaldoQtdEstoque As Decimal, ByVal QtdDepositoEstoque As Decimal, ByVal QtdCompraEstoque As Decimal, ByVal SaldoQtdTotalEstoque As Decimal, ByVal SaldoQtdFiscalEstoque As Decimal, ByVal PrCustoEstoque As Decimal, ByVal PrCustoAtacadoEstoque As Decimal, ByVal PrCustoMedioEstoque As Decimal, ByVal PrCustoMedioAtacadoEstoque As Decimal, ByVal PercMargem1Estoque As Decimal, ByVal PercMargem2Estoque As Decimal, ByVal PercMargem3Estoque As Decimal, ByVal PercMargem4Estoque As Decimal, ByVal PrVendaVarejo1Estoque As Decimal, ByVal PrVendaVarejo2Estoque As Decimal, ByVal PrVendaVarejo3Estoque As Decimal, ByVal PrVendaVarejo4Estoque As Decimal, ByVal PercMargem1AtacEstoque As Decimal, ByVal PercMargem2AtacEstoque As Decimal, ByVal PercMargem3AtacEstoque As Decimal, ByVal PercMargem4AtacEstoque As Decimal, ByVal PrVendaAtac1Estoque As Decimal, ByVal PrVendaAtac2Estoque As Decimal, ByVal PrVendaAtac3Estoque As Decimal, ByVal PrVendaAtac4Estoque As Decimal, ByVal PerMargemMedioEstoque As Decimal, ByVal PrVendaMedioEstoque As Decimal, ByVal PrFracaoEmbalagemEstoque As Decimal, ByVal PrTotFracaoEmbalagemEstoque As Decimal, ByVal ComisaoPercEstoque As Decimal, ByVal ComisaoVlFxEstoque As Decimal, ByVal DescPromocionalEstoque As Decimal, ByVal VasioVsEstoque As Integer, ByVal CheioVsEstoque As Integer, ByVal TotalVsEstoque As Integer, ByVal OrigemTrbEstoque As Integer, ByVal CFOPSaidaPdEstoque As Integer, ByVal CFOPEntraPdEstoque As Integer, ByVal SituacaoTrbEstoque As Integer, ByVal AliquotaICMSEstoque As Decimal, ByVal PercRedBcICMSEstoque As Decimal, ByVal AliquotaMVAEstoque As Decimal, ByVal NCMSHEstoque As String, ByVal CESTEstoque As String, ByVal OrigemNomeEstoque As String, ByVal CFOPSaidaNomeEstoque As String, ByVal CFOPEntraNomeEstoque As String, ByVal SituacaoTrbNomeEstoque As String, ByVal FixaAliqInternaBitEstoque As Boolean, ByVal FixaOrigemInternaBitEstoque As Boolean, ByVal ModBaseCalcICMSEstoque As String, ByVal ModBaseCalcICMSSTEstoque As String, ByVal AliqIPiEstoque As Decimal, ByVal CodIPiEstoque As Decimal, ByVal CSTICMSEstoque As String, ByVal TaxaEstoque As Decimal, ByVal SituacaoTrbIPiEstoque As String, ByVal AliquotaIPiPercEstoque As Decimal, ByVal SituacaoTrbPIsEstoque As String, ByVal AliquotaPIsPercEstoque As Decimal, ByVal SituacaoTrbConfinsEstoque As String, ByVal AliquotaConfinPercEstoque As Decimal, ByVal TipoItemEstoque As String, ByVal SituacaoItemEstoque As String, ByVal CodContabilNumEstoque As Integer, ByVal CodContaNomeEstoque As String, ByVal ServicoBitEstoque As Boolean, ByVal InativoBitEstoque As Boolean, ByVal GradProdutosBitEstoque As Boolean, ByVal ItemFracionadoBitEstoque As Boolean, ByVal ItemEtiquetaBitBalancaEstoque As Boolean, ByVal PrAtualizadoBitEstoque As Boolean, ByVal AgregacaoBitComposicaoEstoque As Boolean, ByVal ItemMaisBitCodigoEstoque As Boolean, ByVal ConvenioBitEstoque As Boolean, ByVal PrMonitorBitEstoque As Boolean, ByVal GenericoBitEstoque As Boolean, ByVal ObsEstoque As String, ByVal SimplesInfoCusto As Boolean, ByVal PresumidoInfoCusto As Boolean, ByVal LucroRealInfoCusto As Boolean, ByVal PrecoCompraInfoCusto As Decimal, ByVal ValorIPIInfoCusto As Decimal, ByVal IpiPercCompInfoCusto As Decimal, ByVal RetencaoCompInfoCusto As Decimal, ByVal FretePercCompInfoCusto As Decimal, ByVal FreteValorCompInfoCusto As Decimal, ByVal ICMSPercCompInfoCusto As Decimal, ByVal ValorICMSCompInfoCusto As Decimal, ByVal ReducaoPercCompInfoCusto As Decimal, ByVal ValorReducaoCompInfoCusto As Decimal, ByVal PISPercCompInfoCusto As Decimal, ByVal ValorPISCompInfoCusto As Decimal, ByVal ConfinsPercCompInfoCusto As Decimal, ByVal ValorConfinsInfoCusto As Decimal, ByVal NCMCompInfoCusto As String, ByVal ICMSPercVendaInfoCusto As Decimal, ByVal ValorICMSVendaInfoCusto As Decimal, ByVal ReducaoPercVendaInfoCusto As Decimal, ByVal ValorReducaoVendaInfoCusto As Decimal, ByVal SimplesPercVendaInfoCusto As Decimal, ByVal ValorPercVendaInfoCusto As Decimal, ByVal ValorSimplesVendaInfoCusto As Decimal, ByVal PISPercVendaInfoCusto As Decimal, ByVal ValorPISVendaInfoCusto As Decimal, ByVal ConfinsPercVendaInfoCusto As Decimal, ByVal ValorConfinsVendaInfoCusto As Decimal, ByVal IRPJPercVendaInfoCusto As Decimal, ByVal ValorIRPJVendaInfoCusto As Decimal, ByVal ContSocialPercVendaInfoCusto As Decimal, ByVal ValorContSocialVendaInfoCusto As Decimal, ByVal DFixasPercVendaInfoCusto As Decimal, ByVal ValorDFixasVendaInfoCusto As Decimal, ByVal ComissaoPercVendaInfoCusto As Decimal, ByVal ValorComissaoVendaInfoCusto As Decimal, ByVal DescMaxPercVendaInfoCusto As Decimal, ByVal ValorDescMaxVendaInfoCusto As Decimal, ByVal MargemPercVendaInfoCusto As Decimal, ByVal LocalizacaoEstoque As String, ByVal LocacaoEstoque As String, ByVal vProdutosEstoque As Decimal, ByVal LaboratorioFarmEstoque As String, ByVal vOutrosEstoque As Decimal, ByVal PercOutrosEstoque As Decimal, ByVal DesPerc1Estoque As Decimal, ByVal DesPerc2Estoque As Decimal, ByVal DesPerc3Estoque As Decimal, ByVal DesPerc4Estoque As Decimal, ByVal QtdAbaixoAcima1Estoque As Decimal, ByVal QtdAbaixoAcima2Estoque As Decimal, ByVal QtdAbaixoAcima3Estoque As Decimal, ByVal QtdAbaixoAcima4Estoque As Decimal, ByVal vProdutosVendaEstoque As Decimal, ByVal QtdSaidaEstoque As Decimal, ByVal FiscalProdEstoque As Boolean) As TAB_ESTOQUERow
            Dim rowTAB_ESTOQUERow As TAB_ESTOQUERow = CType(Me.NewRow,TAB_ESTOQUERow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodigoBarrasEstoque, CodigoAtacOrigemEstoque, CodigoBarrasAdicionalEstoque, CodigoCaixaAtacadoEstoque, ProdutoEstoque, UnidadeEstoque, ApresentacaoEstoque, UNAtacadoEstoque, QuantidadeAtacadoEstoque, UNEmbalagemEstoque, QuantidadeEmbalagemEstoque, PesoEstoque, TamanhoEstoque, CorEstoque, MarcaEstoque, FornecedorEstoque, GrupoEstoque, SubGrupoEstoque, BaseCompPrincAtivoEstoque, ClasseEstoque, FotoProdutoEstoque, DataCadastroInfEstoque, DataUltimaSaidaInfEstoque, DataValidadeInfEstoque, QuantidadeCompraInfEstoque, MediaSaidaDiaInfEstoque, PrecoCompraInfEstoque, DataAlteracaoInfEstoque, UltimoUsuarioInfEstoque, QtdMinimaEstoque, SaldoQtdEstoque, QtdDepositoEstoque, QtdCompraEstoque, SaldoQtdTotalEstoque, SaldoQtdFiscalEstoque, PrCustoEstoque, PrCustoAtacadoEstoque, PrCustoMedioEstoque, PrCustoMedioAtacadoEstoque, PercMargem1Estoque, PercMargem2Estoque, PercMargem3Estoque, PercMargem4Estoque, PrVendaVarejo1Estoque, PrVendaVarejo2Estoque, PrVendaVarejo3Estoque, PrVendaVarejo4Estoque, PercMargem1AtacEstoque, PercMargem2AtacEstoque, PercMargem3AtacEstoque, PercMargem4AtacEstoque, PrVendaAtac1Estoque, PrVendaAtac2Estoque, PrVendaAtac3Estoque, PrVendaAtac4Estoque, PerMargemMedioEstoque, PrVendaMedioEstoque, PrFracaoEmbalagemEstoque, PrTotFracaoEmbalagemEstoque, ComisaoPercEstoque, ComisaoVlFxEstoque, DescPromocionalEstoque, VasioVsEstoque, CheioVsEstoque, TotalVsEstoque, OrigemTrbEstoque, CFOPSaidaPdEstoque, CFOPEntraPdEstoque, SituacaoTrbEstoque, AliquotaICMSEstoque, PercRedBcICMSEstoque, AliquotaMVAEstoque, NCMSHEstoque, CESTEstoque, OrigemNomeEstoque, CFOPSaidaNomeEstoque, CFOPEntraNomeEstoque, SituacaoTrbNomeEstoque, FixaAliqInternaBitEstoque, FixaOrigemInternaBitEstoque, ModBaseCalcICMSEstoque, ModBaseCalcICMSSTEstoque, AliqIPiEstoque, CodIPiEstoque, CSTICMSEstoque, TaxaEstoque, SituacaoTrbIPiEstoque, AliquotaIPiPercEstoque, SituacaoTrbPIsEstoque, AliquotaPIsPercEstoque, SituacaoTrbConfinsEstoque, AliquotaConfinPercEstoque, TipoItemEstoque, SituacaoItemEstoque, CodContabilNumEstoque, CodContaNomeEstoque, ServicoBitEstoque, InativoBitEstoque, GradProdutosBitEstoque, ItemFracionadoBitEstoque, ItemEtiquetaBitBalancaEstoque, PrAtualizadoBitEstoque, AgregacaoBitComposicaoEstoque, ItemMaisBitCodigoEstoque, ConvenioBitEstoque, PrMonitorBitEstoque, GenericoBitEstoque, ObsEstoque, SimplesInfoCusto, PresumidoInfoCusto, LucroRealInfoCusto, PrecoCompraInfoCusto, ValorIPIInfoCusto, IpiPercCompInfoCusto, RetencaoCompInfoCusto, FretePercCompInfoCusto, FreteValorCompInfoCusto, ICMSPercCompInfoCusto, ValorICMSCompInfoCusto, ReducaoPercCompInfoCusto, ValorReducaoCompInfoCusto, PISPercCompInfoCusto, ValorPISCompInfoCusto, ConfinsPercCompInfoCusto, ValorConfinsInfoCusto, NCMCompInfoCusto, ICMSPercVendaInfoCusto, ValorICMSVendaInfoCusto, ReducaoPercVendaInfoCusto, ValorReducaoVendaInfoCusto, SimplesPercVendaInfoCusto, ValorPercVendaInfoCusto, ValorSimplesVendaInfoCusto, PISPercVendaInfoCusto, ValorPISVendaInfoCusto, ConfinsPercVendaInfoCusto, ValorConfinsVendaInfoCusto, IRPJPercVendaInfoCusto, ValorIRPJVendaInfoCusto, ContSocialPercVendaInfoCusto, ValorContSocialVendaInfoCusto, DFixasPercVendaInfoCusto, ValorDFixasVendaInfoCusto, ComissaoPercVendaInfoCusto, ValorComissaoVendaInfoCusto, DescMaxPercVendaInfoCusto, ValorDescMaxVendaInfoCusto, MargemPercVendaInfoCusto, LocalizacaoEstoque, LocacaoEstoque, vProdutosEstoque, LaboratorioFarmEstoque, vOutrosEstoque, PercOutrosEstoque, DesPerc1Estoque, DesPerc2Estoque, DesPerc3Estoque, DesPerc4Estoque, QtdAbaixoAcima1Estoque, QtdAbaixoAcima2Estoque, QtdAbaixoAcima3Estoque, QtdAbaixoAcima4Estoque, vProdutosVendaEstoque, QtdSaidaEstoque, FiscalProdEstoque}
            rowTAB_ESTOQUERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAB_ESTOQUERow)
            Return rowTAB_ESTOQUERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByControleEstoque(ByVal ControleEstoque As Integer) As TAB_ESTOQUERow
            Return CType(Me.Rows.Find(New Object() {ControleEstoque}),TAB_ESTOQUERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAB_ESTOQUEDataTable = CType(MyBase.Clone,TAB_ESTOQUEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAB_ESTOQUEDataTable()
        End Function
        
    End Class
    
End Class
