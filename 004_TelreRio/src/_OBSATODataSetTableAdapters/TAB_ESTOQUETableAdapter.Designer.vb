Option Strict Off
Option Explicit On

Namespace _OBSATODataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TAB_ESTOQUETableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TAB_ESTOQUE"
            tableMapping.ColumnMappings.Add("ControleEstoque", "ControleEstoque")
            tableMapping.ColumnMappings.Add("CodigoBarrasEstoque", "CodigoBarrasEstoque")
            tableMapping.ColumnMappings.Add("CodigoAtacOrigemEstoque", "CodigoAtacOrigemEstoque")
            tableMapping.ColumnMappings.Add("CodigoBarrasAdicionalEstoque", "CodigoBarrasAdicionalEstoque")
            tableMapping.ColumnMappings.Add("CodigoCaixaAtacadoEstoque", "CodigoCaixaAtacadoEstoque")
            tableMapping.ColumnMappings.Add("ProdutoEstoque", "ProdutoEstoque")
            tableMapping.ColumnMappings.Add("UnidadeEstoque", "UnidadeEstoque")
            tableMapping.ColumnMappings.Add("ApresentacaoEstoque", "ApresentacaoEstoque")
            tableMapping.ColumnMappings.Add("UNAtacadoEstoque", "UNAtacadoEstoque")
            tableMapping.ColumnMappings.Add("QuantidadeAtacadoEstoque", "QuantidadeAtacadoEstoque")
            tableMapping.ColumnMappings.Add("UNEmbalagemEstoque", "UNEmbalagemEstoque")
            tableMapping.ColumnMappings.Add("QuantidadeEmbalagemEstoque", "QuantidadeEmbalagemEstoque")
            tableMapping.ColumnMappings.Add("PesoEstoque", "PesoEstoque")
            tableMapping.ColumnMappings.Add("TamanhoEstoque", "TamanhoEstoque")
            tableMapping.ColumnMappings.Add("CorEstoque", "CorEstoque")
            tableMapping.ColumnMappings.Add("MarcaEstoque", "MarcaEstoque")
            tableMapping.ColumnMappings.Add("FornecedorEstoque", "FornecedorEstoque")
            tableMapping.ColumnMappings.Add("GrupoEstoque", "GrupoEstoque")
            tableMapping.ColumnMappings.Add("SubGrupoEstoque", "SubGrupoEstoque")
            tableMapping.ColumnMappings.Add("BaseCompPrincAtivoEstoque", "BaseCompPrincAtivoEstoque")
            tableMapping.ColumnMappings.Add("ClasseEstoque", "ClasseEstoque")
            tableMapping.ColumnMappings.Add("FotoProdutoEstoque", "FotoProdutoEstoque")
            tableMapping.ColumnMappings.Add("DataCadastroInfEstoque", "DataCadastroInfEstoque")
            tableMapping.ColumnMappings.Add("DataUltimaSaidaInfEstoque", "DataUltimaSaidaInfEstoque")
            tableMapping.ColumnMappings.Add("DataValidadeInfEstoque", "DataValidadeInfEstoque")
            tableMapping.ColumnMappings.Add("QuantidadeCompraInfEstoque", "QuantidadeCompraInfEstoque")
            tableMapping.ColumnMappings.Add("MediaSaidaDiaInfEstoque", "MediaSaidaDiaInfEstoque")
            tableMapping.ColumnMappings.Add("PrecoCompraInfEstoque", "PrecoCompraInfEstoque")
            tableMapping.ColumnMappings.Add("DataAlteracaoInfEstoque", "DataAlteracaoInfEstoque")
            tableMapping.ColumnMappings.Add("UltimoUsuarioInfEstoque", "UltimoUsuarioInfEstoque")
            tableMapping.ColumnMappings.Add("QtdMinimaEstoque", "QtdMinimaEstoque")
            tableMapping.ColumnMappings.Add("SaldoQtdEstoque", "SaldoQtdEstoque")
            tableMapping.ColumnMappings.Add("QtdDepositoEstoque", "QtdDepositoEstoque")
            tableMapping.ColumnMappings.Add("QtdCompraEstoque", "QtdCompraEstoque")
            tableMapping.ColumnMappings.Add("SaldoQtdTotalEstoque", "SaldoQtdTotalEstoque")
            tableMapping.ColumnMappings.Add("SaldoQtdFiscalEstoque", "SaldoQtdFiscalEstoque")
            tableMapping.ColumnMappings.Add("PrCustoEstoque", "PrCustoEstoque")
            tableMapping.ColumnMappings.Add("PrCustoAtacadoEstoque", "PrCustoAtacadoEstoque")
            tableMapping.ColumnMappings.Add("PrCustoMedioEstoque", "PrCustoMedioEstoque")
            tableMapping.ColumnMappings.Add("PrCustoMedioAtacadoEstoque", "PrCustoMedioAtacadoEstoque")
            tableMapping.ColumnMappings.Add("PercMargem1Estoque", "PercMargem1Estoque")
            tableMapping.ColumnMappings.Add("PercMargem2Estoque", "PercMargem2Estoque")
            tableMapping.ColumnMappings.Add("PercMargem3Estoque", "PercMargem3Estoque")
            tableMapping.ColumnMappings.Add("PercMargem4Estoque", "PercMargem4Estoque")
            tableMapping.ColumnMappings.Add("PrVendaVarejo1Estoque", "PrVendaVarejo1Estoque")
            tableMapping.ColumnMappings.Add("PrVendaVarejo2Estoque", "PrVendaVarejo2Estoque")
            tableMapping.ColumnMappings.Add("PrVendaVarejo3Estoque", "PrVendaVarejo3Estoque")
            tableMapping.ColumnMappings.Add("PrVendaVarejo4Estoque", "PrVendaVarejo4Estoque")
            tableMapping.ColumnMappings.Add("PercMargem1AtacEstoque", "PercMargem1AtacEstoque")
            tableMapping.ColumnMappings.Add("PercMargem2AtacEstoque", "PercMargem2AtacEstoque")
            tableMapping.ColumnMappings.Add("PercMargem3AtacEstoque", "PercMargem3AtacEstoque")
            tableMapping.ColumnMappings.Add("PercMargem4AtacEstoque", "PercMargem4AtacEstoque")
            tableMapping.ColumnMappings.Add("PrVendaAtac1Estoque", "PrVendaAtac1Estoque")
            tableMapping.ColumnMappings.Add("PrVendaAtac2Estoque", "PrVendaAtac2Estoque")
            tableMapping.ColumnMappings.Add("PrVendaAtac3Estoque", "PrVendaAtac3Estoque")
            tableMapping.ColumnMappings.Add("PrVendaAtac4Estoque", "PrVendaAtac4Estoque")
            tableMapping.ColumnMappings.Add("PerMargemMedioEstoque", "PerMargemMedioEstoque")
            tableMapping.ColumnMappings.Add("PrVendaMedioEstoque", "PrVendaMedioEstoque")
            tableMapping.ColumnMappings.Add("PrFracaoEmbalagemEstoque", "PrFracaoEmbalagemEstoque")
            tableMapping.ColumnMappings.Add("PrTotFracaoEmbalagemEstoque", "PrTotFracaoEmbalagemEstoque")
            tableMapping.ColumnMappings.Add("ComisaoPercEstoque", "ComisaoPercEstoque")
            tableMapping.ColumnMappings.Add("ComisaoVlFxEstoque", "ComisaoVlFxEstoque")
            tableMapping.ColumnMappings.Add("DescPromocionalEstoque", "DescPromocionalEstoque")
            tableMapping.ColumnMappings.Add("VasioVsEstoque", "VasioVsEstoque")
            tableMapping.ColumnMappings.Add("CheioVsEstoque", "CheioVsEstoque")
            tableMapping.ColumnMappings.Add("TotalVsEstoque", "TotalVsEstoque")
            tableMapping.ColumnMappings.Add("OrigemTrbEstoque", "OrigemTrbEstoque")
            tableMapping.ColumnMappings.Add("CFOPSaidaPdEstoque", "CFOPSaidaPdEstoque")
            tableMapping.ColumnMappings.Add("CFOPEntraPdEstoque", "CFOPEntraPdEstoque")
            tableMapping.ColumnMappings.Add("SituacaoTrbEstoque", "SituacaoTrbEstoque")
            tableMapping.ColumnMappings.Add("AliquotaICMSEstoque", "AliquotaICMSEstoque")
            tableMapping.ColumnMappings.Add("PercRedBcICMSEstoque", "PercRedBcICMSEstoque")
            tableMapping.ColumnMappings.Add("AliquotaMVAEstoque", "AliquotaMVAEstoque")
            tableMapping.ColumnMappings.Add("NCMSHEstoque", "NCMSHEstoque")
            tableMapping.ColumnMappings.Add("CESTEstoque", "CESTEstoque")
            tableMapping.ColumnMappings.Add("OrigemNomeEstoque", "OrigemNomeEstoque")
            tableMapping.ColumnMappings.Add("CFOPSaidaNomeEstoque", "CFOPSaidaNomeEstoque")
            tableMapping.ColumnMappings.Add("CFOPEntraNomeEstoque", "CFOPEntraNomeEstoque")
            tableMapping.ColumnMappings.Add("SituacaoTrbNomeEstoque", "SituacaoTrbNomeEstoque")
            tableMapping.ColumnMappings.Add("FixaAliqInternaBitEstoque", "FixaAliqInternaBitEstoque")
            tableMapping.ColumnMappings.Add("FixaOrigemInternaBitEstoque", "FixaOrigemInternaBitEstoque")
            tableMapping.ColumnMappings.Add("ModBaseCalcICMSEstoque", "ModBaseCalcICMSEstoque")
            tableMapping.ColumnMappings.Add("ModBaseCalcICMSSTEstoque", "ModBaseCalcICMSSTEstoque")
            tableMapping.ColumnMappings.Add("AliqIPiEstoque", "AliqIPiEstoque")
            tableMapping.ColumnMappings.Add("CodIPiEstoque", "CodIPiEstoque")
            tableMapping.ColumnMappings.Add("CSTICMSEstoque", "CSTICMSEstoque")
            tableMapping.ColumnMappings.Add("TaxaEstoque", "TaxaEstoque")
            tableMapping.ColumnMappings.Add("SituacaoTrbIPiEstoque", "SituacaoTrbIPiEstoque")
            tableMapping.ColumnMappings.Add("AliquotaIPiPercEstoque", "AliquotaIPiPercEstoque")
            tableMapping.ColumnMappings.Add("SituacaoTrbPIsEstoque", "SituacaoTrbPIsEstoque")
            tableMapping.ColumnMappings.Add("AliquotaPIsPercEstoque", "AliquotaPIsPercEstoque")
            tableMapping.ColumnMappings.Add("SituacaoTrbConfinsEstoque", "SituacaoTrbConfinsEstoque")
            tableMapping.ColumnMappings.Add("AliquotaConfinPercEstoque", "AliquotaConfinPercEstoque")
            tableMapping.ColumnMappings.Add("TipoItemEstoque", "TipoItemEstoque")
            tableMapping.ColumnMappings.Add("SituacaoItemEstoque", "SituacaoItemEstoque")
            tableMapping.ColumnMappings.Add("CodContabilNumEstoque", "CodContabilNumEstoque")
            tableMapping.ColumnMappings.Add("CodContaNomeEstoque", "CodContaNomeEstoque")
            tableMapping.ColumnMappings.Add("ServicoBitEstoque", "ServicoBitEstoque")
            tableMapping.ColumnMappings.Add("InativoBitEstoque", "InativoBitEstoque")
            tableMapping.ColumnMappings.Add("GradProdutosBitEstoque", "GradProdutosBitEstoque")
            tableMapping.ColumnMappings.Add("ItemFracionadoBitEstoque", "ItemFracionadoBitEstoque")
            tableMapping.ColumnMappings.Add("ItemEtiquetaBitBalancaEstoque", "ItemEtiquetaBitBalancaEstoque")
            tableMapping.ColumnMappings.Add("PrAtualizadoBitEstoque", "PrAtualizadoBitEstoque")
            tableMapping.ColumnMappings.Add("AgregacaoBitComposicaoEstoque", "AgregacaoBitComposicaoEstoque")
            tableMapping.ColumnMappings.Add("ItemMaisBitCodigoEstoque", "ItemMaisBitCodigoEstoque")
            tableMapping.ColumnMappings.Add("ConvenioBitEstoque", "ConvenioBitEstoque")
            tableMapping.ColumnMappings.Add("PrMonitorBitEstoque", "PrMonitorBitEstoque")
            tableMapping.ColumnMappings.Add("GenericoBitEstoque", "GenericoBitEstoque")
            tableMapping.ColumnMappings.Add("ObsEstoque", "ObsEstoque")
            tableMapping.ColumnMappings.Add("SimplesInfoCusto", "SimplesInfoCusto")
            tableMapping.ColumnMappings.Add("PresumidoInfoCusto", "PresumidoInfoCusto")
            tableMapping.ColumnMappings.Add("LucroRealInfoCusto", "LucroRealInfoCusto")
            tableMapping.ColumnMappings.Add("PrecoCompraInfoCusto", "PrecoCompraInfoCusto")
            tableMapping.ColumnMappings.Add("ValorIPIInfoCusto", "ValorIPIInfoCusto")
            tableMapping.ColumnMappings.Add("IpiPercCompInfoCusto", "IpiPercCompInfoCusto")
            tableMapping.ColumnMappings.Add("RetencaoCompInfoCusto", "RetencaoCompInfoCusto")
            tableMapping.ColumnMappings.Add("FretePercCompInfoCusto", "FretePercCompInfoCusto")
            tableMapping.ColumnMappings.Add("FreteValorCompInfoCusto", "FreteValorCompInfoCusto")
            tableMapping.ColumnMappings.Add("ICMSPercCompInfoCusto", "ICMSPercCompInfoCusto")
            tableMapping.ColumnMappings.Add("ValorICMSCompInfoCusto", "ValorICMSCompInfoCusto")
            tableMapping.ColumnMappings.Add("ReducaoPercCompInfoCusto", "ReducaoPercCompInfoCusto")
            tableMapping.ColumnMappings.Add("ValorReducaoCompInfoCusto", "ValorReducaoCompInfoCusto")
            tableMapping.ColumnMappings.Add("PISPercCompInfoCusto", "PISPercCompInfoCusto")
            tableMapping.ColumnMappings.Add("ValorPISCompInfoCusto", "ValorPISCompInfoCusto")
            tableMapping.ColumnMappings.Add("ConfinsPercCompInfoCusto", "ConfinsPercCompInfoCusto")
            tableMapping.ColumnMappings.Add("ValorConfinsInfoCusto", "ValorConfinsInfoCusto")
            tableMapping.ColumnMappings.Add("NCMCompInfoCusto", "NCMCompInfoCusto")
            tableMapping.ColumnMappings.Add("ICMSPercVendaInfoCusto", "ICMSPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorICMSVendaInfoCusto", "ValorICMSVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ReducaoPercVendaInfoCusto", "ReducaoPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorReducaoVendaInfoCusto", "ValorReducaoVendaInfoCusto")
            tableMapping.ColumnMappings.Add("SimplesPercVendaInfoCusto", "SimplesPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorPercVendaInfoCusto", "ValorPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorSimplesVendaInfoCusto", "ValorSimplesVendaInfoCusto")
            tableMapping.ColumnMappings.Add("PISPercVendaInfoCusto", "PISPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorPISVendaInfoCusto", "ValorPISVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ConfinsPercVendaInfoCusto", "ConfinsPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorConfinsVendaInfoCusto", "ValorConfinsVendaInfoCusto")
            tableMapping.ColumnMappings.Add("IRPJPercVendaInfoCusto", "IRPJPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorIRPJVendaInfoCusto", "ValorIRPJVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ContSocialPercVendaInfoCusto", "ContSocialPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorContSocialVendaInfoCusto", "ValorContSocialVendaInfoCusto")
            tableMapping.ColumnMappings.Add("DFixasPercVendaInfoCusto", "DFixasPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorDFixasVendaInfoCusto", "ValorDFixasVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ComissaoPercVendaInfoCusto", "ComissaoPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorComissaoVendaInfoCusto", "ValorComissaoVendaInfoCusto")
            tableMapping.ColumnMappings.Add("DescMaxPercVendaInfoCusto", "DescMaxPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("ValorDescMaxVendaInfoCusto", "ValorDescMaxVendaInfoCusto")
            tableMapping.ColumnMappings.Add("MargemPercVendaInfoCusto", "MargemPercVendaInfoCusto")
            tableMapping.ColumnMappings.Add("LocalizacaoEstoque", "LocalizacaoEstoque")
            tableMapping.ColumnMappings.Add("LocacaoEstoque", "LocacaoEstoque")
            tableMapping.ColumnMappings.Add("vProdutosEstoque", "vProdutosEstoque")
            tableMapping.ColumnMappings.Add("LaboratorioFarmEstoque", "LaboratorioFarmEstoque")
            tableMapping.ColumnMappings.Add("vOutrosEstoque", "vOutrosEstoque")
            tableMapping.ColumnMappings.Add("PercOutrosEstoque", "PercOutrosEstoque")
            tableMapping.ColumnMappings.Add("DesPerc1Estoque", "DesPerc1Estoque")
            tableMapping.ColumnMappings.Add("DesPerc2Estoque", "DesPerc2Estoque")
            tableMapping.ColumnMappings.Add("DesPerc3Estoque", "DesPerc3Estoque")
            tableMapping.ColumnMappings.Add("DesPerc4Estoque", "DesPerc4Estoque")
            tableMapping.ColumnMappings.Add("QtdAbaixoAcima1Estoque", "QtdAbaixoAcima1Estoque")
            tableMapping.ColumnMappings.Add("QtdAbaixoAcima2Estoque", "QtdAbaixoAcima2Estoque")
            tableMapping.ColumnMappings.Add("QtdAbaixoAcima3Estoque", "QtdAbaixoAcima3Estoque")
            tableMapping.ColumnMappings.Add("QtdAbaixoAcima4Estoque", "QtdAbaixoAcima4Estoque")
            tableMapping.ColumnMappings.Add("vProdutosVendaEstoque", "vProdutosVendaEstoque")
            tableMapping.ColumnMappings.Add("QtdSaidaEstoque", "QtdSaidaEstoque")
            tableMapping.ColumnMappings.Add("FiscalProdEstoque", "FiscalProdEstoque")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TAB_ESTOQUE] WHERE (([ControleEstoque] = @Original_ControleEstoque)"& _ 
                ")"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControleEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleEstoque", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TAB_ESTOQUE] ([CodigoBarrasEstoque], [CodigoAtacOrigemEstoque], [Co"& _ 
                "digoBarrasAdicionalEstoque], [CodigoCaixaAtacadoEstoque], [ProdutoEstoque], [Uni"& _ 
                "dadeEstoque], [ApresentacaoEstoque], [UNAtacadoEstoque], [QuantidadeAtacadoEstoq"& _ 
                "ue], [UNEmbalagemEstoque], [QuantidadeEmbalagemEstoque], [PesoEstoque], [Tamanho"& _ 
                "Estoque], [CorEstoque], [MarcaEstoque], [FornecedorEstoque], [GrupoEstoque], [Su"& _ 
                "bGrupoEstoque], [BaseCompPrincAtivoEstoque], [ClasseEstoque], [FotoProdutoEstoqu"& _ 
                "e], [DataCadastroInfEstoque], [DataUltimaSaidaInfEstoque], [DataValidadeInfEstoq"& _ 
                "ue], [QuantidadeCompraInfEstoque], [MediaSaidaDiaInfEstoque], [PrecoCompraInfEst"& _ 
                "oque], [DataAlteracaoInfEstoque], [UltimoUsuarioInfEstoque], [QtdMinimaEstoque],"& _ 
                " [SaldoQtdEstoque], [QtdDepositoEstoque], [QtdCompraEstoque], [SaldoQtdTotalEsto"& _ 
                "que], [SaldoQtdFiscalEstoque], [PrCustoEstoque], [PrCustoAtacadoEstoque], [PrCus"& _ 
                "toMedioEstoque], [PrCustoMedioAtacadoEstoque], [PercMargem1Estoque], [PercMargem"& _ 
                "2Estoque], [PercMargem3Estoque], [PercMargem4Estoque], [PrVendaVarejo1Estoque], "& _ 
                "[PrVendaVarejo2Estoque], [PrVendaVarejo3Estoque], [PrVendaVarejo4Estoque], [Perc"& _ 
                "Margem1AtacEstoque], [PercMargem2AtacEstoque], [PercMargem3AtacEstoque], [PercMa"& _ 
                "rgem4AtacEstoque], [PrVendaAtac1Estoque], [PrVendaAtac2Estoque], [PrVendaAtac3Es"& _ 
                "toque], [PrVendaAtac4Estoque], [PerMargemMedioEstoque], [PrVendaMedioEstoque], ["& _ 
                "PrFracaoEmbalagemEstoque], [PrTotFracaoEmbalagemEstoque], [ComisaoPercEstoque], "& _ 
                "[ComisaoVlFxEstoque], [DescPromocionalEstoque], [VasioVsEstoque], [CheioVsEstoqu"& _ 
                "e], [TotalVsEstoque], [OrigemTrbEstoque], [CFOPSaidaPdEstoque], [CFOPEntraPdEsto"& _ 
                "que], [SituacaoTrbEstoque], [AliquotaICMSEstoque], [PercRedBcICMSEstoque], [Aliq"& _ 
                "uotaMVAEstoque], [NCMSHEstoque], [CESTEstoque], [OrigemNomeEstoque], [CFOPSaidaN"& _ 
                "omeEstoque], [CFOPEntraNomeEstoque], [SituacaoTrbNomeEstoque], [FixaAliqInternaB"& _ 
                "itEstoque], [FixaOrigemInternaBitEstoque], [ModBaseCalcICMSEstoque], [ModBaseCal"& _ 
                "cICMSSTEstoque], [AliqIPiEstoque], [CodIPiEstoque], [CSTICMSEstoque], [TaxaEstoq"& _ 
                "ue], [SituacaoTrbIPiEstoque], [AliquotaIPiPercEstoque], [SituacaoTrbPIsEstoque],"& _ 
                " [AliquotaPIsPercEstoque], [SituacaoTrbConfinsEstoque], [AliquotaConfinPercEstoq"& _ 
                "ue], [TipoItemEstoque], [SituacaoItemEstoque], [CodContabilNumEstoque], [CodCont"& _ 
                "aNomeEstoque], [ServicoBitEstoque], [InativoBitEstoque], [GradProdutosBitEstoque"& _ 
                "], [ItemFracionadoBitEstoque], [ItemEtiquetaBitBalancaEstoque], [PrAtualizadoBit"& _ 
                "Estoque], [AgregacaoBitComposicaoEstoque], [ItemMaisBitCodigoEstoque], [Convenio"& _ 
                "BitEstoque], [PrMonitorBitEstoque], [GenericoBitEstoque], [ObsEstoque], [Simples"& _ 
                "InfoCusto], [PresumidoInfoCusto], [LucroRealInfoCusto], [PrecoCompraInfoCusto], "& _ 
                "[ValorIPIInfoCusto], [IpiPercCompInfoCusto], [RetencaoCompInfoCusto], [FretePerc"& _ 
                "CompInfoCusto], [FreteValorCompInfoCusto], [ICMSPercCompInfoCusto], [ValorICMSCo"& _ 
                "mpInfoCusto], [ReducaoPercCompInfoCusto], [ValorReducaoCompInfoCusto], [PISPercC"& _ 
                "ompInfoCusto], [ValorPISCompInfoCusto], [ConfinsPercCompInfoCusto], [ValorConfin"& _ 
                "sInfoCusto], [NCMCompInfoCusto], [ICMSPercVendaInfoCusto], [ValorICMSVendaInfoCu"& _ 
                "sto], [ReducaoPercVendaInfoCusto], [ValorReducaoVendaInfoCusto], [SimplesPercVen"& _ 
                "daInfoCusto], [ValorPercVendaInfoCusto], [ValorSimplesVendaInfoCusto], [PISPercV"& _ 
                "endaInfoCusto], [ValorPISVendaInfoCusto], [ConfinsPercVendaInfoCusto], [ValorCon"& _ 
                "finsVendaInfoCusto], [IRPJPercVendaInfoCusto], [ValorIRPJVendaInfoCusto], [ContS"& _ 
                "ocialPercVendaInfoCusto], [ValorContSocialVendaInfoCusto], [DFixasPercVendaInfoC"& _ 
                "usto], [ValorDFixasVendaInfoCusto], [ComissaoPercVendaInfoCusto], [ValorComissao"& _ 
                "VendaInfoCusto], [DescMaxPercVendaInfoCusto], [ValorDescMaxVendaInfoCusto], [Mar"& _ 
                "gemPercVendaInfoCusto], [LocalizacaoEstoque], [LocacaoEstoque], [vProdutosEstoqu"& _ 
                "e], [LaboratorioFarmEstoque], [vOutrosEstoque], [PercOutrosEstoque], [DesPerc1Es"& _ 
                "toque], [DesPerc2Estoque], [DesPerc3Estoque], [DesPerc4Estoque], [QtdAbaixoAcima"& _ 
                "1Estoque], [QtdAbaixoAcima2Estoque], [QtdAbaixoAcima3Estoque], [QtdAbaixoAcima4E"& _ 
                "stoque], [vProdutosVendaEstoque], [QtdSaidaEstoque], [FiscalProdEstoque]) VALUES"& _ 
                " (@CodigoBarrasEstoque, @CodigoAtacOrigemEstoque, @CodigoBarrasAdicionalEstoque,"& _ 
                " @CodigoCaixaAtacadoEstoque, @ProdutoEstoque, @UnidadeEstoque, @ApresentacaoEsto"& _ 
                "que, @UNAtacadoEstoque, @QuantidadeAtacadoEstoque, @UNEmbalagemEstoque, @Quantid"& _ 
                "adeEmbalagemEstoque, @PesoEstoque, @TamanhoEstoque, @CorEstoque, @MarcaEstoque, "& _ 
                "@FornecedorEstoque, @GrupoEstoque, @SubGrupoEstoque, @BaseCompPrincAtivoEstoque,"& _ 
                " @ClasseEstoque, @FotoProdutoEstoque, @DataCadastroInfEstoque, @DataUltimaSaidaI"& _ 
                "nfEstoque, @DataValidadeInfEstoque, @QuantidadeCompraInfEstoque, @MediaSaidaDiaI"& _ 
                "nfEstoque, @PrecoCompraInfEstoque, @DataAlteracaoInfEstoque, @UltimoUsuarioInfEs"& _ 
                "toque, @QtdMinimaEstoque, @SaldoQtdEstoque, @QtdDepositoEstoque, @QtdCompraEstoq"& _ 
                "ue, @SaldoQtdTotalEstoque, @SaldoQtdFiscalEstoque, @PrCustoEstoque, @PrCustoAtac"& _ 
                "adoEstoque, @PrCustoMedioEstoque, @PrCustoMedioAtacadoEstoque, @PercMargem1Estoq"& _ 
                "ue, @PercMargem2Estoque, @PercMargem3Estoque, @PercMargem4Estoque, @PrVendaVarej"& _ 
                "o1Estoque, @PrVendaVarejo2Estoque, @PrVendaVarejo3Estoque, @PrVendaVarejo4Estoqu"& _ 
                "e, @PercMargem1AtacEstoque, @PercMargem2AtacEstoque, @PercMargem3AtacEstoque, @P"& _ 
                "ercMargem4AtacEstoque, @PrVendaAtac1Estoque, @PrVendaAtac2Estoque, @PrVendaAtac3"& _ 
                "Estoque, @PrVendaAtac4Estoque, @PerMargemMedioEstoque, @PrVendaMedioEstoque, @Pr"& _ 
                "FracaoEmbalagemEstoque, @PrTotFracaoEmbalagemEstoque, @ComisaoPercEstoque, @Comi"& _ 
                "saoVlFxEstoque, @DescPromocionalEstoque, @VasioVsEstoque, @CheioVsEstoque, @Tota"& _ 
                "lVsEstoque, @OrigemTrbEstoque, @CFOPSaidaPdEstoque, @CFOPEntraPdEstoque, @Situac"& _ 
                "aoTrbEstoque, @AliquotaICMSEstoque, @PercRedBcICMSEstoque, @AliquotaMVAEstoque, "& _ 
                "@NCMSHEstoque, @CESTEstoque, @OrigemNomeEstoque, @CFOPSaidaNomeEstoque, @CFOPEnt"& _ 
                "raNomeEstoque, @SituacaoTrbNomeEstoque, @FixaAliqInternaBitEstoque, @FixaOrigemI"& _ 
                "nternaBitEstoque, @ModBaseCalcICMSEstoque, @ModBaseCalcICMSSTEstoque, @AliqIPiEs"& _ 
                "toque, @CodIPiEstoque, @CSTICMSEstoque, @TaxaEstoque, @SituacaoTrbIPiEstoque, @A"& _ 
                "liquotaIPiPercEstoque, @SituacaoTrbPIsEstoque, @AliquotaPIsPercEstoque, @Situaca"& _ 
                "oTrbConfinsEstoque, @AliquotaConfinPercEstoque, @TipoItemEstoque, @SituacaoItemE"& _ 
                "stoque, @CodContabilNumEstoque, @CodContaNomeEstoque, @ServicoBitEstoque, @Inati"& _ 
                "voBitEstoque, @GradProdutosBitEstoque, @ItemFracionadoBitEstoque, @ItemEtiquetaB"& _ 
                "itBalancaEstoque, @PrAtualizadoBitEstoque, @AgregacaoBitComposicaoEstoque, @Item"& _ 
                "MaisBitCodigoEstoque, @ConvenioBitEstoque, @PrMonitorBitEstoque, @GenericoBitEst"& _ 
                "oque, @ObsEstoque, @SimplesInfoCusto, @PresumidoInfoCusto, @LucroRealInfoCusto, "& _ 
                "@PrecoCompraInfoCusto, @ValorIPIInfoCusto, @IpiPercCompInfoCusto, @RetencaoCompI"& _ 
                "nfoCusto, @FretePercCompInfoCusto, @FreteValorCompInfoCusto, @ICMSPercCompInfoCu"& _ 
                "sto, @ValorICMSCompInfoCusto, @ReducaoPercCompInfoCusto, @ValorReducaoCompInfoCu"& _ 
                "sto, @PISPercCompInfoCusto, @ValorPISCompInfoCusto, @ConfinsPercCompInfoCusto, @"& _ 
                "ValorConfinsInfoCusto, @NCMCompInfoCusto, @ICMSPercVendaInfoCusto, @ValorICMSVen"& _ 
                "daInfoCusto, @ReducaoPercVendaInfoCusto, @ValorReducaoVendaInfoCusto, @SimplesPe"& _ 
                "rcVendaInfoCusto, @ValorPercVendaInfoCusto, @ValorSimplesVendaInfoCusto, @PISPer"& _ 
                "cVendaInfoCusto, @ValorPISVendaInfoCusto, @ConfinsPercVendaInfoCusto, @ValorConf"& _ 
                "insVendaInfoCusto, @IRPJPercVendaInfoCusto, @ValorIRPJVendaInfoCusto, @ContSocia"& _ 
                "lPercVendaInfoCusto, @ValorContSocialVendaInfoCusto, @DFixasPercVendaInfoCusto, "& _ 
                "@ValorDFixasVendaInfoCusto, @ComissaoPercVendaInfoCusto, @ValorComissaoVendaInfo"& _ 
                "Custo, @DescMaxPercVendaInfoCusto, @ValorDescMaxVendaInfoCusto, @MargemPercVenda"& _ 
                "InfoCusto, @LocalizacaoEstoque, @LocacaoEstoque, @vProdutosEstoque, @Laboratorio"& _ 
                "FarmEstoque, @vOutrosEstoque, @PercOutrosEstoque, @DesPerc1Estoque, @DesPerc2Est"& _ 
                "oque, @DesPerc3Estoque, @DesPerc4Estoque, @QtdAbaixoAcima1Estoque, @QtdAbaixoAci"& _ 
                "ma2Estoque, @QtdAbaixoAcima3Estoque, @QtdAbaixoAcima4Estoque, @vProdutosVendaEst"& _ 
                "oque, @QtdSaidaEstoque, @FiscalProdEstoque);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ControleEstoque, CodigoBarras"& _ 
                "Estoque, CodigoAtacOrigemEstoque, CodigoBarrasAdicionalEstoque, CodigoCaixaAtaca"& _ 
                "doEstoque, ProdutoEstoque, UnidadeEstoque, ApresentacaoEstoque, UNAtacadoEstoque"& _ 
                ", QuantidadeAtacadoEstoque, UNEmbalagemEstoque, QuantidadeEmbalagemEstoque, Peso"& _ 
                "Estoque, TamanhoEstoque, CorEstoque, MarcaEstoque, FornecedorEstoque, GrupoEstoq"& _ 
                "ue, SubGrupoEstoque, BaseCompPrincAtivoEstoque, ClasseEstoque, FotoProdutoEstoqu"& _ 
                "e, DataCadastroInfEstoque, DataUltimaSaidaInfEstoque, DataValidadeInfEstoque, Qu"& _ 
                "antidadeCompraInfEstoque, MediaSaidaDiaInfEstoque, PrecoCompraInfEstoque, DataAl"& _ 
                "teracaoInfEstoque, UltimoUsuarioInfEstoque, QtdMinimaEstoque, SaldoQtdEstoque, Q"& _ 
                "tdDepositoEstoque, QtdCompraEstoque, SaldoQtdTotalEstoque, SaldoQtdFiscalEstoque"& _ 
                ", PrCustoEstoque, PrCustoAtacadoEstoque, PrCustoMedioEstoque, PrCustoMedioAtacad"& _ 
                "oEstoque, PercMargem1Estoque, PercMargem2Estoque, PercMargem3Estoque, PercMargem"& _ 
                "4Estoque, PrVendaVarejo1Estoque, PrVendaVarejo2Estoque, PrVendaVarejo3Estoque, P"& _ 
                "rVendaVarejo4Estoque, PercMargem1AtacEstoque, PercMargem2AtacEstoque, PercMargem"& _ 
                "3AtacEstoque, PercMargem4AtacEstoque, PrVendaAtac1Estoque, PrVendaAtac2Estoque, "& _ 
                "PrVendaAtac3Estoque, PrVendaAtac4Estoque, PerMargemMedioEstoque, PrVendaMedioEst"& _ 
                "oque, PrFracaoEmbalagemEstoque, PrTotFracaoEmbalagemEstoque, ComisaoPercEstoque,"& _ 
                " ComisaoVlFxEstoque, DescPromocionalEstoque, VasioVsEstoque, CheioVsEstoque, Tot"& _ 
                "alVsEstoque, OrigemTrbEstoque, CFOPSaidaPdEstoque, CFOPEntraPdEstoque, SituacaoT"& _ 
                "rbEstoque, AliquotaICMSEstoque, PercRedBcICMSEstoque, AliquotaMVAEstoque, NCMSHE"& _ 
                "stoque, CESTEstoque, OrigemNomeEstoque, CFOPSaidaNomeEstoque, CFOPEntraNomeEstoq"& _ 
                "ue, SituacaoTrbNomeEstoque, FixaAliqInternaBitEstoque, FixaOrigemInternaBitEstoq"& _ 
                "ue, ModBaseCalcICMSEstoque, ModBaseCalcICMSSTEstoque, AliqIPiEstoque, CodIPiEsto"& _ 
                "que, CSTICMSEstoque, TaxaEstoque, SituacaoTrbIPiEstoque, AliquotaIPiPercEstoque,"& _ 
                " SituacaoTrbPIsEstoque, AliquotaPIsPercEstoque, SituacaoTrbConfinsEstoque, Aliqu"& _ 
                "otaConfinPercEstoque, TipoItemEstoque, SituacaoItemEstoque, CodContabilNumEstoqu"& _ 
                "e, CodContaNomeEstoque, ServicoBitEstoque, InativoBitEstoque, GradProdutosBitEst"& _ 
                "oque, ItemFracionadoBitEstoque, ItemEtiquetaBitBalancaEstoque, PrAtualizadoBitEs"& _ 
                "toque, AgregacaoBitComposicaoEstoque, ItemMaisBitCodigoEstoque, ConvenioBitEstoq"& _ 
                "ue, PrMonitorBitEstoque, GenericoBitEstoque, ObsEstoque, SimplesInfoCusto, Presu"& _ 
                "midoInfoCusto, LucroRealInfoCusto, PrecoCompraInfoCusto, ValorIPIInfoCusto, IpiP"& _ 
                "ercCompInfoCusto, RetencaoCompInfoCusto, FretePercCompInfoCusto, FreteValorCompI"& _ 
                "nfoCusto, ICMSPercCompInfoCusto, ValorICMSCompInfoCusto, ReducaoPercCompInfoCust"& _ 
                "o, ValorReducaoCompInfoCusto, PISPercCompInfoCusto, ValorPISCompInfoCusto, Confi"& _ 
                "nsPercCompInfoCusto, ValorConfinsInfoCusto, NCMCompInfoCusto, ICMSPercVendaInfoC"& _ 
                "usto, ValorICMSVendaInfoCusto, ReducaoPercVendaInfoCusto, ValorReducaoVendaInfoC"& _ 
                "usto, SimplesPercVendaInfoCusto, ValorPercVendaInfoCusto, ValorSimplesVendaInfoC"& _ 
                "usto, PISPercVendaInfoCusto, ValorPISVendaInfoCusto, ConfinsPercVendaInfoCusto, "& _ 
                "ValorConfinsVendaInfoCusto, IRPJPercVendaInfoCusto, ValorIRPJVendaInfoCusto, Con"& _ 
                "tSocialPercVendaInfoCusto, ValorContSocialVendaInfoCusto, DFixasPercVendaInfoCus"& _ 
                "to, ValorDFixasVendaInfoCusto, ComissaoPercVendaInfoCusto, ValorComissaoVendaInf"& _ 
                "oCusto, DescMaxPercVendaInfoCusto, ValorDescMaxVendaInfoCusto, MargemPercVendaIn"& _ 
                "foCusto, LocalizacaoEstoque, LocacaoEstoque, vProdutosEstoque, LaboratorioFarmEs"& _ 
                "toque, vOutrosEstoque, PercOutrosEstoque, DesPerc1Estoque, DesPerc2Estoque, DesP"& _ 
                "erc3Estoque, DesPerc4Estoque, QtdAbaixoAcima1Estoque, QtdAbaixoAcima2Estoque, Qt"& _ 
                "dAbaixoAcima3Estoque, QtdAbaixoAcima4Estoque, vProdutosVendaEstoque, QtdSaidaEst"& _ 
                "oque, FiscalProdEstoque FROM TAB_ESTOQUE WHERE (ControleEstoque = SCOPE_IDENTITY"& _ 
                "())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoBarrasEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoBarrasEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoAtacOrigemEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAtacOrigemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoBarrasAdicionalEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoBarrasAdicionalEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCaixaAtacadoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCaixaAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdutoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdutoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnidadeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnidadeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApresentacaoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApresentacaoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UNAtacadoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UNAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantidadeAtacadoEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantidadeAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UNEmbalagemEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UNEmbalagemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantidadeEmbalagemEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantidadeEmbalagemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PesoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TamanhoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanhoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CorEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CorEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarcaEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FornecedorEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FornecedorEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrupoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GrupoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubGrupoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubGrupoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BaseCompPrincAtivoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BaseCompPrincAtivoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClasseEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClasseEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FotoProdutoEstoque", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FotoProdutoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataCadastroInfEstoque", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCadastroInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataUltimaSaidaInfEstoque", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataUltimaSaidaInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataValidadeInfEstoque", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataValidadeInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantidadeCompraInfEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantidadeCompraInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MediaSaidaDiaInfEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MediaSaidaDiaInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecoCompraInfEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecoCompraInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataAlteracaoInfEstoque", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataAlteracaoInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UltimoUsuarioInfEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UltimoUsuarioInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdMinimaEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdMinimaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaldoQtdEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaldoQtdEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdDepositoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdDepositoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdCompraEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdCompraEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaldoQtdTotalEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaldoQtdTotalEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaldoQtdFiscalEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaldoQtdFiscalEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrCustoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrCustoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrCustoAtacadoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrCustoAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrCustoMedioEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrCustoMedioEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrCustoMedioAtacadoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrCustoMedioAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaVarejo1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaVarejo1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaVarejo2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaVarejo2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaVarejo3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaVarejo3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaVarejo4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaVarejo4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem1AtacEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem1AtacEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem2AtacEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem2AtacEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem3AtacEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem3AtacEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem4AtacEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem4AtacEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaAtac1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaAtac1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaAtac2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaAtac2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaAtac3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaAtac3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaAtac4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaAtac4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerMargemMedioEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerMargemMedioEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaMedioEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaMedioEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrFracaoEmbalagemEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrFracaoEmbalagemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrTotFracaoEmbalagemEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrTotFracaoEmbalagemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComisaoPercEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComisaoPercEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComisaoVlFxEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComisaoVlFxEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescPromocionalEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescPromocionalEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VasioVsEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VasioVsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheioVsEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheioVsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalVsEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrigemTrbEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrigemTrbEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPSaidaPdEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPSaidaPdEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPEntraPdEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPEntraPdEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaICMSEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaICMSEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercRedBcICMSEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercRedBcICMSEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaMVAEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaMVAEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCMSHEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NCMSHEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CESTEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CESTEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrigemNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrigemNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPSaidaNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPSaidaNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPEntraNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPEntraNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FixaAliqInternaBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FixaAliqInternaBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FixaOrigemInternaBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FixaOrigemInternaBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModBaseCalcICMSEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModBaseCalcICMSEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModBaseCalcICMSSTEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModBaseCalcICMSSTEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliqIPiEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliqIPiEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodIPiEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodIPiEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTICMSEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTICMSEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxaEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbIPiEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbIPiEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaIPiPercEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaIPiPercEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbPIsEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbPIsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaPIsPercEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaPIsPercEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbConfinsEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbConfinsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaConfinPercEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaConfinPercEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoItemEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoItemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoItemEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoItemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodContabilNumEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodContabilNumEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodContaNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodContaNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServicoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServicoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InativoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InativoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GradProdutosBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GradProdutosBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemFracionadoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemFracionadoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemEtiquetaBitBalancaEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemEtiquetaBitBalancaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrAtualizadoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrAtualizadoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgregacaoBitComposicaoEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgregacaoBitComposicaoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMaisBitCodigoEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMaisBitCodigoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConvenioBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConvenioBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrMonitorBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrMonitorBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenericoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenericoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObsEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimplesInfoCusto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimplesInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PresumidoInfoCusto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresumidoInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LucroRealInfoCusto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LucroRealInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecoCompraInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecoCompraInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorIPIInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorIPIInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IpiPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IpiPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RetencaoCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RetencaoCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FretePercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FretePercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FreteValorCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FreteValorCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ICMSPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ICMSPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorICMSCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorICMSCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReducaoPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReducaoPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorReducaoCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorReducaoCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PISPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PISPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorPISCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorPISCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConfinsPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConfinsPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorConfinsInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorConfinsInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCMCompInfoCusto", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NCMCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ICMSPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ICMSPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorICMSVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorICMSVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReducaoPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReducaoPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorReducaoVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorReducaoVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimplesPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimplesPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorSimplesVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorSimplesVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PISPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PISPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorPISVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorPISVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConfinsPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConfinsPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorConfinsVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorConfinsVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IRPJPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IRPJPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorIRPJVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorIRPJVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContSocialPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContSocialPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorContSocialVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorContSocialVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DFixasPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DFixasPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorDFixasVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorDFixasVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComissaoPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComissaoPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorComissaoVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorComissaoVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescMaxPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescMaxPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorDescMaxVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorDescMaxVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MargemPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MargemPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocalizacaoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocalizacaoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocacaoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocacaoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vProdutosEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vProdutosEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LaboratorioFarmEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LaboratorioFarmEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vOutrosEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vOutrosEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercOutrosEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercOutrosEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesPerc1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPerc1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesPerc2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPerc2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesPerc3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPerc3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesPerc4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPerc4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdAbaixoAcima1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAbaixoAcima1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdAbaixoAcima2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAbaixoAcima2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdAbaixoAcima3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAbaixoAcima3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdAbaixoAcima4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAbaixoAcima4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vProdutosVendaEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vProdutosVendaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdSaidaEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdSaidaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiscalProdEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiscalProdEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TAB_ESTOQUE] SET [CodigoBarrasEstoque] = @CodigoBarrasEstoque, [CodigoAt"& _ 
                "acOrigemEstoque] = @CodigoAtacOrigemEstoque, [CodigoBarrasAdicionalEstoque] = @C"& _ 
                "odigoBarrasAdicionalEstoque, [CodigoCaixaAtacadoEstoque] = @CodigoCaixaAtacadoEs"& _ 
                "toque, [ProdutoEstoque] = @ProdutoEstoque, [UnidadeEstoque] = @UnidadeEstoque, ["& _ 
                "ApresentacaoEstoque] = @ApresentacaoEstoque, [UNAtacadoEstoque] = @UNAtacadoEsto"& _ 
                "que, [QuantidadeAtacadoEstoque] = @QuantidadeAtacadoEstoque, [UNEmbalagemEstoque"& _ 
                "] = @UNEmbalagemEstoque, [QuantidadeEmbalagemEstoque] = @QuantidadeEmbalagemEsto"& _ 
                "que, [PesoEstoque] = @PesoEstoque, [TamanhoEstoque] = @TamanhoEstoque, [CorEstoq"& _ 
                "ue] = @CorEstoque, [MarcaEstoque] = @MarcaEstoque, [FornecedorEstoque] = @Fornec"& _ 
                "edorEstoque, [GrupoEstoque] = @GrupoEstoque, [SubGrupoEstoque] = @SubGrupoEstoqu"& _ 
                "e, [BaseCompPrincAtivoEstoque] = @BaseCompPrincAtivoEstoque, [ClasseEstoque] = @"& _ 
                "ClasseEstoque, [FotoProdutoEstoque] = @FotoProdutoEstoque, [DataCadastroInfEstoq"& _ 
                "ue] = @DataCadastroInfEstoque, [DataUltimaSaidaInfEstoque] = @DataUltimaSaidaInf"& _ 
                "Estoque, [DataValidadeInfEstoque] = @DataValidadeInfEstoque, [QuantidadeCompraIn"& _ 
                "fEstoque] = @QuantidadeCompraInfEstoque, [MediaSaidaDiaInfEstoque] = @MediaSaida"& _ 
                "DiaInfEstoque, [PrecoCompraInfEstoque] = @PrecoCompraInfEstoque, [DataAlteracaoI"& _ 
                "nfEstoque] = @DataAlteracaoInfEstoque, [UltimoUsuarioInfEstoque] = @UltimoUsuari"& _ 
                "oInfEstoque, [QtdMinimaEstoque] = @QtdMinimaEstoque, [SaldoQtdEstoque] = @SaldoQ"& _ 
                "tdEstoque, [QtdDepositoEstoque] = @QtdDepositoEstoque, [QtdCompraEstoque] = @Qtd"& _ 
                "CompraEstoque, [SaldoQtdTotalEstoque] = @SaldoQtdTotalEstoque, [SaldoQtdFiscalEs"& _ 
                "toque] = @SaldoQtdFiscalEstoque, [PrCustoEstoque] = @PrCustoEstoque, [PrCustoAta"& _ 
                "cadoEstoque] = @PrCustoAtacadoEstoque, [PrCustoMedioEstoque] = @PrCustoMedioEsto"& _ 
                "que, [PrCustoMedioAtacadoEstoque] = @PrCustoMedioAtacadoEstoque, [PercMargem1Est"& _ 
                "oque] = @PercMargem1Estoque, [PercMargem2Estoque] = @PercMargem2Estoque, [PercMa"& _ 
                "rgem3Estoque] = @PercMargem3Estoque, [PercMargem4Estoque] = @PercMargem4Estoque,"& _ 
                " [PrVendaVarejo1Estoque] = @PrVendaVarejo1Estoque, [PrVendaVarejo2Estoque] = @Pr"& _ 
                "VendaVarejo2Estoque, [PrVendaVarejo3Estoque] = @PrVendaVarejo3Estoque, [PrVendaV"& _ 
                "arejo4Estoque] = @PrVendaVarejo4Estoque, [PercMargem1AtacEstoque] = @PercMargem1"& _ 
                "AtacEstoque, [PercMargem2AtacEstoque] = @PercMargem2AtacEstoque, [PercMargem3Ata"& _ 
                "cEstoque] = @PercMargem3AtacEstoque, [PercMargem4AtacEstoque] = @PercMargem4Atac"& _ 
                "Estoque, [PrVendaAtac1Estoque] = @PrVendaAtac1Estoque, [PrVendaAtac2Estoque] = @"& _ 
                "PrVendaAtac2Estoque, [PrVendaAtac3Estoque] = @PrVendaAtac3Estoque, [PrVendaAtac4"& _ 
                "Estoque] = @PrVendaAtac4Estoque, [PerMargemMedioEstoque] = @PerMargemMedioEstoqu"& _ 
                "e, [PrVendaMedioEstoque] = @PrVendaMedioEstoque, [PrFracaoEmbalagemEstoque] = @P"& _ 
                "rFracaoEmbalagemEstoque, [PrTotFracaoEmbalagemEstoque] = @PrTotFracaoEmbalagemEs"& _ 
                "toque, [ComisaoPercEstoque] = @ComisaoPercEstoque, [ComisaoVlFxEstoque] = @Comis"& _ 
                "aoVlFxEstoque, [DescPromocionalEstoque] = @DescPromocionalEstoque, [VasioVsEstoq"& _ 
                "ue] = @VasioVsEstoque, [CheioVsEstoque] = @CheioVsEstoque, [TotalVsEstoque] = @T"& _ 
                "otalVsEstoque, [OrigemTrbEstoque] = @OrigemTrbEstoque, [CFOPSaidaPdEstoque] = @C"& _ 
                "FOPSaidaPdEstoque, [CFOPEntraPdEstoque] = @CFOPEntraPdEstoque, [SituacaoTrbEstoq"& _ 
                "ue] = @SituacaoTrbEstoque, [AliquotaICMSEstoque] = @AliquotaICMSEstoque, [PercRe"& _ 
                "dBcICMSEstoque] = @PercRedBcICMSEstoque, [AliquotaMVAEstoque] = @AliquotaMVAEsto"& _ 
                "que, [NCMSHEstoque] = @NCMSHEstoque, [CESTEstoque] = @CESTEstoque, [OrigemNomeEs"& _ 
                "toque] = @OrigemNomeEstoque, [CFOPSaidaNomeEstoque] = @CFOPSaidaNomeEstoque, [CF"& _ 
                "OPEntraNomeEstoque] = @CFOPEntraNomeEstoque, [SituacaoTrbNomeEstoque] = @Situaca"& _ 
                "oTrbNomeEstoque, [FixaAliqInternaBitEstoque] = @FixaAliqInternaBitEstoque, [Fixa"& _ 
                "OrigemInternaBitEstoque] = @FixaOrigemInternaBitEstoque, [ModBaseCalcICMSEstoque"& _ 
                "] = @ModBaseCalcICMSEstoque, [ModBaseCalcICMSSTEstoque] = @ModBaseCalcICMSSTEsto"& _ 
                "que, [AliqIPiEstoque] = @AliqIPiEstoque, [CodIPiEstoque] = @CodIPiEstoque, [CSTI"& _ 
                "CMSEstoque] = @CSTICMSEstoque, [TaxaEstoque] = @TaxaEstoque, [SituacaoTrbIPiEsto"& _ 
                "que] = @SituacaoTrbIPiEstoque, [AliquotaIPiPercEstoque] = @AliquotaIPiPercEstoqu"& _ 
                "e, [SituacaoTrbPIsEstoque] = @SituacaoTrbPIsEstoque, [AliquotaPIsPercEstoque] = "& _ 
                "@AliquotaPIsPercEstoque, [SituacaoTrbConfinsEstoque] = @SituacaoTrbConfinsEstoqu"& _ 
                "e, [AliquotaConfinPercEstoque] = @AliquotaConfinPercEstoque, [TipoItemEstoque] ="& _ 
                " @TipoItemEstoque, [SituacaoItemEstoque] = @SituacaoItemEstoque, [CodContabilNum"& _ 
                "Estoque] = @CodContabilNumEstoque, [CodContaNomeEstoque] = @CodContaNomeEstoque,"& _ 
                " [ServicoBitEstoque] = @ServicoBitEstoque, [InativoBitEstoque] = @InativoBitEsto"& _ 
                "que, [GradProdutosBitEstoque] = @GradProdutosBitEstoque, [ItemFracionadoBitEstoq"& _ 
                "ue] = @ItemFracionadoBitEstoque, [ItemEtiquetaBitBalancaEstoque] = @ItemEtiqueta"& _ 
                "BitBalancaEstoque, [PrAtualizadoBitEstoque] = @PrAtualizadoBitEstoque, [Agregaca"& _ 
                "oBitComposicaoEstoque] = @AgregacaoBitComposicaoEstoque, [ItemMaisBitCodigoEstoq"& _ 
                "ue] = @ItemMaisBitCodigoEstoque, [ConvenioBitEstoque] = @ConvenioBitEstoque, [Pr"& _ 
                "MonitorBitEstoque] = @PrMonitorBitEstoque, [GenericoBitEstoque] = @GenericoBitEs"& _ 
                "toque, [ObsEstoque] = @ObsEstoque, [SimplesInfoCusto] = @SimplesInfoCusto, [Pres"& _ 
                "umidoInfoCusto] = @PresumidoInfoCusto, [LucroRealInfoCusto] = @LucroRealInfoCust"& _ 
                "o, [PrecoCompraInfoCusto] = @PrecoCompraInfoCusto, [ValorIPIInfoCusto] = @ValorI"& _ 
                "PIInfoCusto, [IpiPercCompInfoCusto] = @IpiPercCompInfoCusto, [RetencaoCompInfoCu"& _ 
                "sto] = @RetencaoCompInfoCusto, [FretePercCompInfoCusto] = @FretePercCompInfoCust"& _ 
                "o, [FreteValorCompInfoCusto] = @FreteValorCompInfoCusto, [ICMSPercCompInfoCusto]"& _ 
                " = @ICMSPercCompInfoCusto, [ValorICMSCompInfoCusto] = @ValorICMSCompInfoCusto, ["& _ 
                "ReducaoPercCompInfoCusto] = @ReducaoPercCompInfoCusto, [ValorReducaoCompInfoCust"& _ 
                "o] = @ValorReducaoCompInfoCusto, [PISPercCompInfoCusto] = @PISPercCompInfoCusto,"& _ 
                " [ValorPISCompInfoCusto] = @ValorPISCompInfoCusto, [ConfinsPercCompInfoCusto] = "& _ 
                "@ConfinsPercCompInfoCusto, [ValorConfinsInfoCusto] = @ValorConfinsInfoCusto, [NC"& _ 
                "MCompInfoCusto] = @NCMCompInfoCusto, [ICMSPercVendaInfoCusto] = @ICMSPercVendaIn"& _ 
                "foCusto, [ValorICMSVendaInfoCusto] = @ValorICMSVendaInfoCusto, [ReducaoPercVenda"& _ 
                "InfoCusto] = @ReducaoPercVendaInfoCusto, [ValorReducaoVendaInfoCusto] = @ValorRe"& _ 
                "ducaoVendaInfoCusto, [SimplesPercVendaInfoCusto] = @SimplesPercVendaInfoCusto, ["& _ 
                "ValorPercVendaInfoCusto] = @ValorPercVendaInfoCusto, [ValorSimplesVendaInfoCusto"& _ 
                "] = @ValorSimplesVendaInfoCusto, [PISPercVendaInfoCusto] = @PISPercVendaInfoCust"& _ 
                "o, [ValorPISVendaInfoCusto] = @ValorPISVendaInfoCusto, [ConfinsPercVendaInfoCust"& _ 
                "o] = @ConfinsPercVendaInfoCusto, [ValorConfinsVendaInfoCusto] = @ValorConfinsVen"& _ 
                "daInfoCusto, [IRPJPercVendaInfoCusto] = @IRPJPercVendaInfoCusto, [ValorIRPJVenda"& _ 
                "InfoCusto] = @ValorIRPJVendaInfoCusto, [ContSocialPercVendaInfoCusto] = @ContSoc"& _ 
                "ialPercVendaInfoCusto, [ValorContSocialVendaInfoCusto] = @ValorContSocialVendaIn"& _ 
                "foCusto, [DFixasPercVendaInfoCusto] = @DFixasPercVendaInfoCusto, [ValorDFixasVen"& _ 
                "daInfoCusto] = @ValorDFixasVendaInfoCusto, [ComissaoPercVendaInfoCusto] = @Comis"& _ 
                "saoPercVendaInfoCusto, [ValorComissaoVendaInfoCusto] = @ValorComissaoVendaInfoCu"& _ 
                "sto, [DescMaxPercVendaInfoCusto] = @DescMaxPercVendaInfoCusto, [ValorDescMaxVend"& _ 
                "aInfoCusto] = @ValorDescMaxVendaInfoCusto, [MargemPercVendaInfoCusto] = @MargemP"& _ 
                "ercVendaInfoCusto, [LocalizacaoEstoque] = @LocalizacaoEstoque, [LocacaoEstoque] "& _ 
                "= @LocacaoEstoque, [vProdutosEstoque] = @vProdutosEstoque, [LaboratorioFarmEstoq"& _ 
                "ue] = @LaboratorioFarmEstoque, [vOutrosEstoque] = @vOutrosEstoque, [PercOutrosEs"& _ 
                "toque] = @PercOutrosEstoque, [DesPerc1Estoque] = @DesPerc1Estoque, [DesPerc2Esto"& _ 
                "que] = @DesPerc2Estoque, [DesPerc3Estoque] = @DesPerc3Estoque, [DesPerc4Estoque]"& _ 
                " = @DesPerc4Estoque, [QtdAbaixoAcima1Estoque] = @QtdAbaixoAcima1Estoque, [QtdAba"& _ 
                "ixoAcima2Estoque] = @QtdAbaixoAcima2Estoque, [QtdAbaixoAcima3Estoque] = @QtdAbai"& _ 
                "xoAcima3Estoque, [QtdAbaixoAcima4Estoque] = @QtdAbaixoAcima4Estoque, [vProdutosV"& _ 
                "endaEstoque] = @vProdutosVendaEstoque, [QtdSaidaEstoque] = @QtdSaidaEstoque, [Fi"& _ 
                "scalProdEstoque] = @FiscalProdEstoque WHERE (([ControleEstoque] = @Original_Cont"& _ 
                "roleEstoque));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ControleEstoque, CodigoBarrasEstoque, CodigoAtacOrigemEstoq"& _ 
                "ue, CodigoBarrasAdicionalEstoque, CodigoCaixaAtacadoEstoque, ProdutoEstoque, Uni"& _ 
                "dadeEstoque, ApresentacaoEstoque, UNAtacadoEstoque, QuantidadeAtacadoEstoque, UN"& _ 
                "EmbalagemEstoque, QuantidadeEmbalagemEstoque, PesoEstoque, TamanhoEstoque, CorEs"& _ 
                "toque, MarcaEstoque, FornecedorEstoque, GrupoEstoque, SubGrupoEstoque, BaseCompP"& _ 
                "rincAtivoEstoque, ClasseEstoque, FotoProdutoEstoque, DataCadastroInfEstoque, Dat"& _ 
                "aUltimaSaidaInfEstoque, DataValidadeInfEstoque, QuantidadeCompraInfEstoque, Medi"& _ 
                "aSaidaDiaInfEstoque, PrecoCompraInfEstoque, DataAlteracaoInfEstoque, UltimoUsuar"& _ 
                "ioInfEstoque, QtdMinimaEstoque, SaldoQtdEstoque, QtdDepositoEstoque, QtdCompraEs"& _ 
                "toque, SaldoQtdTotalEstoque, SaldoQtdFiscalEstoque, PrCustoEstoque, PrCustoAtaca"& _ 
                "doEstoque, PrCustoMedioEstoque, PrCustoMedioAtacadoEstoque, PercMargem1Estoque, "& _ 
                "PercMargem2Estoque, PercMargem3Estoque, PercMargem4Estoque, PrVendaVarejo1Estoqu"& _ 
                "e, PrVendaVarejo2Estoque, PrVendaVarejo3Estoque, PrVendaVarejo4Estoque, PercMarg"& _ 
                "em1AtacEstoque, PercMargem2AtacEstoque, PercMargem3AtacEstoque, PercMargem4AtacE"& _ 
                "stoque, PrVendaAtac1Estoque, PrVendaAtac2Estoque, PrVendaAtac3Estoque, PrVendaAt"& _ 
                "ac4Estoque, PerMargemMedioEstoque, PrVendaMedioEstoque, PrFracaoEmbalagemEstoque"& _ 
                ", PrTotFracaoEmbalagemEstoque, ComisaoPercEstoque, ComisaoVlFxEstoque, DescPromo"& _ 
                "cionalEstoque, VasioVsEstoque, CheioVsEstoque, TotalVsEstoque, OrigemTrbEstoque,"& _ 
                " CFOPSaidaPdEstoque, CFOPEntraPdEstoque, SituacaoTrbEstoque, AliquotaICMSEstoque"& _ 
                ", PercRedBcICMSEstoque, AliquotaMVAEstoque, NCMSHEstoque, CESTEstoque, OrigemNom"& _ 
                "eEstoque, CFOPSaidaNomeEstoque, CFOPEntraNomeEstoque, SituacaoTrbNomeEstoque, Fi"& _ 
                "xaAliqInternaBitEstoque, FixaOrigemInternaBitEstoque, ModBaseCalcICMSEstoque, Mo"& _ 
                "dBaseCalcICMSSTEstoque, AliqIPiEstoque, CodIPiEstoque, CSTICMSEstoque, TaxaEstoq"& _ 
                "ue, SituacaoTrbIPiEstoque, AliquotaIPiPercEstoque, SituacaoTrbPIsEstoque, Aliquo"& _ 
                "taPIsPercEstoque, SituacaoTrbConfinsEstoque, AliquotaConfinPercEstoque, TipoItem"& _ 
                "Estoque, SituacaoItemEstoque, CodContabilNumEstoque, CodContaNomeEstoque, Servic"& _ 
                "oBitEstoque, InativoBitEstoque, GradProdutosBitEstoque, ItemFracionadoBitEstoque"& _ 
                ", ItemEtiquetaBitBalancaEstoque, PrAtualizadoBitEstoque, AgregacaoBitComposicaoE"& _ 
                "stoque, ItemMaisBitCodigoEstoque, ConvenioBitEstoque, PrMonitorBitEstoque, Gener"& _ 
                "icoBitEstoque, ObsEstoque, SimplesInfoCusto, PresumidoInfoCusto, LucroRealInfoCu"& _ 
                "sto, PrecoCompraInfoCusto, ValorIPIInfoCusto, IpiPercCompInfoCusto, RetencaoComp"& _ 
                "InfoCusto, FretePercCompInfoCusto, FreteValorCompInfoCusto, ICMSPercCompInfoCust"& _ 
                "o, ValorICMSCompInfoCusto, ReducaoPercCompInfoCusto, ValorReducaoCompInfoCusto, "& _ 
                "PISPercCompInfoCusto, ValorPISCompInfoCusto, ConfinsPercCompInfoCusto, ValorConf"& _ 
                "insInfoCusto, NCMCompInfoCusto, ICMSPercVendaInfoCusto, ValorICMSVendaInfoCusto,"& _ 
                " ReducaoPercVendaInfoCusto, ValorReducaoVendaInfoCusto, SimplesPercVendaInfoCust"& _ 
                "o, ValorPercVendaInfoCusto, ValorSimplesVendaInfoCusto, PISPercVendaInfoCusto, V"& _ 
                "alorPISVendaInfoCusto, ConfinsPercVendaInfoCusto, ValorConfinsVendaInfoCusto, IR"& _ 
                "PJPercVendaInfoCusto, ValorIRPJVendaInfoCusto, ContSocialPercVendaInfoCusto, Val"& _ 
                "orContSocialVendaInfoCusto, DFixasPercVendaInfoCusto, ValorDFixasVendaInfoCusto,"& _ 
                " ComissaoPercVendaInfoCusto, ValorComissaoVendaInfoCusto, DescMaxPercVendaInfoCu"& _ 
                "sto, ValorDescMaxVendaInfoCusto, MargemPercVendaInfoCusto, LocalizacaoEstoque, L"& _ 
                "ocacaoEstoque, vProdutosEstoque, LaboratorioFarmEstoque, vOutrosEstoque, PercOut"& _ 
                "rosEstoque, DesPerc1Estoque, DesPerc2Estoque, DesPerc3Estoque, DesPerc4Estoque, "& _ 
                "QtdAbaixoAcima1Estoque, QtdAbaixoAcima2Estoque, QtdAbaixoAcima3Estoque, QtdAbaix"& _ 
                "oAcima4Estoque, vProdutosVendaEstoque, QtdSaidaEstoque, FiscalProdEstoque FROM T"& _ 
                "AB_ESTOQUE WHERE (ControleEstoque = @ControleEstoque)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoBarrasEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoBarrasEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoAtacOrigemEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAtacOrigemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoBarrasAdicionalEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoBarrasAdicionalEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCaixaAtacadoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCaixaAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProdutoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdutoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnidadeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnidadeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApresentacaoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApresentacaoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UNAtacadoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UNAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantidadeAtacadoEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantidadeAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UNEmbalagemEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UNEmbalagemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantidadeEmbalagemEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantidadeEmbalagemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PesoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PesoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TamanhoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanhoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CorEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CorEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarcaEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MarcaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FornecedorEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FornecedorEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GrupoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GrupoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubGrupoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubGrupoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BaseCompPrincAtivoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BaseCompPrincAtivoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClasseEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClasseEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FotoProdutoEstoque", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FotoProdutoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataCadastroInfEstoque", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataCadastroInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataUltimaSaidaInfEstoque", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataUltimaSaidaInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataValidadeInfEstoque", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataValidadeInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantidadeCompraInfEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantidadeCompraInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MediaSaidaDiaInfEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MediaSaidaDiaInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecoCompraInfEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecoCompraInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DataAlteracaoInfEstoque", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DataAlteracaoInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UltimoUsuarioInfEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UltimoUsuarioInfEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdMinimaEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdMinimaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaldoQtdEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaldoQtdEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdDepositoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdDepositoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdCompraEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdCompraEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaldoQtdTotalEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaldoQtdTotalEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaldoQtdFiscalEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SaldoQtdFiscalEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrCustoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrCustoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrCustoAtacadoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrCustoAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrCustoMedioEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrCustoMedioEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrCustoMedioAtacadoEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrCustoMedioAtacadoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaVarejo1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaVarejo1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaVarejo2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaVarejo2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaVarejo3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaVarejo3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaVarejo4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaVarejo4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem1AtacEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem1AtacEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem2AtacEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem2AtacEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem3AtacEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem3AtacEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercMargem4AtacEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercMargem4AtacEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaAtac1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaAtac1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaAtac2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaAtac2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaAtac3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaAtac3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaAtac4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaAtac4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PerMargemMedioEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PerMargemMedioEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrVendaMedioEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrVendaMedioEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrFracaoEmbalagemEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrFracaoEmbalagemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrTotFracaoEmbalagemEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrTotFracaoEmbalagemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComisaoPercEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComisaoPercEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComisaoVlFxEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComisaoVlFxEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescPromocionalEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescPromocionalEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VasioVsEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VasioVsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheioVsEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheioVsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalVsEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalVsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrigemTrbEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrigemTrbEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPSaidaPdEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPSaidaPdEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPEntraPdEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPEntraPdEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaICMSEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaICMSEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercRedBcICMSEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercRedBcICMSEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaMVAEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaMVAEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCMSHEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NCMSHEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CESTEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CESTEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrigemNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrigemNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPSaidaNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPSaidaNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CFOPEntraNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CFOPEntraNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FixaAliqInternaBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FixaAliqInternaBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FixaOrigemInternaBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FixaOrigemInternaBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModBaseCalcICMSEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModBaseCalcICMSEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModBaseCalcICMSSTEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModBaseCalcICMSSTEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliqIPiEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliqIPiEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodIPiEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodIPiEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CSTICMSEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CSTICMSEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxaEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbIPiEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbIPiEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaIPiPercEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaIPiPercEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbPIsEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbPIsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaPIsPercEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaPIsPercEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoTrbConfinsEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoTrbConfinsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AliquotaConfinPercEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AliquotaConfinPercEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoItemEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoItemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SituacaoItemEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SituacaoItemEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodContabilNumEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodContabilNumEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodContaNomeEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodContaNomeEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServicoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServicoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InativoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InativoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GradProdutosBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GradProdutosBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemFracionadoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemFracionadoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemEtiquetaBitBalancaEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemEtiquetaBitBalancaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrAtualizadoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrAtualizadoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgregacaoBitComposicaoEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgregacaoBitComposicaoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemMaisBitCodigoEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemMaisBitCodigoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConvenioBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConvenioBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrMonitorBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrMonitorBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenericoBitEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenericoBitEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ObsEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ObsEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimplesInfoCusto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimplesInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PresumidoInfoCusto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PresumidoInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LucroRealInfoCusto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LucroRealInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecoCompraInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecoCompraInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorIPIInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorIPIInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IpiPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IpiPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RetencaoCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RetencaoCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FretePercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FretePercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FreteValorCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FreteValorCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ICMSPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ICMSPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorICMSCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorICMSCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReducaoPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReducaoPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorReducaoCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorReducaoCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PISPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PISPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorPISCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorPISCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConfinsPercCompInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConfinsPercCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorConfinsInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorConfinsInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NCMCompInfoCusto", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NCMCompInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ICMSPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ICMSPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorICMSVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorICMSVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReducaoPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReducaoPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorReducaoVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorReducaoVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimplesPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimplesPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorSimplesVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorSimplesVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PISPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PISPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorPISVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorPISVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConfinsPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConfinsPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorConfinsVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorConfinsVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IRPJPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IRPJPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorIRPJVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorIRPJVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContSocialPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContSocialPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorContSocialVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorContSocialVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DFixasPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DFixasPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorDFixasVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorDFixasVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ComissaoPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ComissaoPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorComissaoVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorComissaoVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescMaxPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescMaxPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ValorDescMaxVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ValorDescMaxVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MargemPercVendaInfoCusto", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MargemPercVendaInfoCusto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocalizacaoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocalizacaoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LocacaoEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LocacaoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vProdutosEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vProdutosEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LaboratorioFarmEstoque", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LaboratorioFarmEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vOutrosEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vOutrosEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercOutrosEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PercOutrosEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesPerc1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPerc1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesPerc2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPerc2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesPerc3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPerc3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesPerc4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesPerc4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdAbaixoAcima1Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAbaixoAcima1Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdAbaixoAcima2Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAbaixoAcima2Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdAbaixoAcima3Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAbaixoAcima3Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdAbaixoAcima4Estoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdAbaixoAcima4Estoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@vProdutosVendaEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "vProdutosVendaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QtdSaidaEstoque", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QtdSaidaEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiscalProdEstoque", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiscalProdEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ControleEstoque", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleEstoque", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ControleEstoque", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ControleEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.TelreRio.My.MySettings.Default._OBSATOConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ControleEstoque, CodigoBarrasEstoque, CodigoAtacOrigemEstoque, CodigoBarr"& _ 
                "asAdicionalEstoque, CodigoCaixaAtacadoEstoque, ProdutoEstoque, UnidadeEstoque, A"& _ 
                "presentacaoEstoque, UNAtacadoEstoque, QuantidadeAtacadoEstoque, UNEmbalagemEstoq"& _ 
                "ue, QuantidadeEmbalagemEstoque, PesoEstoque, TamanhoEstoque, CorEstoque, MarcaEs"& _ 
                "toque, FornecedorEstoque, GrupoEstoque, SubGrupoEstoque, BaseCompPrincAtivoEstoq"& _ 
                "ue, ClasseEstoque, FotoProdutoEstoque, DataCadastroInfEstoque, DataUltimaSaidaIn"& _ 
                "fEstoque, DataValidadeInfEstoque, QuantidadeCompraInfEstoque, MediaSaidaDiaInfEs"& _ 
                "toque, PrecoCompraInfEstoque, DataAlteracaoInfEstoque, UltimoUsuarioInfEstoque, "& _ 
                "QtdMinimaEstoque, SaldoQtdEstoque, QtdDepositoEstoque, QtdCompraEstoque, SaldoQt"& _ 
                "dTotalEstoque, SaldoQtdFiscalEstoque, PrCustoEstoque, PrCustoAtacadoEstoque, PrC"& _ 
                "ustoMedioEstoque, PrCustoMedioAtacadoEstoque, PercMargem1Estoque, PercMargem2Est"& _ 
                "oque, PercMargem3Estoque, PercMargem4Estoque, PrVendaVarejo1Estoque, PrVendaVare"& _ 
                "jo2Estoque, PrVendaVarejo3Estoque, PrVendaVarejo4Estoque, PercMargem1AtacEstoque"& _ 
                ", PercMargem2AtacEstoque, PercMargem3AtacEstoque, PercMargem4AtacEstoque, PrVend"& _ 
                "aAtac1Estoque, PrVendaAtac2Estoque, PrVendaAtac3Estoque, PrVendaAtac4Estoque, Pe"& _ 
                "rMargemMedioEstoque, PrVendaMedioEstoque, PrFracaoEmbalagemEstoque, PrTotFracaoE"& _ 
                "mbalagemEstoque, ComisaoPercEstoque, ComisaoVlFxEstoque, DescPromocionalEstoque,"& _ 
                " VasioVsEstoque, CheioVsEstoque, TotalVsEstoque, OrigemTrbEstoque, CFOPSaidaPdEs"& _ 
                "toque, CFOPEntraPdEstoque, SituacaoTrbEstoque, AliquotaICMSEstoque, PercRedBcICM"& _ 
                "SEstoque, AliquotaMVAEstoque, NCMSHEstoque, CESTEstoque, OrigemNomeEstoque, CFOP"& _ 
                "SaidaNomeEstoque, CFOPEntraNomeEstoque, SituacaoTrbNomeEstoque, FixaAliqInternaB"& _ 
                "itEstoque, FixaOrigemInternaBitEstoque, ModBaseCalcICMSEstoque, ModBaseCalcICMSS"& _ 
                "TEstoque, AliqIPiEstoque, CodIPiEstoque, CSTICMSEstoque, TaxaEstoque, SituacaoTr"& _ 
                "bIPiEstoque, AliquotaIPiPercEstoque, SituacaoTrbPIsEstoque, AliquotaPIsPercEstoq"& _ 
                "ue, SituacaoTrbConfinsEstoque, AliquotaConfinPercEstoque, TipoItemEstoque, Situa"& _ 
                "caoItemEstoque, CodContabilNumEstoque, CodContaNomeEstoque, ServicoBitEstoque, I"& _ 
                "nativoBitEstoque, GradProdutosBitEstoque, ItemFracionadoBitEstoque, ItemEtiqueta"& _ 
                "BitBalancaEstoque, PrAtualizadoBitEstoque, AgregacaoBitComposicaoEstoque, ItemMa"& _ 
                "isBitCodigoEstoque, ConvenioBitEstoque, PrMonitorBitEstoque, GenericoBitEstoque,"& _ 
                " ObsEstoque, SimplesInfoCusto, PresumidoInfoCusto, LucroRealInfoCusto, PrecoComp"& _ 
                "raInfoCusto, ValorIPIInfoCusto, IpiPercCompInfoCusto, RetencaoCompInfoCusto, Fre"& _ 
                "tePercCompInfoCusto, FreteValorCompInfoCusto, ICMSPercCompInfoCusto, ValorICMSCo"& _ 
                "mpInfoCusto, ReducaoPercCompInfoCusto, ValorReducaoCompInfoCusto, PISPercCompInf"& _ 
                "oCusto, ValorPISCompInfoCusto, ConfinsPercCompInfoCusto, ValorConfinsInfoCusto, "& _ 
                "NCMCompInfoCusto, ICMSPercVendaInfoCusto, ValorICMSVendaInfoCusto, ReducaoPercVe"& _ 
                "ndaInfoCusto, ValorReducaoVendaInfoCusto, SimplesPercVendaInfoCusto, ValorPercVe"& _ 
                "ndaInfoCusto, ValorSimplesVendaInfoCusto, PISPercVendaInfoCusto, ValorPISVendaIn"& _ 
                "foCusto, ConfinsPercVendaInfoCusto, ValorConfinsVendaInfoCusto, IRPJPercVendaInf"& _ 
                "oCusto, ValorIRPJVendaInfoCusto, ContSocialPercVendaInfoCusto, ValorContSocialVe"& _ 
                "ndaInfoCusto, DFixasPercVendaInfoCusto, ValorDFixasVendaInfoCusto, ComissaoPercV"& _ 
                "endaInfoCusto, ValorComissaoVendaInfoCusto, DescMaxPercVendaInfoCusto, ValorDesc"& _ 
                "MaxVendaInfoCusto, MargemPercVendaInfoCusto, LocalizacaoEstoque, LocacaoEstoque,"& _ 
                " vProdutosEstoque, LaboratorioFarmEstoque, vOutrosEstoque, PercOutrosEstoque, De"& _ 
                "sPerc1Estoque, DesPerc2Estoque, DesPerc3Estoque, DesPerc4Estoque, QtdAbaixoAcima"& _ 
                "1Estoque, QtdAbaixoAcima2Estoque, QtdAbaixoAcima3Estoque, QtdAbaixoAcima4Estoque"& _ 
                ", vProdutosVendaEstoque, QtdSaidaEstoque, FiscalProdEstoque FROM TAB_ESTOQUE"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT ControleEstoque, CodigoBarrasEstoque, CodigoAtacOrigemEstoque, CodigoBarr"& _ 
                "asAdicionalEstoque, CodigoCaixaAtacadoEstoque, ProdutoEstoque, UnidadeEstoque, A"& _ 
                "presentacaoEstoque, UNAtacadoEstoque, QuantidadeAtacadoEstoque, UNEmbalagemEstoq"& _ 
                "ue, QuantidadeEmbalagemEstoque, PesoEstoque, TamanhoEstoque, CorEstoque, MarcaEs"& _ 
                "toque, FornecedorEstoque, GrupoEstoque, SubGrupoEstoque, BaseCompPrincAtivoEstoq"& _ 
                "ue, ClasseEstoque, FotoProdutoEstoque, DataCadastroInfEstoque, DataUltimaSaidaIn"& _ 
                "fEstoque, DataValidadeInfEstoque, QuantidadeCompraInfEstoque, MediaSaidaDiaInfEs"& _ 
                "toque, PrecoCompraInfEstoque, DataAlteracaoInfEstoque, UltimoUsuarioInfEstoque, "& _ 
                "QtdMinimaEstoque, SaldoQtdEstoque, QtdDepositoEstoque, QtdCompraEstoque, SaldoQt"& _ 
                "dTotalEstoque, SaldoQtdFiscalEstoque, PrCustoEstoque, PrCustoAtacadoEstoque, PrC"& _ 
                "ustoMedioEstoque, PrCustoMedioAtacadoEstoque, PercMargem1Estoque, PercMargem2Est"& _ 
                "oque, PercMargem3Estoque, PercMargem4Estoque, PrVendaVarejo1Estoque, PrVendaVare"& _ 
                "jo2Estoque, PrVendaVarejo3Estoque, PrVendaVarejo4Estoque, PercMargem1AtacEstoque"& _ 
                ", PercMargem2AtacEstoque, PercMargem3AtacEstoque, PercMargem4AtacEstoque, PrVend"& _ 
                "aAtac1Estoque, PrVendaAtac2Estoque, PrVendaAtac3Estoque, PrVendaAtac4Estoque, Pe"& _ 
                "rMargemMedioEstoque, PrVendaMedioEstoque, PrFracaoEmbalagemEstoque, PrTotFracaoE"& _ 
                "mbalagemEstoque, ComisaoPercEstoque, ComisaoVlFxEstoque, DescPromocionalEstoque,"& _ 
                " VasioVsEstoque, CheioVsEstoque, TotalVsEstoque, OrigemTrbEstoque, CFOPSaidaPdEs"& _ 
                "toque, CFOPEntraPdEstoque, SituacaoTrbEstoque, AliquotaICMSEstoque, PercRedBcICM"& _ 
                "SEstoque, AliquotaMVAEstoque, NCMSHEstoque, CESTEstoque, OrigemNomeEstoque, CFOP"& _ 
                "SaidaNomeEstoque, CFOPEntraNomeEstoque, SituacaoTrbNomeEstoque, FixaAliqInternaB"& _ 
                "itEstoque, FixaOrigemInternaBitEstoque, ModBaseCalcICMSEstoque, ModBaseCalcICMSS"& _ 
                "TEstoque, AliqIPiEstoque, CodIPiEstoque, CSTICMSEstoque, TaxaEstoque, SituacaoTr"& _ 
                "bIPiEstoque, AliquotaIPiPercEstoque, SituacaoTrbPIsEstoque, AliquotaPIsPercEstoq"& _ 
                "ue, SituacaoTrbConfinsEstoque, AliquotaConfinPercEstoque, TipoItemEstoque, Situa"& _ 
                "caoItemEstoque, CodContabilNumEstoque, CodContaNomeEstoque, ServicoBitEstoque, I"& _ 
                "nativoBitEstoque, GradProdutosBitEstoque, ItemFracionadoBitEstoque, ItemEtiqueta"& _ 
                "BitBalancaEstoque, PrAtualizadoBitEstoque, AgregacaoBitComposicaoEstoque, ItemMa"& _ 
                "isBitCodigoEstoque, ConvenioBitEstoque, PrMonitorBitEstoque, GenericoBitEstoque,"& _ 
                " ObsEstoque, SimplesInfoCusto, PresumidoInfoCusto, LucroRealInfoCusto, PrecoComp"& _ 
                "raInfoCusto, ValorIPIInfoCusto, IpiPercCompInfoCusto, RetencaoCompInfoCusto, Fre"& _ 
                "tePercCompInfoCusto, FreteValorCompInfoCusto, ICMSPercCompInfoCusto, ValorICMSCo"& _ 
                "mpInfoCusto, ReducaoPercCompInfoCusto, ValorReducaoCompInfoCusto, PISPercCompInf"& _ 
                "oCusto, ValorPISCompInfoCusto, ConfinsPercCompInfoCusto, ValorConfinsInfoCusto, "& _ 
                "NCMCompInfoCusto, ICMSPercVendaInfoCusto, ValorICMSVendaInfoCusto, ReducaoPercVe"& _ 
                "ndaInfoCusto, ValorReducaoVendaInfoCusto, SimplesPercVendaInfoCusto, ValorPercVe"& _ 
                "ndaInfoCusto, ValorSimplesVendaInfoCusto, PISPercVendaInfoCusto, ValorPISVendaIn"& _ 
                "foCusto, ConfinsPercVendaInfoCusto, ValorConfinsVendaInfoCusto, IRPJPercVendaInf"& _ 
                "oCusto, ValorIRPJVendaInfoCusto, ContSocialPercVendaInfoCusto, ValorContSocialVe"& _ 
                "ndaInfoCusto, DFixasPercVendaInfoCusto, ValorDFixasVendaInfoCusto, ComissaoPercV"& _ 
                "endaInfoCusto, ValorComissaoVendaInfoCusto, DescMaxPercVendaInfoCusto, ValorDesc"& _ 
                "MaxVendaInfoCusto, MargemPercVendaInfoCusto, LocalizacaoEstoque, LocacaoEstoque,"& _ 
                " vProdutosEstoque, LaboratorioFarmEstoque, vOutrosEstoque, PercOutrosEstoque, De"& _ 
                "sPerc1Estoque, DesPerc2Estoque, DesPerc3Estoque, DesPerc4Estoque, QtdAbaixoAcima"& _ 
                "1Estoque, QtdAbaixoAcima2Estoque, QtdAbaixoAcima3Estoque, QtdAbaixoAcima4Estoque"& _ 
                ", vProdutosVendaEstoque, QtdSaidaEstoque, FiscalProdEstoque FROM TAB_ESTOQUE WHE"& _ 
                "RE (CodigoBarrasEstoque = @codigo)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@codigo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoBarrasEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT ControleEstoque, CodigoBarrasEstoque, CodigoAtacOrigemEstoque, CodigoBarr"& _ 
                "asAdicionalEstoque, CodigoCaixaAtacadoEstoque, ProdutoEstoque, UnidadeEstoque, A"& _ 
                "presentacaoEstoque, UNAtacadoEstoque, QuantidadeAtacadoEstoque, UNEmbalagemEstoq"& _ 
                "ue, QuantidadeEmbalagemEstoque, PesoEstoque, TamanhoEstoque, CorEstoque, MarcaEs"& _ 
                "toque, FornecedorEstoque, GrupoEstoque, SubGrupoEstoque, BaseCompPrincAtivoEstoq"& _ 
                "ue, ClasseEstoque, FotoProdutoEstoque, DataCadastroInfEstoque, DataUltimaSaidaIn"& _ 
                "fEstoque, DataValidadeInfEstoque, QuantidadeCompraInfEstoque, MediaSaidaDiaInfEs"& _ 
                "toque, PrecoCompraInfEstoque, DataAlteracaoInfEstoque, UltimoUsuarioInfEstoque, "& _ 
                "QtdMinimaEstoque, SaldoQtdEstoque, QtdDepositoEstoque, QtdCompraEstoque, SaldoQt"& _ 
                "dTotalEstoque, SaldoQtdFiscalEstoque, PrCustoEstoque, PrCustoAtacadoEstoque, PrC"& _ 
                "ustoMedioEstoque, PrCustoMedioAtacadoEstoque, PercMargem1Estoque, PercMargem2Est"& _ 
                "oque, PercMargem3Estoque, PercMargem4Estoque, PrVendaVarejo1Estoque, PrVendaVare"& _ 
                "jo2Estoque, PrVendaVarejo3Estoque, PrVendaVarejo4Estoque, PercMargem1AtacEstoque"& _ 
                ", PercMargem2AtacEstoque, PercMargem3AtacEstoque, PercMargem4AtacEstoque, PrVend"& _ 
                "aAtac1Estoque, PrVendaAtac2Estoque, PrVendaAtac3Estoque, PrVendaAtac4Estoque, Pe"& _ 
                "rMargemMedioEstoque, PrVendaMedioEstoque, PrFracaoEmbalagemEstoque, PrTotFracaoE"& _ 
                "mbalagemEstoque, ComisaoPercEstoque, ComisaoVlFxEstoque, DescPromocionalEstoque,"& _ 
                " VasioVsEstoque, CheioVsEstoque, TotalVsEstoque, OrigemTrbEstoque, CFOPSaidaPdEs"& _ 
                "toque, CFOPEntraPdEstoque, SituacaoTrbEstoque, AliquotaICMSEstoque, PercRedBcICM"& _ 
                "SEstoque, AliquotaMVAEstoque, NCMSHEstoque, CESTEstoque, OrigemNomeEstoque, CFOP"& _ 
                "SaidaNomeEstoque, CFOPEntraNomeEstoque, SituacaoTrbNomeEstoque, FixaAliqInternaB"& _ 
                "itEstoque, FixaOrigemInternaBitEstoque, ModBaseCalcICMSEstoque, ModBaseCalcICMSS"& _ 
                "TEstoque, AliqIPiEstoque, CodIPiEstoque, CSTICMSEstoque, TaxaEstoque, SituacaoTr"& _ 
                "bIPiEstoque, AliquotaIPiPercEstoque, SituacaoTrbPIsEstoque, AliquotaPIsPercEstoq"& _ 
                "ue, SituacaoTrbConfinsEstoque, AliquotaConfinPercEstoque, TipoItemEstoque, Situa"& _ 
                "caoItemEstoque, CodContabilNumEstoque, CodContaNomeEstoque, ServicoBitEstoque, I"& _ 
                "nativoBitEstoque, GradProdutosBitEstoque, ItemFracionadoBitEstoque, ItemEtiqueta"& _ 
                "BitBalancaEstoque, PrAtualizadoBitEstoque, AgregacaoBitComposicaoEstoque, ItemMa"& _ 
                "isBitCodigoEstoque, ConvenioBitEstoque, PrMonitorBitEstoque, GenericoBitEstoque,"& _ 
                " ObsEstoque, SimplesInfoCusto, PresumidoInfoCusto, LucroRealInfoCusto, PrecoComp"& _ 
                "raInfoCusto, ValorIPIInfoCusto, IpiPercCompInfoCusto, RetencaoCompInfoCusto, Fre"& _ 
                "tePercCompInfoCusto, FreteValorCompInfoCusto, ICMSPercCompInfoCusto, ValorICMSCo"& _ 
                "mpInfoCusto, ReducaoPercCompInfoCusto, ValorReducaoCompInfoCusto, PISPercCompInf"& _ 
                "oCusto, ValorPISCompInfoCusto, ConfinsPercCompInfoCusto, ValorConfinsInfoCusto, "& _ 
                "NCMCompInfoCusto, ICMSPercVendaInfoCusto, ValorICMSVendaInfoCusto, ReducaoPercVe"& _ 
                "ndaInfoCusto, ValorReducaoVendaInfoCusto, SimplesPercVendaInfoCusto, ValorPercVe"& _ 
                "ndaInfoCusto, ValorSimplesVendaInfoCusto, PISPercVendaInfoCusto, ValorPISVendaIn"& _ 
                "foCusto, ConfinsPercVendaInfoCusto, ValorConfinsVendaInfoCusto, IRPJPercVendaInf"& _ 
                "oCusto, ValorIRPJVendaInfoCusto, ContSocialPercVendaInfoCusto, ValorContSocialVe"& _ 
                "ndaInfoCusto, DFixasPercVendaInfoCusto, ValorDFixasVendaInfoCusto, ComissaoPercV"& _ 
                "endaInfoCusto, ValorComissaoVendaInfoCusto, DescMaxPercVendaInfoCusto, ValorDesc"& _ 
                "MaxVendaInfoCusto, MargemPercVendaInfoCusto, LocalizacaoEstoque, LocacaoEstoque,"& _ 
                " vProdutosEstoque, LaboratorioFarmEstoque, vOutrosEstoque, PercOutrosEstoque, De"& _ 
                "sPerc1Estoque, DesPerc2Estoque, DesPerc3Estoque, DesPerc4Estoque, QtdAbaixoAcima"& _ 
                "1Estoque, QtdAbaixoAcima2Estoque, QtdAbaixoAcima3Estoque, QtdAbaixoAcima4Estoque"& _ 
                ", vProdutosVendaEstoque, QtdSaidaEstoque, FiscalProdEstoque FROM TAB_ESTOQUE WHE"& _ 
                "RE (ProdutoEstoque = @nome)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nome", Global.System.Data.SqlDbType.NVarChar, 150, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdutoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT ControleEstoque, CodigoBarrasEstoque, CodigoAtacOrigemEstoque, CodigoBarr"& _ 
                "asAdicionalEstoque, CodigoCaixaAtacadoEstoque, ProdutoEstoque, UnidadeEstoque, A"& _ 
                "presentacaoEstoque, UNAtacadoEstoque, QuantidadeAtacadoEstoque, UNEmbalagemEstoq"& _ 
                "ue, QuantidadeEmbalagemEstoque, PesoEstoque, TamanhoEstoque, CorEstoque, MarcaEs"& _ 
                "toque, FornecedorEstoque, GrupoEstoque, SubGrupoEstoque, BaseCompPrincAtivoEstoq"& _ 
                "ue, ClasseEstoque, FotoProdutoEstoque, DataCadastroInfEstoque, DataUltimaSaidaIn"& _ 
                "fEstoque, DataValidadeInfEstoque, QuantidadeCompraInfEstoque, MediaSaidaDiaInfEs"& _ 
                "toque, PrecoCompraInfEstoque, DataAlteracaoInfEstoque, UltimoUsuarioInfEstoque, "& _ 
                "QtdMinimaEstoque, SaldoQtdEstoque, QtdDepositoEstoque, QtdCompraEstoque, SaldoQt"& _ 
                "dTotalEstoque, SaldoQtdFiscalEstoque, PrCustoEstoque, PrCustoAtacadoEstoque, PrC"& _ 
                "ustoMedioEstoque, PrCustoMedioAtacadoEstoque, PercMargem1Estoque, PercMargem2Est"& _ 
                "oque, PercMargem3Estoque, PercMargem4Estoque, PrVendaVarejo1Estoque, PrVendaVare"& _ 
                "jo2Estoque, PrVendaVarejo3Estoque, PrVendaVarejo4Estoque, PercMargem1AtacEstoque"& _ 
                ", PercMargem2AtacEstoque, PercMargem3AtacEstoque, PercMargem4AtacEstoque, PrVend"& _ 
                "aAtac1Estoque, PrVendaAtac2Estoque, PrVendaAtac3Estoque, PrVendaAtac4Estoque, Pe"& _ 
                "rMargemMedioEstoque, PrVendaMedioEstoque, PrFracaoEmbalagemEstoque, PrTotFracaoE"& _ 
                "mbalagemEstoque, ComisaoPercEstoque, ComisaoVlFxEstoque, DescPromocionalEstoque,"& _ 
                " VasioVsEstoque, CheioVsEstoque, TotalVsEstoque, OrigemTrbEstoque, CFOPSaidaPdEs"& _ 
                "toque, CFOPEntraPdEstoque, SituacaoTrbEstoque, AliquotaICMSEstoque, PercRedBcICM"& _ 
                "SEstoque, AliquotaMVAEstoque, NCMSHEstoque, CESTEstoque, OrigemNomeEstoque, CFOP"& _ 
                "SaidaNomeEstoque, CFOPEntraNomeEstoque, SituacaoTrbNomeEstoque, FixaAliqInternaB"& _ 
                "itEstoque, FixaOrigemInternaBitEstoque, ModBaseCalcICMSEstoque, ModBaseCalcICMSS"& _ 
                "TEstoque, AliqIPiEstoque, CodIPiEstoque, CSTICMSEstoque, TaxaEstoque, SituacaoTr"& _ 
                "bIPiEstoque, AliquotaIPiPercEstoque, SituacaoTrbPIsEstoque, AliquotaPIsPercEstoq"& _ 
                "ue, SituacaoTrbConfinsEstoque, AliquotaConfinPercEstoque, TipoItemEstoque, Situa"& _ 
                "caoItemEstoque, CodContabilNumEstoque, CodContaNomeEstoque, ServicoBitEstoque, I"& _ 
                "nativoBitEstoque, GradProdutosBitEstoque, ItemFracionadoBitEstoque, ItemEtiqueta"& _ 
                "BitBalancaEstoque, PrAtualizadoBitEstoque, AgregacaoBitComposicaoEstoque, ItemMa"& _ 
                "isBitCodigoEstoque, ConvenioBitEstoque, PrMonitorBitEstoque, GenericoBitEstoque,"& _ 
                " ObsEstoque, SimplesInfoCusto, PresumidoInfoCusto, LucroRealInfoCusto, PrecoComp"& _ 
                "raInfoCusto, ValorIPIInfoCusto, IpiPercCompInfoCusto, RetencaoCompInfoCusto, Fre"& _ 
                "tePercCompInfoCusto, FreteValorCompInfoCusto, ICMSPercCompInfoCusto, ValorICMSCo"& _ 
                "mpInfoCusto, ReducaoPercCompInfoCusto, ValorReducaoCompInfoCusto, PISPercCompInf"& _ 
                "oCusto, ValorPISCompInfoCusto, ConfinsPercCompInfoCusto, ValorConfinsInfoCusto, "& _ 
                "NCMCompInfoCusto, ICMSPercVendaInfoCusto, ValorICMSVendaInfoCusto, ReducaoPercVe"& _ 
                "ndaInfoCusto, ValorReducaoVendaInfoCusto, SimplesPercVendaInfoCusto, ValorPercVe"& _ 
                "ndaInfoCusto, ValorSimplesVendaInfoCusto, PISPercVendaInfoCusto, ValorPISVendaIn"& _ 
                "foCusto, ConfinsPercVendaInfoCusto, ValorConfinsVendaInfoCusto, IRPJPercVendaInf"& _ 
                "oCusto, ValorIRPJVendaInfoCusto, ContSocialPercVendaInfoCusto, ValorContSocialVe"& _ 
                "ndaInfoCusto, DFixasPercVendaInfoCusto, ValorDFixasVendaInfoCusto, ComissaoPercV"& _ 
                "endaInfoCusto, ValorComissaoVendaInfoCusto, DescMaxPercVendaInfoCusto, ValorDesc"& _ 
                "MaxVendaInfoCusto, MargemPercVendaInfoCusto, LocalizacaoEstoque, LocacaoEstoque,"& _ 
                " vProdutosEstoque, LaboratorioFarmEstoque, vOutrosEstoque, PercOutrosEstoque, De"& _ 
                "sPerc1Estoque, DesPerc2Estoque, DesPerc3Estoque, DesPerc4Estoque, QtdAbaixoAcima"& _ 
                "1Estoque, QtdAbaixoAcima2Estoque, QtdAbaixoAcima3Estoque, QtdAbaixoAcima4Estoque"& _ 
                ", vProdutosVendaEstoque, QtdSaidaEstoque, FiscalProdEstoque FROM TAB_ESTOQUE WHE"& _ 
                "RE (ProdutoEstoque LIKE '%' + @nome + '%') OR (CodigoBarrasEstoque LIKE '%' + @n"& _ 
                "ome + '%')"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@nome", Global.System.Data.SqlDbType.NVarChar, 150, Global.System.Data.ParameterDirection.Input, 0, 0, "ProdutoEstoque", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As _OBSATODataSet.TAB_ESTOQUEDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillCodigo(ByVal dataTable As _OBSATODataSet.TAB_ESTOQUEDataTable, ByVal codigo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codigo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codigo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillnOME(ByVal dataTable As _OBSATODataSet.TAB_ESTOQUEDataTable, ByVal nome As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (nome Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(nome,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillNomeLikeCodBarras(ByVal dataTable As _OBSATODataSet.TAB_ESTOQUEDataTable, ByVal nome As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (nome Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(nome,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As _OBSATODataSet.TAB_ESTOQUEDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As _OBSATODataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TAB_ESTOQUE")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
