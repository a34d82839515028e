Partial Class PDV
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.CheckBox1Controle.UseVisualStyleBackColor = False
        '
        'CheckBoxNaoImprimirVenda
        '
        Me.CheckBoxNaoImprimirVenda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxNaoImprimirVenda.AutoSize = True
        Me.CheckBoxNaoImprimirVenda.BackColor = System.Drawing.Color.White
        Me.CheckBoxNaoImprimirVenda.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxNaoImprimirVenda.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.CheckBoxNaoImprimirVenda.Location = New System.Drawing.Point(14, 74)
        Me.CheckBoxNaoImprimirVenda.Name = "CheckBoxNaoImprimirVenda"
        Me.CheckBoxNaoImprimirVenda.Size = New System.Drawing.Size(107, 24)
        Me.CheckBoxNaoImprimirVenda.TabIndex = 247
        Me.CheckBoxNaoImprimirVenda.Text = "Não Imprimir"
        Me.CheckBoxNaoImprimirVenda.UseVisualStyleBackColor = False
        '
        'ButtonVarejAtac
        '
        Me.ButtonVarejAtac.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ButtonVarejAtac.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonVarejAtac.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonVarejAtac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVarejAtac.FlatAppearance.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonVarejAtac.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVarejAtac.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold)
        Me.ButtonVarejAtac.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ButtonVarejAtac.Location = New System.Drawing.Point(831, 90)
        Me.ButtonVarejAtac.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonVarejAtac.Name = "ButtonVarejAtac"
        Me.ButtonVarejAtac.Size = New System.Drawing.Size(97, 36)
        Me.ButtonVarejAtac.TabIndex = 222
        Me.ButtonVarejAtac.Text = "VAREJO"
        Me.ButtonVarejAtac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonVarejAtac.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARQUIVOToolStripMenuItem, Me.EXIBIRToolStripMenuItem, Me.CONFIGURAÇÕESToolStripMenuItem, Me.TITULOSCONTASToolStripMenuItem, Me.PAGARToolStripMenuItem, Me.TEMAToolStripMenuItem, Me.SuprimentoToolStripMenuItem, Me.SANGRIAToolStripMenuItem, Me.CAIXAToolStripMenuItem, Me.OBSToolStripMenuItem, Me.IMPRIMIRVENDAATUALToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 26)
        Me.MenuStrip1.TabIndex = 224
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ARQUIVOToolStripMenuItem
        '
        Me.ARQUIVOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovaVendaToolStripMenuItem, Me.CancelarVendaToolStripMenuItem, Me.AlterarVendaToolStripMenuItem, Me.ClientesToolStripMenuItem, Me.BuscarItensToolStripMenuItem, Me.CancelarItemToolStripMenuItem, Me.FinalizarToolStripMenuItem, Me.RegistrosToolStripMenuItem, Me.EncerrarCaixaToolStripMenuItem, Me.SairToolStripMenuItem, Me.CadClienteToolStripMenuItem})
        Me.ARQUIVOToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ARQUIVOToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ARQUIVOToolStripMenuItem.Name = "ARQUIVOToolStripMenuItem"
        Me.ARQUIVOToolStripMenuItem.Size = New System.Drawing.Size(88, 22)
        Me.ARQUIVOToolStripMenuItem.Text = "&ARQUIVO"
        '
        'NovaVendaToolStripMenuItem
        '
        Me.NovaVendaToolStripMenuItem.Name = "NovaVendaToolStripMenuItem"
        Me.NovaVendaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.NovaVendaToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.NovaVendaToolStripMenuItem.Text = "Nova &Venda"
        '
        'CancelarVendaToolStripMenuItem
        '
        Me.CancelarVendaToolStripMenuItem.Name = "CancelarVendaToolStripMenuItem"
        Me.CancelarVendaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.CancelarVendaToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CancelarVendaToolStripMenuItem.Text = "Cancelar &Venda"
        '
        'AlterarVendaToolStripMenuItem
        '
        Me.AlterarVendaToolStripMenuItem.Name = "AlterarVendaToolStripMenuItem"
        Me.AlterarVendaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.AlterarVendaToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.AlterarVendaToolStripMenuItem.Text = "&Excluir Venda"
        '
        'ClientesToolStripMenuItem
        '
        Me.ClientesToolStripMenuItem.Name = "ClientesToolStripMenuItem"
        Me.ClientesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.ClientesToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ClientesToolStripMenuItem.Text = "&Clientes"
        '
        'BuscarItensToolStripMenuItem
        '
        Me.BuscarItensToolStripMenuItem.Name = "BuscarItensToolStripMenuItem"
        Me.BuscarItensToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.BuscarItensToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.BuscarItensToolStripMenuItem.Text = "BuscarItens"
        '
        'CancelarItemToolStripMenuItem
        '
        Me.CancelarItemToolStripMenuItem.Name = "CancelarItemToolStripMenuItem"
        Me.CancelarItemToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.CancelarItemToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CancelarItemToolStripMenuItem.Text = "Cancelar &Item"
        '
        'FinalizarToolStripMenuItem
        '
        Me.FinalizarToolStripMenuItem.Name = "FinalizarToolStripMenuItem"
        Me.FinalizarToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.FinalizarToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.FinalizarToolStripMenuItem.Text = "Finalizar"
        '
        'RegistrosToolStripMenuItem
        '
        Me.RegistrosToolStripMenuItem.Name = "RegistrosToolStripMenuItem"
        Me.RegistrosToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.RegistrosToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.RegistrosToolStripMenuItem.Text = "&Registros"
        '
        'EncerrarCaixaToolStripMenuItem
        '
        Me.EncerrarCaixaToolStripMenuItem.Name = "EncerrarCaixaToolStripMenuItem"
        Me.EncerrarCaixaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.EncerrarCaixaToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.EncerrarCaixaToolStripMenuItem.Text = "&Encerrar Caixa"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'CadClienteToolStripMenuItem
        '
        Me.CadClienteToolStripMenuItem.Name = "CadClienteToolStripMenuItem"
        Me.CadClienteToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.CadClienteToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CadClienteToolStripMenuItem.Text = "Cad Cliente"
        '
        'EXIBIRToolStripMenuItem
        '
        Me.EXIBIRToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.TipoVendaToolStripMenuItem, Me.ImpressaoToolStripMenuItem, Me.ContasToolStripMenuItem, Me.CPFNaNotaToolStripMenuItem, Me.EtiquetasToolStripMenuItem, Me.ToolStripSeparator2, Me.AlteraçãoRápidaEstoqueToolStripMenuItem, Me.TributaçãoToolStripMenuItem, Me.AtualizaçãoCálculoToolStripMenuItem, Me.MelhorarPesquisaToolStripMenuItem, Me.OrçamentoToolStripMenuItem, Me.VendaToolStripMenuItem, Me.CriaçãoEFormasDePagamentoToolStripMenuItem, Me.ToolStripSeparator3, Me.AparênciaPadrãoToolStripMenuItem, Me.ItensMaisVendidosToolStripMenuItem, Me.ProdutosDeSubstituçãoToolStripMenuItem, Me.ToolStripSeparator4, Me.AtacadoToolStripMenuItem, Me.EncerraCaixaToolStripMenuItem, Me.BloqueiaRegistrosToolStripMenuItem, Me.CuponsAutoHabilitadoToolStripMenuItem, Me.ToolStripSeparator5, Me.OutrasOperaçõesToolStripMenuItem, Me.AcumulaQuantidadeToolStripMenuItem, Me.PixToolStripMenuItem, Me.RemotoToolStripMenuItem})
        Me.EXIBIRToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EXIBIRToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.EXIBIRToolStripMenuItem.Name = "EXIBIRToolStripMenuItem"
        Me.EXIBIRToolStripMenuItem.Size = New System.Drawing.Size(70, 22)
        Me.EXIBIRToolStripMenuItem.Text = "EXIBIR"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(296, 6)
        '
        'TipoVendaToolStripMenuItem
        '
        Me.TipoVendaToolStripMenuItem.Name = "TipoVendaToolStripMenuItem"
        Me.TipoVendaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.TipoVendaToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.TipoVendaToolStripMenuItem.Text = "Tipo Venda"
        '
        'ImpressaoToolStripMenuItem
        '
        Me.ImpressaoToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImpressaoToolStripMenuItem.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ImpressaoToolStripMenuItem.Name = "ImpressaoToolStripMenuItem"
        Me.ImpressaoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.ImpressaoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.ImpressaoToolStripMenuItem.Text = "Impressao"
        '
        'ContasToolStripMenuItem
        '
        Me.ContasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TesteQtdToolStripMenuItem})
        Me.ContasToolStripMenuItem.Name = "ContasToolStripMenuItem"
        Me.ContasToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.ContasToolStripMenuItem.Text = "Contas"
        '
        'TesteQtdToolStripMenuItem
        '
        Me.TesteQtdToolStripMenuItem.Name = "TesteQtdToolStripMenuItem"
        Me.TesteQtdToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.TesteQtdToolStripMenuItem.Text = "Teste Qtd"
        '
        'CPFNaNotaToolStripMenuItem
        '
        Me.CPFNaNotaToolStripMenuItem.Name = "CPFNaNotaToolStripMenuItem"
        Me.CPFNaNotaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CPFNaNotaToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.CPFNaNotaToolStripMenuItem.Text = "CPF na Nota"
        '
        'EtiquetasToolStripMenuItem
        '
        Me.EtiquetasToolStripMenuItem.Name = "EtiquetasToolStripMenuItem"
        Me.EtiquetasToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.EtiquetasToolStripMenuItem.Text = "Etiquetas"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(296, 6)
        '
        'AlteraçãoRápidaEstoqueToolStripMenuItem
        '
        Me.AlteraçãoRápidaEstoqueToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlteraçãoRápidaEstoqueToolStripMenuItem.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.AlteraçãoRápidaEstoqueToolStripMenuItem.Name = "AlteraçãoRápidaEstoqueToolStripMenuItem"
        Me.AlteraçãoRápidaEstoqueToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.AlteraçãoRápidaEstoqueToolStripMenuItem.Text = "Alteração Rápida Estoque"
        '
        'TributaçãoToolStripMenuItem
        '
        Me.TributaçãoToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TributaçãoToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.TributaçãoToolStripMenuItem.Name = "TributaçãoToolStripMenuItem"
        Me.TributaçãoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.TributaçãoToolStripMenuItem.Text = "Tributação"
        '
        'AtualizaçãoCálculoToolStripMenuItem
        '
        Me.AtualizaçãoCálculoToolStripMenuItem.Name = "AtualizaçãoCálculoToolStripMenuItem"
        Me.AtualizaçãoCálculoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.AtualizaçãoCálculoToolStripMenuItem.Text = "Atualização Cálculo"
        '
        'MelhorarPesquisaToolStripMenuItem
        '
        Me.MelhorarPesquisaToolStripMenuItem.Name = "MelhorarPesquisaToolStripMenuItem"
        Me.MelhorarPesquisaToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.MelhorarPesquisaToolStripMenuItem.Text = "Melhorar Pesquisa"
        '
        'OrçamentoToolStripMenuItem
        '
        Me.OrçamentoToolStripMenuItem.ForeColor = System.Drawing.Color.Green
        Me.OrçamentoToolStripMenuItem.Name = "OrçamentoToolStripMenuItem"
        Me.OrçamentoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OrçamentoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.OrçamentoToolStripMenuItem.Text = "Orçamento"
        '
        'VendaToolStripMenuItem
        '
        Me.VendaToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.VendaToolStripMenuItem.Name = "VendaToolStripMenuItem"
        Me.VendaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.VendaToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.VendaToolStripMenuItem.Text = "Venda"
        '
        'CriaçãoEFormasDePagamentoToolStripMenuItem
        '
        Me.CriaçãoEFormasDePagamentoToolStripMenuItem.Name = "CriaçãoEFormasDePagamentoToolStripMenuItem"
        Me.CriaçãoEFormasDePagamentoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.CriaçãoEFormasDePagamentoToolStripMenuItem.Text = "Criação e formas de pagamento"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(296, 6)
        '
        'AparênciaPadrãoToolStripMenuItem
        '
        Me.AparênciaPadrãoToolStripMenuItem.Name = "AparênciaPadrãoToolStripMenuItem"
        Me.AparênciaPadrãoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.AparênciaPadrãoToolStripMenuItem.Text = "Aparência padrão"
        '
        'ItensMaisVendidosToolStripMenuItem
        '
        Me.ItensMaisVendidosToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItensMaisVendidosToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItensMaisVendidosToolStripMenuItem.Name = "ItensMaisVendidosToolStripMenuItem"
        Me.ItensMaisVendidosToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.ItensMaisVendidosToolStripMenuItem.Text = "Itens Mais Vendidos"
        '
        'ProdutosDeSubstituçãoToolStripMenuItem
        '
        Me.ProdutosDeSubstituçãoToolStripMenuItem.Name = "ProdutosDeSubstituçãoToolStripMenuItem"
        Me.ProdutosDeSubstituçãoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.ProdutosDeSubstituçãoToolStripMenuItem.Text = "Produtos de Substitução"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(296, 6)
        '
        'AtacadoToolStripMenuItem
        '
        Me.AtacadoToolStripMenuItem.Name = "AtacadoToolStripMenuItem"
        Me.AtacadoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.AtacadoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.AtacadoToolStripMenuItem.Text = "Atacado"
        '
        'EncerraCaixaToolStripMenuItem
        '
        Me.EncerraCaixaToolStripMenuItem.Name = "EncerraCaixaToolStripMenuItem"
        Me.EncerraCaixaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.EncerraCaixaToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.EncerraCaixaToolStripMenuItem.Text = "Encerra Caixa"
        '
        'BloqueiaRegistrosToolStripMenuItem
        '
        Me.BloqueiaRegistrosToolStripMenuItem.Name = "BloqueiaRegistrosToolStripMenuItem"
        Me.BloqueiaRegistrosToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.BloqueiaRegistrosToolStripMenuItem.Text = "Bloqueia Registros"
        '
        'CuponsAutoHabilitadoToolStripMenuItem
        '
        Me.CuponsAutoHabilitadoToolStripMenuItem.Name = "CuponsAutoHabilitadoToolStripMenuItem"
        Me.CuponsAutoHabilitadoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.CuponsAutoHabilitadoToolStripMenuItem.Text = "Exibir Lucro no Item"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(296, 6)
        '
        'OutrasOperaçõesToolStripMenuItem
        '
        Me.OutrasOperaçõesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SonsDoSistemaToolStripMenuItem, Me.VisualizarImpressaoToolStripMenuItem, Me.VisualizaImpressao80A4ToolStripMenuItem, Me.MudarFormaDePagamamentoToolStripMenuItem, Me.BaixaDeEstoqueSQLToolStripMenuItem, Me.ModoMercadoToolStripMenuItem, Me.SomarImpostoToolStripMenuItem, Me.BloquearAtacadoToolStripMenuItem})
        Me.OutrasOperaçõesToolStripMenuItem.Name = "OutrasOperaçõesToolStripMenuItem"
        Me.OutrasOperaçõesToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.OutrasOperaçõesToolStripMenuItem.Text = "Outras Operações"
        '
        'SonsDoSistemaToolStripMenuItem
        '
        Me.SonsDoSistemaToolStripMenuItem.Name = "SonsDoSistemaToolStripMenuItem"
        Me.SonsDoSistemaToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.SonsDoSistemaToolStripMenuItem.Text = "Sons do Sistema"
        '
        'VisualizarImpressaoToolStripMenuItem
        '
        Me.VisualizarImpressaoToolStripMenuItem.Name = "VisualizarImpressaoToolStripMenuItem"
        Me.VisualizarImpressaoToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.VisualizarImpressaoToolStripMenuItem.Text = "Visualizar Impressao 40"
        '
        'VisualizaImpressao80A4ToolStripMenuItem
        '
        Me.VisualizaImpressao80A4ToolStripMenuItem.Name = "VisualizaImpressao80A4ToolStripMenuItem"
        Me.VisualizaImpressao80A4ToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.VisualizaImpressao80A4ToolStripMenuItem.Text = "Visualiza Impressao 80 A4"
        '
        'MudarFormaDePagamamentoToolStripMenuItem
        '
        Me.MudarFormaDePagamamentoToolStripMenuItem.Name = "MudarFormaDePagamamentoToolStripMenuItem"
        Me.MudarFormaDePagamamentoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Insert
        Me.MudarFormaDePagamamentoToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.MudarFormaDePagamamentoToolStripMenuItem.Text = "Mudar Forma de Pagamento"
        '
        'BaixaDeEstoqueSQLToolStripMenuItem
        '
        Me.BaixaDeEstoqueSQLToolStripMenuItem.Name = "BaixaDeEstoqueSQLToolStripMenuItem"
        Me.BaixaDeEstoqueSQLToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BaixaDeEstoqueSQLToolStripMenuItem.Text = "Baixa de Estoque SQL"
        '
        'ModoMercadoToolStripMenuItem
        '
        Me.ModoMercadoToolStripMenuItem.Name = "ModoMercadoToolStripMenuItem"
        Me.ModoMercadoToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.ModoMercadoToolStripMenuItem.Text = "Modo Mercado"
        '
        'SomarImpostoToolStripMenuItem
        '
        Me.SomarImpostoToolStripMenuItem.Name = "SomarImpostoToolStripMenuItem"
        Me.SomarImpostoToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.SomarImpostoToolStripMenuItem.Text = "Somar Imposto"
        '
        'BloquearAtacadoToolStripMenuItem
        '
        Me.BloquearAtacadoToolStripMenuItem.Name = "BloquearAtacadoToolStripMenuItem"
        Me.BloquearAtacadoToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BloquearAtacadoToolStripMenuItem.Text = "Bloquear Atacado"
        '
        'AcumulaQuantidadeToolStripMenuItem
        '
        Me.AcumulaQuantidadeToolStripMenuItem.Name = "AcumulaQuantidadeToolStripMenuItem"
        Me.AcumulaQuantidadeToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.AcumulaQuantidadeToolStripMenuItem.Text = "Acumula Quantidade"
        '
        'PixToolStripMenuItem
        '
        Me.PixToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BancoDoBrasilToolStripMenuItem, Me.SicrediToolStripMenuItem})
        Me.PixToolStripMenuItem.Name = "PixToolStripMenuItem"
        Me.PixToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.PixToolStripMenuItem.Text = "Pix"
        '
        'BancoDoBrasilToolStripMenuItem
        '
        Me.BancoDoBrasilToolStripMenuItem.Name = "BancoDoBrasilToolStripMenuItem"
        Me.BancoDoBrasilToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.BancoDoBrasilToolStripMenuItem.Text = "Banco do Brasil"
        '
        'SicrediToolStripMenuItem
        '
        Me.SicrediToolStripMenuItem.Name = "SicrediToolStripMenuItem"
        Me.SicrediToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SicrediToolStripMenuItem.Text = "Sicredi"
        '
        'RemotoToolStripMenuItem
        '
        Me.RemotoToolStripMenuItem.Name = "RemotoToolStripMenuItem"
        Me.RemotoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.RemotoToolStripMenuItem.Text = "Remoto"
        '
        'CONFIGURAÇÕESToolStripMenuItem
        '
        Me.CONFIGURAÇÕESToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CONFIGURAÇÕESToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CONFIGURAÇÕESToolStripMenuItem.Name = "CONFIGURAÇÕESToolStripMenuItem"
        Me.CONFIGURAÇÕESToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CONFIGURAÇÕESToolStripMenuItem.Text = "&CONFIGURAÇÕES"
        '
        'TITULOSCONTASToolStripMenuItem
        '
        Me.TITULOSCONTASToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TITULOSCONTASToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TITULOSCONTASToolStripMenuItem.Name = "TITULOSCONTASToolStripMenuItem"
        Me.TITULOSCONTASToolStripMenuItem.Size = New System.Drawing.Size(82, 22)
        Me.TITULOSCONTASToolStripMenuItem.Text = "CONTAS"
        '
        'PAGARToolStripMenuItem
        '
        Me.PAGARToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAGARToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PAGARToolStripMenuItem.Name = "PAGARToolStripMenuItem"
        Me.PAGARToolStripMenuItem.Size = New System.Drawing.Size(70, 22)
        Me.PAGARToolStripMenuItem.Text = "PAGAR"
        '
        'TEMAToolStripMenuItem
        '
        Me.TEMAToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEMAToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TEMAToolStripMenuItem.Name = "TEMAToolStripMenuItem"
        Me.TEMAToolStripMenuItem.Size = New System.Drawing.Size(62, 22)
        Me.TEMAToolStripMenuItem.Text = "TEMA"
        '
        'SuprimentoToolStripMenuItem
        '
        Me.SuprimentoToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuprimentoToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SuprimentoToolStripMenuItem.Name = "SuprimentoToolStripMenuItem"
        Me.SuprimentoToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.SuprimentoToolStripMenuItem.Text = "SUPRIMENTO"
        '
        'SANGRIAToolStripMenuItem
        '
        Me.SANGRIAToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SANGRIAToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SANGRIAToolStripMenuItem.Name = "SANGRIAToolStripMenuItem"
        Me.SANGRIAToolStripMenuItem.Size = New System.Drawing.Size(86, 22)
        Me.SANGRIAToolStripMenuItem.Text = "SANGRIA"
        '
        'CAIXAToolStripMenuItem
        '
        Me.CAIXAToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CAIXAToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CAIXAToolStripMenuItem.Name = "CAIXAToolStripMenuItem"
        Me.CAIXAToolStripMenuItem.Size = New System.Drawing.Size(63, 22)
        Me.CAIXAToolStripMenuItem.Text = "CAIXA"
        '
        'OBSToolStripMenuItem
        '
        Me.OBSToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OBSToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.OBSToolStripMenuItem.Name = "OBSToolStripMenuItem"
        Me.OBSToolStripMenuItem.Size = New System.Drawing.Size(53, 22)
        Me.OBSToolStripMenuItem.Text = "OBS"
        '
        'IMPRIMIRVENDAATUALToolStripMenuItem
        '
        Me.IMPRIMIRVENDAATUALToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IMPRIMIRVENDAATUALToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.IMPRIMIRVENDAATUALToolStripMenuItem.Name = "IMPRIMIRVENDAATUALToolStripMenuItem"
        Me.IMPRIMIRVENDAATUALToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.IMPRIMIRVENDAATUALToolStripMenuItem.Text = "IMPRIMIR VENDA ATUAL"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(12, 22)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(12, 22)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(12, 22)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(12, 22)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(12, 22)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(12, 22)
        '
        'PanelBaixo
        '
        Me.PanelBaixo.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.PanelBaixo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelBaixo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBaixo.Controls.Add(Me.LabelNumeroSerial)
        Me.PanelBaixo.Controls.Add(Me.LabelStatusCaixa)
        Me.PanelBaixo.Controls.Add(Me.LabelValorSuprimento)
        Me.PanelBaixo.Controls.Add(Me.LabelAberturaCaixa1)
        Me.PanelBaixo.Controls.Add(Me.CheckBoxGravarFim)
        Me.PanelBaixo.Controls.Add(Me.Label13)
        Me.PanelBaixo.Controls.Add(Me.Label14)
        Me.PanelBaixo.Controls.Add(Me.Label12)
        Me.PanelBaixo.Controls.Add(Me.Label11)
        Me.PanelBaixo.Controls.Add(Me.Label10)
        Me.PanelBaixo.Controls.Add(Me.Label9)
        Me.PanelBaixo.Controls.Add(Me.LabelPeso)
        Me.PanelBaixo.Controls.Add(Me.LabelValorBalanca)
        Me.PanelBaixo.Controls.Add(Me.LabelInfoNFCE)
        Me.PanelBaixo.Controls.Add(Me.LabelStatusVenda1)
        Me.PanelBaixo.Controls.Add(Me.LabelVALorPAgoNumero)
        Me.PanelBaixo.Controls.Add(Me.LabelValorPagoNome)
        Me.PanelBaixo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBaixo.ForeColor = System.Drawing.Color.White
        Me.PanelBaixo.Location = New System.Drawing.Point(0, 547)
        Me.PanelBaixo.Name = "PanelBaixo"
        Me.PanelBaixo.Size = New System.Drawing.Size(1008, 62)
        Me.PanelBaixo.TabIndex = 225
        '
        'LabelNumeroSerial
        '
        Me.LabelNumeroSerial.AutoSize = True
        Me.LabelNumeroSerial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_EMPRESABindingSource, "SerieCertEmitente", True))
        Me.LabelNumeroSerial.Location = New System.Drawing.Point(117, 1)
        Me.LabelNumeroSerial.Name = "LabelNumeroSerial"
        Me.LabelNumeroSerial.Size = New System.Drawing.Size(87, 15)
        Me.LabelNumeroSerial.TabIndex = 279
        Me.LabelNumeroSerial.Text = "Número Serial"
        '
        'LabelStatusCaixa
        '
        Me.LabelStatusCaixa.AutoSize = True
        Me.LabelStatusCaixa.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "StatusCaixa1", True))
        Me.LabelStatusCaixa.Location = New System.Drawing.Point(224, 1)
        Me.LabelStatusCaixa.Name = "LabelStatusCaixa"
        Me.LabelStatusCaixa.Size = New System.Drawing.Size(74, 15)
        Me.LabelStatusCaixa.TabIndex = 278
        Me.LabelStatusCaixa.Text = "Status Caixa"
        '
        'LabelValorSuprimento
        '
        Me.LabelValorSuprimento.AutoSize = True
        Me.LabelValorSuprimento.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "SuprimentoCaixa1", True))
        Me.LabelValorSuprimento.Location = New System.Drawing.Point(379, 1)
        Me.LabelValorSuprimento.Name = "LabelValorSuprimento"
        Me.LabelValorSuprimento.Size = New System.Drawing.Size(91, 15)
        Me.LabelValorSuprimento.TabIndex = 277
        Me.LabelValorSuprimento.Text = "R$ Suprimento"
        '
        'LabelAberturaCaixa1
        '
        Me.LabelAberturaCaixa1.AutoSize = True
        Me.LabelAberturaCaixa1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "NrAberturaCaixa1", True))
        Me.LabelAberturaCaixa1.Location = New System.Drawing.Point(510, 1)
        Me.LabelAberturaCaixa1.Name = "LabelAberturaCaixa1"
        Me.LabelAberturaCaixa1.Size = New System.Drawing.Size(74, 15)
        Me.LabelAberturaCaixa1.TabIndex = 267
        Me.LabelAberturaCaixa1.Text = "Nº Abertura"
        '
        'CheckBoxGravarFim
        '
        Me.CheckBoxGravarFim.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxGravarFim.AutoSize = True
        Me.CheckBoxGravarFim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxGravarFim.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CheckBoxGravarFim.Location = New System.Drawing.Point(866, 38)
        Me.CheckBoxGravarFim.Name = "CheckBoxGravarFim"
        Me.CheckBoxGravarFim.Size = New System.Drawing.Size(139, 20)
        Me.CheckBoxGravarFim.TabIndex = 251
        Me.CheckBoxGravarFim.Text = "&Gravar Itens no Fim"
        Me.CheckBoxGravarFim.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(509, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(127, 20)
        Me.Label13.TabIndex = 276
        Me.Label13.Text = "Usuário Abertura"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_CAIXA1BindingSource, "OperadorAberCaixa1", True))
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(509, 37)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(335, 19)
        Me.Label14.TabIndex = 275
        Me.Label14.Text = "Caixa Fechado para suprimento e sangrias"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(378, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 20)
        Me.Label12.TabIndex = 274
        Me.Label12.Text = "Caixa Logado"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(223, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 20)
        Me.Label11.TabIndex = 273
        Me.Label11.Text = "Usuário Logado"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "CaixaUsuario", True))
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(380, 39)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 19)
        Me.Label10.TabIndex = 209
        Me.Label10.Text = "."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_USUARIOSBindingSource, "Usuario", True))
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(227, 37)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 19)
        Me.Label9.TabIndex = 208
        Me.Label9.Text = "."
        '
        'LabelPeso
        '
        Me.LabelPeso.AutoSize = True
        Me.LabelPeso.BackColor = System.Drawing.Color.Transparent
        Me.LabelPeso.Font = New System.Drawing.Font("Arial", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LabelPeso.ForeColor = System.Drawing.Color.White
        Me.LabelPeso.Location = New System.Drawing.Point(345, 45)
        Me.LabelPeso.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPeso.Name = "LabelPeso"
        Me.LabelPeso.Size = New System.Drawing.Size(10, 15)
        Me.LabelPeso.TabIndex = 207
        Me.LabelPeso.Text = "."
        '
        'LabelValorBalanca
        '
        Me.LabelValorBalanca.AutoSize = True
        Me.LabelValorBalanca.BackColor = System.Drawing.Color.Transparent
        Me.LabelValorBalanca.Font = New System.Drawing.Font("Arial", 8.75!, System.Drawing.FontStyle.Bold)
        Me.LabelValorBalanca.ForeColor = System.Drawing.Color.White
        Me.LabelValorBalanca.Location = New System.Drawing.Point(285, 12)
        Me.LabelValorBalanca.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelValorBalanca.Name = "LabelValorBalanca"
        Me.LabelValorBalanca.Size = New System.Drawing.Size(10, 15)
        Me.LabelValorBalanca.TabIndex = 206
        Me.LabelValorBalanca.Text = "."
        '
        'LabelInfoNFCE
        '
        Me.LabelInfoNFCE.AutoSize = True
        Me.LabelInfoNFCE.BackColor = System.Drawing.Color.Transparent
        Me.LabelInfoNFCE.ForeColor = System.Drawing.Color.LawnGreen
        Me.LabelInfoNFCE.Location = New System.Drawing.Point(826, -2)
        Me.LabelInfoNFCE.Name = "LabelInfoNFCE"
        Me.LabelInfoNFCE.Size = New System.Drawing.Size(10, 15)
        Me.LabelInfoNFCE.TabIndex = 205
        Me.LabelInfoNFCE.Text = "."
        '
        'LabelStatusVenda1
        '
        Me.LabelStatusVenda1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelStatusVenda1.AutoSize = True
        Me.LabelStatusVenda1.BackColor = System.Drawing.Color.Transparent
        Me.LabelStatusVenda1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStatusVenda1.ForeColor = System.Drawing.Color.White
        Me.LabelStatusVenda1.Location = New System.Drawing.Point(704, 7)
        Me.LabelStatusVenda1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelStatusVenda1.Name = "LabelStatusVenda1"
        Me.LabelStatusVenda1.Size = New System.Drawing.Size(250, 34)
        Me.LabelStatusVenda1.TabIndex = 204
        Me.LabelStatusVenda1.Text = "EM ANDAMENTO"
        '
        'LabelVALorPAgoNumero
        '
        Me.LabelVALorPAgoNumero.AutoSize = True
        Me.LabelVALorPAgoNumero.BackColor = System.Drawing.Color.Transparent
        Me.LabelVALorPAgoNumero.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVALorPAgoNumero.ForeColor = System.Drawing.Color.White
        Me.LabelVALorPAgoNumero.Location = New System.Drawing.Point(1, 26)
        Me.LabelVALorPAgoNumero.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelVALorPAgoNumero.Name = "LabelVALorPAgoNumero"
        Me.LabelVALorPAgoNumero.Size = New System.Drawing.Size(71, 34)
        Me.LabelVALorPAgoNumero.TabIndex = 200
        Me.LabelVALorPAgoNumero.Text = "0,00"
        '
        'LabelValorPagoNome
        '
        Me.LabelValorPagoNome.AutoSize = True
        Me.LabelValorPagoNome.BackColor = System.Drawing.Color.Transparent
        Me.LabelValorPagoNome.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelValorPagoNome.ForeColor = System.Drawing.Color.White
        Me.LabelValorPagoNome.Location = New System.Drawing.Point(1, -3)
        Me.LabelValorPagoNome.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelValorPagoNome.Name = "LabelValorPagoNome"
        Me.LabelValorPagoNome.Size = New System.Drawing.Size(96, 34)
        Me.LabelValorPagoNome.TabIndex = 199
        Me.LabelValorPagoNome.Text = "&PAGO"
        '
        'LabeltotalpagarNome
        '
        Me.LabeltotalpagarNome.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabeltotalpagarNome.AutoSize = True
        Me.LabeltotalpagarNome.BackColor = System.Drawing.Color.Transparent
        Me.LabeltotalpagarNome.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabeltotalpagarNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabeltotalpagarNome.Location = New System.Drawing.Point(11, 3)
        Me.LabeltotalpagarNome.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabeltotalpagarNome.Name = "LabeltotalpagarNome"
        Me.LabeltotalpagarNome.Size = New System.Drawing.Size(107, 34)
        Me.LabeltotalpagarNome.TabIndex = 197
        Me.LabeltotalpagarNome.Text = "&TOTAL"
        '
        'LabelTrocoNumero
        '
        Me.LabelTrocoNumero.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTrocoNumero.AutoSize = True
        Me.LabelTrocoNumero.BackColor = System.Drawing.Color.Transparent
        Me.LabelTrocoNumero.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTrocoNumero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTrocoNumero.Location = New System.Drawing.Point(-1, 144)
        Me.LabelTrocoNumero.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelTrocoNumero.Name = "LabelTrocoNumero"
        Me.LabelTrocoNumero.Size = New System.Drawing.Size(158, 73)
        Me.LabelTrocoNumero.TabIndex = 202
        Me.LabelTrocoNumero.Text = "0,00"
        '
        'LabelTrocoVenda
        '
        Me.LabelTrocoVenda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTrocoVenda.AutoSize = True
        Me.LabelTrocoVenda.BackColor = System.Drawing.Color.Transparent
        Me.LabelTrocoVenda.Font = New System.Drawing.Font("Arial", 19.75!, System.Drawing.FontStyle.Bold)
        Me.LabelTrocoVenda.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTrocoVenda.Location = New System.Drawing.Point(10, 117)
        Me.LabelTrocoVenda.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelTrocoVenda.Name = "LabelTrocoVenda"
        Me.LabelTrocoVenda.Size = New System.Drawing.Size(114, 32)
        Me.LabelTrocoVenda.TabIndex = 201
        Me.LabelTrocoVenda.Text = "&TROCO"
        '
        'LabelTotalPagarNumero
        '
        Me.LabelTotalPagarNumero.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelTotalPagarNumero.AutoSize = True
        Me.LabelTotalPagarNumero.BackColor = System.Drawing.Color.Transparent
        Me.LabelTotalPagarNumero.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTotalPagarNumero.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelTotalPagarNumero.Location = New System.Drawing.Point(-1, 44)
        Me.LabelTotalPagarNumero.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelTotalPagarNumero.Name = "LabelTotalPagarNumero"
        Me.LabelTotalPagarNumero.Size = New System.Drawing.Size(158, 73)
        Me.LabelTotalPagarNumero.TabIndex = 198
        Me.LabelTotalPagarNumero.Text = "0,00"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.CodigoBarrasProdLabel)
        Me.Panel2.Controls.Add(Me.CodigoBarrasProdTextBox)
        Me.Panel2.Controls.Add(Me.ProdutoProdLabel)
        Me.Panel2.Controls.Add(Me.ProdutoProdTextBox)
        Me.Panel2.Controls.Add(Me.UNProdLabel)
        Me.Panel2.Controls.Add(Me.UNProdTextBox)
        Me.Panel2.Controls.Add(Me.QuantidadeProdLabel)
        Me.Panel2.Controls.Add(Me.QuantidadeProdTextBox)
        Me.Panel2.Controls.Add(Me.PrecoUntProdLabel)
        Me.Panel2.Controls.Add(Me.PrecoUntProdTextBox)
        Me.Panel2.Controls.Add(Me.PrecoTotalProdLabel)
        Me.Panel2.Controls.Add(Me.PrecoTotalProdTextBox)
        Me.Panel2.Controls.Add(Me.VendedorProdLabel)
        Me.Panel2.Controls.Add(Me.VendedorProdTextBox)
        Me.Panel2.Controls.Add(Me.MarcaProdLabel)
        Me.Panel2.Controls.Add(Me.MarcaProdTextBox)
        Me.Panel2.Controls.Add(Me.CorProdLabel)
        Me.Panel2.Controls.Add(Me.CorProdTextBox)
        Me.Panel2.Controls.Add(Me.DescontoProdLabel)
        Me.Panel2.Controls.Add(Me.DescontoProdTextBox)
        Me.Panel2.Controls.Add(Me.TamanhoProdLabel)
        Me.Panel2.Controls.Add(Me.TamanhoProdTextBox)
        Me.Panel2.Controls.Add(Me.PesoProdLabel)
        Me.Panel2.Controls.Add(Me.PesoProdTextBox)
        Me.Panel2.Controls.Add(Me.LocalizacaoProdLabel)
        Me.Panel2.Controls.Add(Me.LocalizacaoProdTextBox)
        Me.Panel2.Controls.Add(Me.QuantVarejoProdLabel)
        Me.Panel2.Controls.Add(Me.QuantVarejoProdTextBox)
        Me.Panel2.Controls.Add(Me.QuantDepositoProdLabel)
        Me.Panel2.Controls.Add(Me.QuantDepositoProdTextBox)
        Me.Panel2.Controls.Add(Me.DataProdLabel)
        Me.Panel2.Controls.Add(Me.DataProdMaskedTextBox)
        Me.Panel2.Controls.Add(Me.DescPercentualItemProdLabel)
        Me.Panel2.Controls.Add(Me.DescPercentualItemProdTextBox)
        Me.Panel2.Controls.Add(Me.TipoDeQuantidadeProdLabel)
        Me.Panel2.Controls.Add(Me.TipoDeQuantidadeProdTextBox)
        Me.Panel2.Controls.Add(Me.CasasDecimaisProdLabel)
        Me.Panel2.Controls.Add(Me.CasasDecimaisProdTextBox)
        Me.Panel2.Controls.Add(Me.AliquotaProdLabel)
        Me.Panel2.Controls.Add(Me.AliquotaProdTextBox)
        Me.Panel2.Controls.Add(Me.TributosProdLabel)
        Me.Panel2.Controls.Add(Me.TributosProdTextBox)
        Me.Panel2.Controls.Add(Me.ImpostosProdLabel)
        Me.Panel2.Controls.Add(Me.ImpostosProdTextBox)
        Me.Panel2.Controls.Add(Me.CaixaProdLabel)
        Me.Panel2.Controls.Add(Me.CaixaProdTextBox)
        Me.Panel2.Controls.Add(Me.FormaPagProdLabel)
        Me.Panel2.Controls.Add(Me.FormaPagProdTextBox)
        Me.Panel2.Controls.Add(Me.UsuarioProdLabel)
        Me.Panel2.Controls.Add(Me.UsuarioProdTextBox)
        Me.Panel2.Controls.Add(Me.TipoPrazoProdLabel)
        Me.Panel2.Controls.Add(Me.TipoPrazoProdTextBox)
        Me.Panel2.Controls.Add(Me.StatusProdLabel)
        Me.Panel2.Controls.Add(Me.StatusProdTextBox)
        Me.Panel2.Controls.Add(Me.DataCancelProdLabel)
        Me.Panel2.Controls.Add(Me.DataCancelProdMaskedTextBox)
        Me.Panel2.Controls.Add(Me.TipoVendaProdLabel)
        Me.Panel2.Controls.Add(Me.TipoVendaProdTextBox)
        Me.Panel2.Controls.Add(Me.NItemProdLabel)
        Me.Panel2.Controls.Add(Me.NItemProdTextBox)
        Me.Panel2.Controls.Add(Me.CodCliProdLabel)
        Me.Panel2.Controls.Add(Me.CodCliProdTextBox)
        Me.Panel2.Controls.Add(Me.PreSaldoProdLabel)
        Me.Panel2.Controls.Add(Me.PreSaldoProdTextBox)
        Me.Panel2.Controls.Add(Me.QtdAtualEstoqueProdLabel)
        Me.Panel2.Controls.Add(Me.QtdAtualEstoqueProdTextBox)
        Me.Panel2.Controls.Add(Me.VolumesVendaProdLabel)
        Me.Panel2.Controls.Add(Me.VolumesVendaProdTextBox)
        Me.Panel2.Controls.Add(Me.PedidoVendaProdutoLabel)
        Me.Panel2.Controls.Add(Me.PedidoVendaProdutoTextBox)
        Me.Panel2.Controls.Add(Me.ControleProdutoLabel)
        Me.Panel2.Controls.Add(Me.ControleProdutoTextBox)
        Me.Panel2.Controls.Add(Me.ValorLiquidoProdLabel)
        Me.Panel2.Controls.Add(Me.ValorLiquidoProdTextBox)
        Me.Panel2.Controls.Add(Me.CustoMedioEstoqueProdLabel)
        Me.Panel2.Controls.Add(Me.CustoMedioEstoqueProdTextBox)
        Me.Panel2.Controls.Add(Me.MargemMediaLucroEstoqueProdLabel)
        Me.Panel2.Controls.Add(Me.MargemMediaLucroEstoqueProdTextBox)
        Me.Panel2.Controls.Add(Me.ServicoVendaProdLabel)
        Me.Panel2.Controls.Add(Me.ServicoVendaProdTextBox)
        Me.Panel2.Controls.Add(Me.QtdSaidaEstoqueTextBox)
        Me.Panel2.Location = New System.Drawing.Point(342, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(492, 19)
        Me.Panel2.TabIndex = 226
        '
        'CodigoBarrasProdTextBox
        '
        Me.CodigoBarrasProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CodigoBarrasProd", True))
        Me.CodigoBarrasProdTextBox.Location = New System.Drawing.Point(233, 29)
        Me.CodigoBarrasProdTextBox.Name = "CodigoBarrasProdTextBox"
        Me.CodigoBarrasProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CodigoBarrasProdTextBox.TabIndex = 1
        '
        'ProdutoProdTextBox
        '
        Me.ProdutoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ProdutoProd", True))
        Me.ProdutoProdTextBox.Location = New System.Drawing.Point(233, 58)
        Me.ProdutoProdTextBox.Name = "ProdutoProdTextBox"
        Me.ProdutoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ProdutoProdTextBox.TabIndex = 3
        '
        'UNProdTextBox
        '
        Me.UNProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "UNProd", True))
        Me.UNProdTextBox.Location = New System.Drawing.Point(233, 87)
        Me.UNProdTextBox.Name = "UNProdTextBox"
        Me.UNProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.UNProdTextBox.TabIndex = 5
        '
        'QuantidadeProdTextBox
        '
        Me.QuantidadeProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QuantidadeProd", True))
        Me.QuantidadeProdTextBox.Location = New System.Drawing.Point(233, 116)
        Me.QuantidadeProdTextBox.Name = "QuantidadeProdTextBox"
        Me.QuantidadeProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QuantidadeProdTextBox.TabIndex = 7
        '
        'PrecoUntProdTextBox
        '
        Me.PrecoUntProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrecoUntProd", True))
        Me.PrecoUntProdTextBox.Location = New System.Drawing.Point(233, 145)
        Me.PrecoUntProdTextBox.Name = "PrecoUntProdTextBox"
        Me.PrecoUntProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PrecoUntProdTextBox.TabIndex = 9
        '
        'PrecoTotalProdTextBox
        '
        Me.PrecoTotalProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PrecoTotalProd", True))
        Me.PrecoTotalProdTextBox.Location = New System.Drawing.Point(233, 174)
        Me.PrecoTotalProdTextBox.Name = "PrecoTotalProdTextBox"
        Me.PrecoTotalProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PrecoTotalProdTextBox.TabIndex = 11
        '
        'VendedorProdTextBox
        '
        Me.VendedorProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "VendedorProd", True))
        Me.VendedorProdTextBox.Location = New System.Drawing.Point(233, 203)
        Me.VendedorProdTextBox.Name = "VendedorProdTextBox"
        Me.VendedorProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VendedorProdTextBox.TabIndex = 13
        '
        'MarcaProdTextBox
        '
        Me.MarcaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "MarcaProd", True))
        Me.MarcaProdTextBox.Location = New System.Drawing.Point(233, 232)
        Me.MarcaProdTextBox.Name = "MarcaProdTextBox"
        Me.MarcaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MarcaProdTextBox.TabIndex = 15
        '
        'CorProdTextBox
        '
        Me.CorProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CorProd", True))
        Me.CorProdTextBox.Location = New System.Drawing.Point(233, 261)
        Me.CorProdTextBox.Name = "CorProdTextBox"
        Me.CorProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CorProdTextBox.TabIndex = 17
        '
        'DescontoProdTextBox
        '
        Me.DescontoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DescontoProd", True))
        Me.DescontoProdTextBox.Location = New System.Drawing.Point(233, 290)
        Me.DescontoProdTextBox.Name = "DescontoProdTextBox"
        Me.DescontoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescontoProdTextBox.TabIndex = 19
        '
        'TamanhoProdTextBox
        '
        Me.TamanhoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TamanhoProd", True))
        Me.TamanhoProdTextBox.Location = New System.Drawing.Point(233, 319)
        Me.TamanhoProdTextBox.Name = "TamanhoProdTextBox"
        Me.TamanhoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TamanhoProdTextBox.TabIndex = 21
        '
        'PesoProdTextBox
        '
        Me.PesoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "PesoProd", True))
        Me.PesoProdTextBox.Location = New System.Drawing.Point(233, 348)
        Me.PesoProdTextBox.Name = "PesoProdTextBox"
        Me.PesoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.PesoProdTextBox.TabIndex = 23
        '
        'LocalizacaoProdTextBox
        '
        Me.LocalizacaoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "LocalizacaoProd", True))
        Me.LocalizacaoProdTextBox.Location = New System.Drawing.Point(233, 377)
        Me.LocalizacaoProdTextBox.Name = "LocalizacaoProdTextBox"
        Me.LocalizacaoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.LocalizacaoProdTextBox.TabIndex = 25
        '
        'QuantVarejoProdTextBox
        '
        Me.QuantVarejoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QuantVarejoProd", True))
        Me.QuantVarejoProdTextBox.Location = New System.Drawing.Point(233, 406)
        Me.QuantVarejoProdTextBox.Name = "QuantVarejoProdTextBox"
        Me.QuantVarejoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QuantVarejoProdTextBox.TabIndex = 27
        '
        'QuantDepositoProdTextBox
        '
        Me.QuantDepositoProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "QuantDepositoProd", True))
        Me.QuantDepositoProdTextBox.Location = New System.Drawing.Point(233, 435)
        Me.QuantDepositoProdTextBox.Name = "QuantDepositoProdTextBox"
        Me.QuantDepositoProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.QuantDepositoProdTextBox.TabIndex = 29
        '
        'DataProdMaskedTextBox
        '
        Me.DataProdMaskedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DataProd", True))
        Me.DataProdMaskedTextBox.Location = New System.Drawing.Point(233, 464)
        Me.DataProdMaskedTextBox.Name = "DataProdMaskedTextBox"
        Me.DataProdMaskedTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DataProdMaskedTextBox.TabIndex = 31
        '
        'DescPercentualItemProdTextBox
        '
        Me.DescPercentualItemProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "DescPercentualItemProd", True))
        Me.DescPercentualItemProdTextBox.Location = New System.Drawing.Point(233, 493)
        Me.DescPercentualItemProdTextBox.Name = "DescPercentualItemProdTextBox"
        Me.DescPercentualItemProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.DescPercentualItemProdTextBox.TabIndex = 33
        '
        'TipoDeQuantidadeProdTextBox
        '
        Me.TipoDeQuantidadeProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TipoDeQuantidadeProd", True))
        Me.TipoDeQuantidadeProdTextBox.Location = New System.Drawing.Point(233, 522)
        Me.TipoDeQuantidadeProdTextBox.Name = "TipoDeQuantidadeProdTextBox"
        Me.TipoDeQuantidadeProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TipoDeQuantidadeProdTextBox.TabIndex = 35
        '
        'CasasDecimaisProdTextBox
        '
        Me.CasasDecimaisProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CasasDecimaisProd", True))
        Me.CasasDecimaisProdTextBox.Location = New System.Drawing.Point(233, 551)
        Me.CasasDecimaisProdTextBox.Name = "CasasDecimaisProdTextBox"
        Me.CasasDecimaisProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CasasDecimaisProdTextBox.TabIndex = 37
        '
        'AliquotaProdTextBox
        '
        Me.AliquotaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "AliquotaProd", True))
        Me.AliquotaProdTextBox.Location = New System.Drawing.Point(233, 580)
        Me.AliquotaProdTextBox.Name = "AliquotaProdTextBox"
        Me.AliquotaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AliquotaProdTextBox.TabIndex = 39
        '
        'TributosProdTextBox
        '
        Me.TributosProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "TributosProd", True))
        Me.TributosProdTextBox.Location = New System.Drawing.Point(233, 609)
        Me.TributosProdTextBox.Name = "TributosProdTextBox"
        Me.TributosProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.TributosProdTextBox.TabIndex = 41
        '
        'ImpostosProdTextBox
        '
        Me.ImpostosProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "ImpostosProd", True))
        Me.ImpostosProdTextBox.Location = New System.Drawing.Point(233, 638)
        Me.ImpostosProdTextBox.Name = "ImpostosProdTextBox"
        Me.ImpostosProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.ImpostosProdTextBox.TabIndex = 43
        '
        'CaixaProdTextBox
        '
        Me.CaixaProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "CaixaProd", True))
        Me.CaixaProdTextBox.Location = New System.Drawing.Point(233, 667)
        Me.CaixaProdTextBox.Name = "CaixaProdTextBox"
        Me.CaixaProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.CaixaProdTextBox.TabIndex = 45
        '
        'FormaPagProdTextBox
        '
        Me.FormaPagProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "FormaPagProd", True))
        Me.FormaPagProdTextBox.Location = New System.Drawing.Point(233, 696)
        Me.FormaPagProdTextBox.Name = "FormaPagProdTextBox"
        Me.FormaPagProdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FormaPagProdTextBox.TabIndex = 47
        '
        'UsuarioProdTextBox
        '
        Me.UsuarioProdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TAB_VENDA_PRODUTOSBindingSource, "UsuarioProd", True))
        Me.UsuarioProdTextBox.Location = New System.Drawing.Point(233, 725)
        Me.UsuarioProdTextBox.Name = "UsuarioProdTextBox"
    End Sub

End Class
