Partial Public Class PDV
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        UsuarioProdTextBox.Size = New System.Drawing.Size(100, 23)
        UsuarioProdTextBox.TabIndex = 49
        '
        'TipoPrazoProdTextBox
        '
        Me.TipoPrazoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TipoPrazoProd", True))
        Me.TipoPrazoProdTextBox.Location = New System.Drawing.Point(233, 754)
        Me.TipoPrazoProdTextBox.Name = "TipoPrazoProdTextBox"
        Me.TipoPrazoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoPrazoProdTextBox.TabIndex = 51
        '
        'StatusProdTextBox
        '
        Me.StatusProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "StatusProd", True))
        Me.StatusProdTextBox.Location = New System.Drawing.Point(233, 783)
        Me.StatusProdTextBox.Name = "StatusProdTextBox"
        Me.StatusProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.StatusProdTextBox.TabIndex = 53
        '
        'DataCancelProdMaskedTextBox
        '
        Me.DataCancelProdMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DataCancelProd", True))
        Me.DataCancelProdMaskedTextBox.Location = New System.Drawing.Point(233, 812)
        Me.DataCancelProdMaskedTextBox.Name = "DataCancelProdMaskedTextBox"
        Me.DataCancelProdMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DataCancelProdMaskedTextBox.TabIndex = 55
        '
        'TipoVendaProdTextBox
        '
        Me.TipoVendaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TipoVendaProd", True))
        Me.TipoVendaProdTextBox.Location = New System.Drawing.Point(233, 841)
        Me.TipoVendaProdTextBox.Name = "TipoVendaProdTextBox"
        Me.TipoVendaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoVendaProdTextBox.TabIndex = 57
        '
        'NItemProdTextBox
        '
        Me.NItemProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "nItemProd", True))
        Me.NItemProdTextBox.Location = New System.Drawing.Point(233, 870)
        Me.NItemProdTextBox.Name = "NItemProdTextBox"
        Me.NItemProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NItemProdTextBox.TabIndex = 59
        '
        'CodCliProdTextBox
        '
        Me.CodCliProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CodCliProd", True))
        Me.CodCliProdTextBox.Location = New System.Drawing.Point(233, 899)
        Me.CodCliProdTextBox.Name = "CodCliProdTextBox"
        Me.CodCliProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodCliProdTextBox.TabIndex = 61
        '
        'PreSaldoProdTextBox
        '
        Me.PreSaldoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PreSaldoProd", True))
        Me.PreSaldoProdTextBox.Location = New System.Drawing.Point(233, 928)
        Me.PreSaldoProdTextBox.Name = "PreSaldoProdTextBox"
        Me.PreSaldoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PreSaldoProdTextBox.TabIndex = 63
        '
        'QtdAtualEstoqueProdTextBox
        '
        Me.QtdAtualEstoqueProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QtdAtualEstoqueProd", True))
        Me.QtdAtualEstoqueProdTextBox.Location = New System.Drawing.Point(233, 957)
        Me.QtdAtualEstoqueProdTextBox.Name = "QtdAtualEstoqueProdTextBox"
        Me.QtdAtualEstoqueProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QtdAtualEstoqueProdTextBox.TabIndex = 65
        '
        'VolumesVendaProdTextBox
        '
        Me.VolumesVendaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "VolumesVendaProd", True))
        Me.VolumesVendaProdTextBox.Location = New System.Drawing.Point(233, 986)
        Me.VolumesVendaProdTextBox.Name = "VolumesVendaProdTextBox"
        Me.VolumesVendaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VolumesVendaProdTextBox.TabIndex = 67
        '
        'PedidoVendaProdutoTextBox
        '
        Me.PedidoVendaProdutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PedidoVendaProduto", True))
        Me.PedidoVendaProdutoTextBox.Location = New System.Drawing.Point(233, 1015)
        Me.PedidoVendaProdutoTextBox.Name = "PedidoVendaProdutoTextBox"
        Me.PedidoVendaProdutoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PedidoVendaProdutoTextBox.TabIndex = 69
        '
        'ControleProdutoTextBox
        '
        Me.ControleProdutoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ControleProduto", True))
        Me.ControleProdutoTextBox.Location = New System.Drawing.Point(233, 1044)
        Me.ControleProdutoTextBox.Name = "ControleProdutoTextBox"
        Me.ControleProdutoTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ControleProdutoTextBox.TabIndex = 71
        '
        'ValorLiquidoProdTextBox
        '
        Me.ValorLiquidoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ValorLiquidoProd", True))
        Me.ValorLiquidoProdTextBox.Location = New System.Drawing.Point(233, 1073)
        Me.ValorLiquidoProdTextBox.Name = "ValorLiquidoProdTextBox"
        Me.ValorLiquidoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ValorLiquidoProdTextBox.TabIndex = 73
        '
        'CustoMedioEstoqueProdTextBox
        '
        Me.CustoMedioEstoqueProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CustoMedioEstoqueProd", True))
        Me.CustoMedioEstoqueProdTextBox.Location = New System.Drawing.Point(233, 1102)
        Me.CustoMedioEstoqueProdTextBox.Name = "CustoMedioEstoqueProdTextBox"
        Me.CustoMedioEstoqueProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CustoMedioEstoqueProdTextBox.TabIndex = 75
        '
        'MargemMediaLucroEstoqueProdTextBox
        '
        Me.MargemMediaLucroEstoqueProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "MargemMediaLucroEstoqueProd", True))
        Me.MargemMediaLucroEstoqueProdTextBox.Location = New System.Drawing.Point(233, 1131)
        Me.MargemMediaLucroEstoqueProdTextBox.Name = "MargemMediaLucroEstoqueProdTextBox"
        Me.MargemMediaLucroEstoqueProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MargemMediaLucroEstoqueProdTextBox.TabIndex = 77
        '
        'ServicoVendaProdTextBox
        '
        Me.ServicoVendaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ServicoVendaProd", True))
        Me.ServicoVendaProdTextBox.Location = New System.Drawing.Point(233, 1160)
        Me.ServicoVendaProdTextBox.Name = "ServicoVendaProdTextBox"
        Me.ServicoVendaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ServicoVendaProdTextBox.TabIndex = 79
        '
        'QtdSaidaEstoqueTextBox
        '
        Me.QtdSaidaEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdSaidaEstoque", True))
        Me.QtdSaidaEstoqueTextBox.Location = New System.Drawing.Point(0, -2)
        Me.QtdSaidaEstoqueTextBox.Name = "QtdSaidaEstoqueTextBox"
        Me.QtdSaidaEstoqueTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QtdSaidaEstoqueTextBox.TabIndex = 253
        '
        'ComboBoxTituloCertificado
        '
        Me.ComboBoxTituloCertificado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxTituloCertificado.FormattingEnabled = True
        Me.ComboBoxTituloCertificado.Location = New System.Drawing.Point(962, 0)
        Me.ComboBoxTituloCertificado.Name = "ComboBoxTituloCertificado"
        Me.ComboBoxTituloCertificado.Size = New System.Drawing.Size(34, 23)
        Me.ComboBoxTituloCertificado.TabIndex = 236
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ControleEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ControleEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CodigoBarrasEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CodigoBarrasEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CodigoAtacOrigemEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CodigoAtacOrigemEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CodigoBarrasAdicionalEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CodigoBarrasAdicionalEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CodigoCaixaAtacadoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CodigoCaixaAtacadoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.ProdutoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ProdutoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.UnidadeEstoqueLabel)
        Me.Panel4.Controls.Add(Me.UnidadeEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.ApresentacaoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ApresentacaoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.UNAtacadoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.UNAtacadoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.QuantidadeAtacadoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.QuantidadeAtacadoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.UNEmbalagemEstoqueLabel)
        Me.Panel4.Controls.Add(Me.UNEmbalagemEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.QuantidadeEmbalagemEstoqueLabel)
        Me.Panel4.Controls.Add(Me.QuantidadeEmbalagemEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PesoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PesoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.TamanhoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.TamanhoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CorEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CorEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.MarcaEstoqueLabel)
        Me.Panel4.Controls.Add(Me.MarcaEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.FornecedorEstoqueLabel)
        Me.Panel4.Controls.Add(Me.FornecedorEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.GrupoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.GrupoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SubGrupoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SubGrupoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.BaseCompPrincAtivoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.BaseCompPrincAtivoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.ClasseEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ClasseEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.FotoProdutoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.FotoProdutoEstoquePictureBox)
        Me.Panel4.Controls.Add(Me.DataCadastroInfEstoqueLabel)
        Me.Panel4.Controls.Add(Me.DataCadastroInfEstoqueMaskedTextBox)
        Me.Panel4.Controls.Add(Me.DataUltimaSaidaInfEstoqueLabel)
        Me.Panel4.Controls.Add(Me.DataUltimaSaidaInfEstoqueMaskedTextBox)
        Me.Panel4.Controls.Add(Me.DataValidadeInfEstoqueLabel)
        Me.Panel4.Controls.Add(Me.DataValidadeInfEstoqueMaskedTextBox)
        Me.Panel4.Controls.Add(Me.QuantidadeCompraInfEstoqueLabel)
        Me.Panel4.Controls.Add(Me.QuantidadeCompraInfEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.MediaSaidaDiaInfEstoqueLabel)
        Me.Panel4.Controls.Add(Me.MediaSaidaDiaInfEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrecoCompraInfEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrecoCompraInfEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.DataAlteracaoInfEstoqueLabel)
        Me.Panel4.Controls.Add(Me.DataAlteracaoInfEstoqueMaskedTextBox)
        Me.Panel4.Controls.Add(Me.UltimoUsuarioInfEstoqueLabel)
        Me.Panel4.Controls.Add(Me.UltimoUsuarioInfEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.QtdMinimaEstoqueLabel)
        Me.Panel4.Controls.Add(Me.QtdMinimaEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SaldoQtdEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SaldoQtdEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.QtdDepositoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.QtdDepositoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.QtdCompraEstoqueLabel)
        Me.Panel4.Controls.Add(Me.QtdCompraEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SaldoQtdTotalEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SaldoQtdTotalEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SaldoQtdFiscalEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SaldoQtdFiscalEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrCustoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrCustoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrCustoAtacadoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrCustoAtacadoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrCustoMedioEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrCustoMedioEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrCustoMedioAtacadoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrCustoMedioAtacadoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercMargem1EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercMargem1EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercMargem2EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercMargem2EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercMargem3EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercMargem3EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercMargem4EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercMargem4EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrVendaVarejo1EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrVendaVarejo1EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrVendaVarejo2EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrVendaVarejo2EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrVendaVarejo3EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrVendaVarejo3EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrVendaVarejo4EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrVendaVarejo4EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercMargem1AtacEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercMargem1AtacEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercMargem2AtacEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercMargem2AtacEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercMargem3AtacEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercMargem3AtacEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercMargem4AtacEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercMargem4AtacEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrVendaAtac1EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrVendaAtac1EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrVendaAtac2EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrVendaAtac2EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrVendaAtac3EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrVendaAtac3EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrVendaAtac4EstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrVendaAtac4EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PerMargemMedioEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PerMargemMedioEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrVendaMedioEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrVendaMedioEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrFracaoEmbalagemEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrFracaoEmbalagemEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PrTotFracaoEmbalagemEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrTotFracaoEmbalagemEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.ComisaoPercEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ComisaoPercEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.ComisaoVlFxEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ComisaoVlFxEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.DescPromocionalEstoqueLabel)
        Me.Panel4.Controls.Add(Me.DescPromocionalEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.VasioVsEstoqueLabel)
        Me.Panel4.Controls.Add(Me.VasioVsEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CheioVsEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CheioVsEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.TotalVsEstoqueLabel)
        Me.Panel4.Controls.Add(Me.TotalVsEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.OrigemTrbEstoqueLabel)
        Me.Panel4.Controls.Add(Me.OrigemTrbEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CFOPSaidaPdEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CFOPSaidaPdEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CFOPEntraPdEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CFOPEntraPdEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SituacaoTrbEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SituacaoTrbEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.AliquotaICMSEstoqueLabel)
        Me.Panel4.Controls.Add(Me.AliquotaICMSEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercRedBcICMSEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercRedBcICMSEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.AliquotaMVAEstoqueLabel)
        Me.Panel4.Controls.Add(Me.AliquotaMVAEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.NCMSHEstoqueLabel)
        Me.Panel4.Controls.Add(Me.NCMSHEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CESTEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CESTEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.OrigemNomeEstoqueLabel)
        Me.Panel4.Controls.Add(Me.OrigemNomeEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CFOPSaidaNomeEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CFOPSaidaNomeEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CFOPEntraNomeEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CFOPEntraNomeEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SituacaoTrbNomeEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SituacaoTrbNomeEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.FixaAliqInternaBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.FixaAliqInternaBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.FixaOrigemInternaBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.FixaOrigemInternaBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.ModBaseCalcICMSEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ModBaseCalcICMSEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.ModBaseCalcICMSSTEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ModBaseCalcICMSSTEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.AliqIPiEstoqueLabel)
        Me.Panel4.Controls.Add(Me.AliqIPiEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CodIPiEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CodIPiEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CSTICMSEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CSTICMSEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.TaxaEstoqueLabel)
        Me.Panel4.Controls.Add(Me.TaxaEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SituacaoTrbIPiEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SituacaoTrbIPiEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.AliquotaIPiPercEstoqueLabel)
        Me.Panel4.Controls.Add(Me.AliquotaIPiPercEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SituacaoTrbPIsEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SituacaoTrbPIsEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.AliquotaPIsPercEstoqueLabel)
        Me.Panel4.Controls.Add(Me.AliquotaPIsPercEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SituacaoTrbConfinsEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SituacaoTrbConfinsEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.AliquotaConfinPercEstoqueLabel)
        Me.Panel4.Controls.Add(Me.AliquotaConfinPercEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.TipoItemEstoqueLabel)
        Me.Panel4.Controls.Add(Me.TipoItemEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SituacaoItemEstoqueLabel)
        Me.Panel4.Controls.Add(Me.SituacaoItemEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CodContabilNumEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CodContabilNumEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.CodContaNomeEstoqueLabel)
        Me.Panel4.Controls.Add(Me.CodContaNomeEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.ServicoBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ServicoBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.InativoBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.InativoBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.GradProdutosBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.GradProdutosBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.ItemFracionadoBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ItemFracionadoBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.ItemEtiquetaBitBalancaEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ItemEtiquetaBitBalancaEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.PrAtualizadoBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrAtualizadoBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.AgregacaoBitComposicaoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.AgregacaoBitComposicaoEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.ItemMaisBitCodigoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ItemMaisBitCodigoEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.ConvenioBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ConvenioBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.PrMonitorBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PrMonitorBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.GenericoBitEstoqueLabel)
        Me.Panel4.Controls.Add(Me.GenericoBitEstoqueCheckBox)
        Me.Panel4.Controls.Add(Me.ObsEstoqueLabel)
        Me.Panel4.Controls.Add(Me.ObsEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.SimplesInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.SimplesInfoCustoCheckBox)
        Me.Panel4.Controls.Add(Me.PresumidoInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.PresumidoInfoCustoCheckBox)
        Me.Panel4.Controls.Add(Me.LucroRealInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.LucroRealInfoCustoCheckBox)
        Me.Panel4.Controls.Add(Me.PrecoCompraInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.PrecoCompraInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorIPIInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorIPIInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.IpiPercCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.IpiPercCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.RetencaoCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.RetencaoCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.FretePercCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.FretePercCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.FreteValorCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.FreteValorCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ICMSPercCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ICMSPercCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorICMSCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorICMSCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ReducaoPercCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ReducaoPercCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorReducaoCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorReducaoCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.PISPercCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.PISPercCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorPISCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorPISCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ConfinsPercCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ConfinsPercCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorConfinsInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorConfinsInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.NCMCompInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.NCMCompInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ICMSPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ICMSPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorICMSVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorICMSVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ReducaoPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ReducaoPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorReducaoVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorReducaoVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.SimplesPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.SimplesPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorSimplesVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorSimplesVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.PISPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.PISPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorPISVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorPISVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ConfinsPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ConfinsPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorConfinsVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorConfinsVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.IRPJPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.IRPJPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorIRPJVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorIRPJVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ContSocialPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ContSocialPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorContSocialVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorContSocialVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.DFixasPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.DFixasPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorDFixasVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorDFixasVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ComissaoPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ComissaoPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorComissaoVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorComissaoVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.DescMaxPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.DescMaxPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.ValorDescMaxVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.ValorDescMaxVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.MargemPercVendaInfoCustoLabel)
        Me.Panel4.Controls.Add(Me.MargemPercVendaInfoCustoTextBox)
        Me.Panel4.Controls.Add(Me.LocalizacaoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.LocalizacaoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.LocacaoEstoqueLabel)
        Me.Panel4.Controls.Add(Me.LocacaoEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.VProdutosEstoqueLabel)
        Me.Panel4.Controls.Add(Me.VProdutosEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.LaboratorioFarmEstoqueLabel)
        Me.Panel4.Controls.Add(Me.LaboratorioFarmEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.VOutrosEstoqueLabel)
        Me.Panel4.Controls.Add(Me.VOutrosEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.PercOutrosEstoqueLabel)
        Me.Panel4.Controls.Add(Me.PercOutrosEstoqueTextBox)
        Me.Panel4.Controls.Add(Me.DesPerc1EstoqueLabel)
        Me.Panel4.Controls.Add(Me.DesPerc1EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.DesPerc2EstoqueLabel)
        Me.Panel4.Controls.Add(Me.DesPerc2EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.DesPerc3EstoqueLabel)
        Me.Panel4.Controls.Add(Me.DesPerc3EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.DesPerc4EstoqueLabel)
        Me.Panel4.Controls.Add(Me.DesPerc4EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.QtdAbaixoAcima1EstoqueLabel)
        Me.Panel4.Controls.Add(Me.QtdAbaixoAcima1EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.QtdAbaixoAcima2EstoqueLabel)
        Me.Panel4.Controls.Add(Me.QtdAbaixoAcima2EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.QtdAbaixoAcima3EstoqueLabel)
        Me.Panel4.Controls.Add(Me.QtdAbaixoAcima3EstoqueTextBox)
        Me.Panel4.Controls.Add(Me.QtdAbaixoAcima4EstoqueLabel)
        Me.Panel4.Controls.Add(Me.QtdAbaixoAcima4EstoqueTextBox)
        Me.Panel4.Location = New System.Drawing.Point(677, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(50, 10)
        Me.Panel4.TabIndex = 228
        '
        'ControleEstoqueTextBox
        '
        Me.ControleEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ControleEstoque", True))
        Me.ControleEstoqueTextBox.Location = New System.Drawing.Point(260, 28)
        Me.ControleEstoqueTextBox.Name = "ControleEstoqueTextBox"
        Me.ControleEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ControleEstoqueTextBox.TabIndex = 1
        '
        'CodigoBarrasEstoqueTextBox
        '
        Me.CodigoBarrasEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodigoBarrasEstoque", True))
        Me.CodigoBarrasEstoqueTextBox.Location = New System.Drawing.Point(260, 57)
        Me.CodigoBarrasEstoqueTextBox.Name = "CodigoBarrasEstoqueTextBox"
        Me.CodigoBarrasEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodigoBarrasEstoqueTextBox.TabIndex = 3
        '
        'CodigoAtacOrigemEstoqueTextBox
        '
        Me.CodigoAtacOrigemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodigoAtacOrigemEstoque", True))
        Me.CodigoAtacOrigemEstoqueTextBox.Location = New System.Drawing.Point(260, 86)
        Me.CodigoAtacOrigemEstoqueTextBox.Name = "CodigoAtacOrigemEstoqueTextBox"
        Me.CodigoAtacOrigemEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodigoAtacOrigemEstoqueTextBox.TabIndex = 5
        '
        'CodigoBarrasAdicionalEstoqueTextBox
        '
        Me.CodigoBarrasAdicionalEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodigoBarrasAdicionalEstoque", True))
        Me.CodigoBarrasAdicionalEstoqueTextBox.Location = New System.Drawing.Point(260, 115)
        Me.CodigoBarrasAdicionalEstoqueTextBox.Name = "CodigoBarrasAdicionalEstoqueTextBox"
        Me.CodigoBarrasAdicionalEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodigoBarrasAdicionalEstoqueTextBox.TabIndex = 7
        '
        'CodigoCaixaAtacadoEstoqueTextBox
        '
        Me.CodigoCaixaAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CodigoCaixaAtacadoEstoque", True))
        Me.CodigoCaixaAtacadoEstoqueTextBox.Location = New System.Drawing.Point(260, 144)
        Me.CodigoCaixaAtacadoEstoqueTextBox.Name = "CodigoCaixaAtacadoEstoqueTextBox"
        Me.CodigoCaixaAtacadoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CodigoCaixaAtacadoEstoqueTextBox.TabIndex = 9
        '
        'ProdutoEstoqueTextBox
        '
        Me.ProdutoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ProdutoEstoque", True))
        Me.ProdutoEstoqueTextBox.Location = New System.Drawing.Point(260, 173)
        Me.ProdutoEstoqueTextBox.Name = "ProdutoEstoqueTextBox"
        Me.ProdutoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ProdutoEstoqueTextBox.TabIndex = 11
        '
        'UnidadeEstoqueTextBox
        '
        Me.UnidadeEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "UnidadeEstoque", True))
        Me.UnidadeEstoqueTextBox.Location = New System.Drawing.Point(260, 202)
        Me.UnidadeEstoqueTextBox.Name = "UnidadeEstoqueTextBox"
        Me.UnidadeEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.UnidadeEstoqueTextBox.TabIndex = 13
        '
        'ApresentacaoEstoqueTextBox
        '
        Me.ApresentacaoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ApresentacaoEstoque", True))
        Me.ApresentacaoEstoqueTextBox.Location = New System.Drawing.Point(260, 231)
        Me.ApresentacaoEstoqueTextBox.Name = "ApresentacaoEstoqueTextBox"
        Me.ApresentacaoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ApresentacaoEstoqueTextBox.TabIndex = 15
        '
        'UNAtacadoEstoqueTextBox
        '
        Me.UNAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "UNAtacadoEstoque", True))
        Me.UNAtacadoEstoqueTextBox.Location = New System.Drawing.Point(260, 260)
        Me.UNAtacadoEstoqueTextBox.Name = "UNAtacadoEstoqueTextBox"
        Me.UNAtacadoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.UNAtacadoEstoqueTextBox.TabIndex = 17
        '
        'QuantidadeAtacadoEstoqueTextBox
        '
        Me.QuantidadeAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QuantidadeAtacadoEstoque", True))
        Me.QuantidadeAtacadoEstoqueTextBox.Location = New System.Drawing.Point(260, 289)
        Me.QuantidadeAtacadoEstoqueTextBox.Name = "QuantidadeAtacadoEstoqueTextBox"
        Me.QuantidadeAtacadoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QuantidadeAtacadoEstoqueTextBox.TabIndex = 19
        '
        'UNEmbalagemEstoqueTextBox
        '
        Me.UNEmbalagemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "UNEmbalagemEstoque", True))
        Me.UNEmbalagemEstoqueTextBox.Location = New System.Drawing.Point(260, 318)
        Me.UNEmbalagemEstoqueTextBox.Name = "UNEmbalagemEstoqueTextBox"
        Me.UNEmbalagemEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.UNEmbalagemEstoqueTextBox.TabIndex = 21
        '
        'QuantidadeEmbalagemEstoqueTextBox
        '
        Me.QuantidadeEmbalagemEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QuantidadeEmbalagemEstoque", True))
        Me.QuantidadeEmbalagemEstoqueTextBox.Location = New System.Drawing.Point(260, 347)
        Me.QuantidadeEmbalagemEstoqueTextBox.Name = "QuantidadeEmbalagemEstoqueTextBox"
        Me.QuantidadeEmbalagemEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QuantidadeEmbalagemEstoqueTextBox.TabIndex = 23
        '
        'PesoEstoqueTextBox
        '
        Me.PesoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PesoEstoque", True))
        Me.PesoEstoqueTextBox.Location = New System.Drawing.Point(260, 376)
        Me.PesoEstoqueTextBox.Name = "PesoEstoqueTextBox"
        Me.PesoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PesoEstoqueTextBox.TabIndex = 25
        '
        'TamanhoEstoqueTextBox
        '
        Me.TamanhoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "TamanhoEstoque", True))
        Me.TamanhoEstoqueTextBox.Location = New System.Drawing.Point(260, 405)
        Me.TamanhoEstoqueTextBox.Name = "TamanhoEstoqueTextBox"
        Me.TamanhoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.TamanhoEstoqueTextBox.TabIndex = 27
        '
        'CorEstoqueTextBox
        '
        Me.CorEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "CorEstoque", True))
        Me.CorEstoqueTextBox.Location = New System.Drawing.Point(260, 434)
        Me.CorEstoqueTextBox.Name = "CorEstoqueTextBox"
        Me.CorEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.CorEstoqueTextBox.TabIndex = 29
        '
        'MarcaEstoqueTextBox
        '
        Me.MarcaEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "MarcaEstoque", True))
        Me.MarcaEstoqueTextBox.Location = New System.Drawing.Point(260, 463)
        Me.MarcaEstoqueTextBox.Name = "MarcaEstoqueTextBox"
        Me.MarcaEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.MarcaEstoqueTextBox.TabIndex = 31
        '
        'FornecedorEstoqueTextBox
        '
        Me.FornecedorEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "FornecedorEstoque", True))
        Me.FornecedorEstoqueTextBox.Location = New System.Drawing.Point(260, 492)
        Me.FornecedorEstoqueTextBox.Name = "FornecedorEstoqueTextBox"
        Me.FornecedorEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.FornecedorEstoqueTextBox.TabIndex = 33
        '
        'GrupoEstoqueTextBox
        '
        Me.GrupoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "GrupoEstoque", True))
        Me.GrupoEstoqueTextBox.Location = New System.Drawing.Point(260, 521)
        Me.GrupoEstoqueTextBox.Name = "GrupoEstoqueTextBox"
        Me.GrupoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.GrupoEstoqueTextBox.TabIndex = 35
        '
        'SubGrupoEstoqueTextBox
        '
        Me.SubGrupoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SubGrupoEstoque", True))
        Me.SubGrupoEstoqueTextBox.Location = New System.Drawing.Point(260, 550)
        Me.SubGrupoEstoqueTextBox.Name = "SubGrupoEstoqueTextBox"
        Me.SubGrupoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SubGrupoEstoqueTextBox.TabIndex = 37
        '
        'BaseCompPrincAtivoEstoqueTextBox
        '
        Me.BaseCompPrincAtivoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "BaseCompPrincAtivoEstoque", True))
        Me.BaseCompPrincAtivoEstoqueTextBox.Location = New System.Drawing.Point(260, 579)
        Me.BaseCompPrincAtivoEstoqueTextBox.Name = "BaseCompPrincAtivoEstoqueTextBox"
        Me.BaseCompPrincAtivoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.BaseCompPrincAtivoEstoqueTextBox.TabIndex = 39
        '
        'ClasseEstoqueTextBox
        '
        Me.ClasseEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "ClasseEstoque", True))
        Me.ClasseEstoqueTextBox.Location = New System.Drawing.Point(260, 608)
        Me.ClasseEstoqueTextBox.Name = "ClasseEstoqueTextBox"
        Me.ClasseEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.ClasseEstoqueTextBox.TabIndex = 41
        '
        'FotoProdutoEstoquePictureBox
        '
        Me.FotoProdutoEstoquePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TAB_ESTOQUEBindingSource, "FotoProdutoEstoque", True))
        Me.FotoProdutoEstoquePictureBox.Location = New System.Drawing.Point(260, 637)
        Me.FotoProdutoEstoquePictureBox.Name = "FotoProdutoEstoquePictureBox"
        Me.FotoProdutoEstoquePictureBox.Size = New System.Drawing.Size(104, 50)
        Me.FotoProdutoEstoquePictureBox.TabIndex = 43
        Me.FotoProdutoEstoquePictureBox.TabStop = False
        '
        'DataCadastroInfEstoqueMaskedTextBox
        '
        Me.DataCadastroInfEstoqueMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DataCadastroInfEstoque", True))
        Me.DataCadastroInfEstoqueMaskedTextBox.Location = New System.Drawing.Point(260, 693)
        Me.DataCadastroInfEstoqueMaskedTextBox.Name = "DataCadastroInfEstoqueMaskedTextBox"
        Me.DataCadastroInfEstoqueMaskedTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DataCadastroInfEstoqueMaskedTextBox.TabIndex = 45
        '
        'DataUltimaSaidaInfEstoqueMaskedTextBox
        '
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DataUltimaSaidaInfEstoque", True))
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.Location = New System.Drawing.Point(260, 722)
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.Name = "DataUltimaSaidaInfEstoqueMaskedTextBox"
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DataUltimaSaidaInfEstoqueMaskedTextBox.TabIndex = 47
        '
        'DataValidadeInfEstoqueMaskedTextBox
        '
        Me.DataValidadeInfEstoqueMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DataValidadeInfEstoque", True))
        Me.DataValidadeInfEstoqueMaskedTextBox.Location = New System.Drawing.Point(260, 751)
        Me.DataValidadeInfEstoqueMaskedTextBox.Name = "DataValidadeInfEstoqueMaskedTextBox"
        Me.DataValidadeInfEstoqueMaskedTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DataValidadeInfEstoqueMaskedTextBox.TabIndex = 49
        '
        'QuantidadeCompraInfEstoqueTextBox
        '
        Me.QuantidadeCompraInfEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QuantidadeCompraInfEstoque", True))
        Me.QuantidadeCompraInfEstoqueTextBox.Location = New System.Drawing.Point(260, 780)
        Me.QuantidadeCompraInfEstoqueTextBox.Name = "QuantidadeCompraInfEstoqueTextBox"
        Me.QuantidadeCompraInfEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QuantidadeCompraInfEstoqueTextBox.TabIndex = 51
        '
        'MediaSaidaDiaInfEstoqueTextBox
        '
        Me.MediaSaidaDiaInfEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "MediaSaidaDiaInfEstoque", True))
        Me.MediaSaidaDiaInfEstoqueTextBox.Location = New System.Drawing.Point(260, 809)
        Me.MediaSaidaDiaInfEstoqueTextBox.Name = "MediaSaidaDiaInfEstoqueTextBox"
        Me.MediaSaidaDiaInfEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.MediaSaidaDiaInfEstoqueTextBox.TabIndex = 53
        '
        'PrecoCompraInfEstoqueTextBox
        '
        Me.PrecoCompraInfEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrecoCompraInfEstoque", True))
        Me.PrecoCompraInfEstoqueTextBox.Location = New System.Drawing.Point(260, 838)
        Me.PrecoCompraInfEstoqueTextBox.Name = "PrecoCompraInfEstoqueTextBox"
        Me.PrecoCompraInfEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrecoCompraInfEstoqueTextBox.TabIndex = 55
        '
        'DataAlteracaoInfEstoqueMaskedTextBox
        '
        Me.DataAlteracaoInfEstoqueMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "DataAlteracaoInfEstoque", True))
        Me.DataAlteracaoInfEstoqueMaskedTextBox.Location = New System.Drawing.Point(260, 867)
        Me.DataAlteracaoInfEstoqueMaskedTextBox.Name = "DataAlteracaoInfEstoqueMaskedTextBox"
        Me.DataAlteracaoInfEstoqueMaskedTextBox.Size = New System.Drawing.Size(104, 23)
        Me.DataAlteracaoInfEstoqueMaskedTextBox.TabIndex = 57
        '
        'UltimoUsuarioInfEstoqueTextBox
        '
        Me.UltimoUsuarioInfEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "UltimoUsuarioInfEstoque", True))
        Me.UltimoUsuarioInfEstoqueTextBox.Location = New System.Drawing.Point(260, 896)
        Me.UltimoUsuarioInfEstoqueTextBox.Name = "UltimoUsuarioInfEstoqueTextBox"
        Me.UltimoUsuarioInfEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.UltimoUsuarioInfEstoqueTextBox.TabIndex = 59
        '
        'QtdMinimaEstoqueTextBox
        '
        Me.QtdMinimaEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdMinimaEstoque", True))
        Me.QtdMinimaEstoqueTextBox.Location = New System.Drawing.Point(260, 925)
        Me.QtdMinimaEstoqueTextBox.Name = "QtdMinimaEstoqueTextBox"
        Me.QtdMinimaEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QtdMinimaEstoqueTextBox.TabIndex = 61
        '
        'SaldoQtdEstoqueTextBox
        '
        Me.SaldoQtdEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SaldoQtdEstoque", True))
        Me.SaldoQtdEstoqueTextBox.Location = New System.Drawing.Point(260, 954)
        Me.SaldoQtdEstoqueTextBox.Name = "SaldoQtdEstoqueTextBox"
        Me.SaldoQtdEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SaldoQtdEstoqueTextBox.TabIndex = 63
        '
        'QtdDepositoEstoqueTextBox
        '
        Me.QtdDepositoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdDepositoEstoque", True))
        Me.QtdDepositoEstoqueTextBox.Location = New System.Drawing.Point(260, 983)
        Me.QtdDepositoEstoqueTextBox.Name = "QtdDepositoEstoqueTextBox"
        Me.QtdDepositoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QtdDepositoEstoqueTextBox.TabIndex = 65
        '
        'QtdCompraEstoqueTextBox
        '
        Me.QtdCompraEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "QtdCompraEstoque", True))
        Me.QtdCompraEstoqueTextBox.Location = New System.Drawing.Point(260, 1012)
        Me.QtdCompraEstoqueTextBox.Name = "QtdCompraEstoqueTextBox"
        Me.QtdCompraEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.QtdCompraEstoqueTextBox.TabIndex = 67
        '
        'SaldoQtdTotalEstoqueTextBox
        '
        Me.SaldoQtdTotalEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SaldoQtdTotalEstoque", True))
        Me.SaldoQtdTotalEstoqueTextBox.Location = New System.Drawing.Point(260, 1041)
        Me.SaldoQtdTotalEstoqueTextBox.Name = "SaldoQtdTotalEstoqueTextBox"
        Me.SaldoQtdTotalEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SaldoQtdTotalEstoqueTextBox.TabIndex = 69
        '
        'SaldoQtdFiscalEstoqueTextBox
        '
        Me.SaldoQtdFiscalEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "SaldoQtdFiscalEstoque", True))
        Me.SaldoQtdFiscalEstoqueTextBox.Location = New System.Drawing.Point(260, 1070)
        Me.SaldoQtdFiscalEstoqueTextBox.Name = "SaldoQtdFiscalEstoqueTextBox"
        Me.SaldoQtdFiscalEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.SaldoQtdFiscalEstoqueTextBox.TabIndex = 71
        '
        'PrCustoEstoqueTextBox
        '
        Me.PrCustoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrCustoEstoque", True))
        Me.PrCustoEstoqueTextBox.Location = New System.Drawing.Point(260, 1099)
        Me.PrCustoEstoqueTextBox.Name = "PrCustoEstoqueTextBox"
        Me.PrCustoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrCustoEstoqueTextBox.TabIndex = 73
        '
        'PrCustoAtacadoEstoqueTextBox
        '
        Me.PrCustoAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrCustoAtacadoEstoque", True))
        Me.PrCustoAtacadoEstoqueTextBox.Location = New System.Drawing.Point(260, 1128)
        Me.PrCustoAtacadoEstoqueTextBox.Name = "PrCustoAtacadoEstoqueTextBox"
        Me.PrCustoAtacadoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrCustoAtacadoEstoqueTextBox.TabIndex = 75
        '
        'PrCustoMedioEstoqueTextBox
        '
        Me.PrCustoMedioEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrCustoMedioEstoque", True))
        Me.PrCustoMedioEstoqueTextBox.Location = New System.Drawing.Point(260, 1157)
        Me.PrCustoMedioEstoqueTextBox.Name = "PrCustoMedioEstoqueTextBox"
        Me.PrCustoMedioEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrCustoMedioEstoqueTextBox.TabIndex = 77
        '
        'PrCustoMedioAtacadoEstoqueTextBox
        '
        Me.PrCustoMedioAtacadoEstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrCustoMedioAtacadoEstoque", True))
        Me.PrCustoMedioAtacadoEstoqueTextBox.Location = New System.Drawing.Point(260, 1186)
        Me.PrCustoMedioAtacadoEstoqueTextBox.Name = "PrCustoMedioAtacadoEstoqueTextBox"
        Me.PrCustoMedioAtacadoEstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrCustoMedioAtacadoEstoqueTextBox.TabIndex = 79
        '
        'PercMargem1EstoqueTextBox
        '
        Me.PercMargem1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem1Estoque", True))
        Me.PercMargem1EstoqueTextBox.Location = New System.Drawing.Point(260, 1215)
        Me.PercMargem1EstoqueTextBox.Name = "PercMargem1EstoqueTextBox"
        Me.PercMargem1EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercMargem1EstoqueTextBox.TabIndex = 81
        '
        'PercMargem2EstoqueTextBox
        '
        Me.PercMargem2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem2Estoque", True))
        Me.PercMargem2EstoqueTextBox.Location = New System.Drawing.Point(260, 1244)
        Me.PercMargem2EstoqueTextBox.Name = "PercMargem2EstoqueTextBox"
        Me.PercMargem2EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercMargem2EstoqueTextBox.TabIndex = 83
        '
        'PercMargem3EstoqueTextBox
        '
        Me.PercMargem3EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem3Estoque", True))
        Me.PercMargem3EstoqueTextBox.Location = New System.Drawing.Point(260, 1273)
        Me.PercMargem3EstoqueTextBox.Name = "PercMargem3EstoqueTextBox"
        Me.PercMargem3EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercMargem3EstoqueTextBox.TabIndex = 85
        '
        'PercMargem4EstoqueTextBox
        '
        Me.PercMargem4EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PercMargem4Estoque", True))
        Me.PercMargem4EstoqueTextBox.Location = New System.Drawing.Point(260, 1302)
        Me.PercMargem4EstoqueTextBox.Name = "PercMargem4EstoqueTextBox"
        Me.PercMargem4EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PercMargem4EstoqueTextBox.TabIndex = 87
        '
        'PrVendaVarejo1EstoqueTextBox
        '
        Me.PrVendaVarejo1EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaVarejo1Estoque", True))
        Me.PrVendaVarejo1EstoqueTextBox.Location = New System.Drawing.Point(260, 1331)
        Me.PrVendaVarejo1EstoqueTextBox.Name = "PrVendaVarejo1EstoqueTextBox"
        Me.PrVendaVarejo1EstoqueTextBox.Size = New System.Drawing.Size(104, 23)
        Me.PrVendaVarejo1EstoqueTextBox.TabIndex = 89
        '
        'PrVendaVarejo2EstoqueTextBox
        '
        Me.PrVendaVarejo2EstoqueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_ESTOQUEBindingSource, "PrVendaVarejo2Estoque", True))
    End Sub

End Class
